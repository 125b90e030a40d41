''' <summary>
''' Runs the main window and its menu handlers, the trial notice Form16 and the version dialog
''' Form17 with queued dialog answers. Menu handlers are private, so Raise calls them by name, and
''' Answer supplies either the file name or the button each dialog returns. The save test walks
''' save-as, cancelled open, open, save, and save without a name, checking the record after each
''' step.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub StartWithoutLicenceShowsTheErrorAndCloses()
        Dim F As New Form1
        ' Both message boxes raised during start-up are answered OK; Application.Run returns once
        ' the form closes itself.
        Answer(DialogResult.OK, DialogResult.OK)
        Application.Run(F)
        Assert.Contains("Error 001.02", Said(0))
        Assert.True(F.IsDisposed)
    End Sub

    <Fact>
    Public Sub SaveAsOpenAndSaveKeepTheFile()
        NewFile(3)
        Dim Named As String = IO.Path.Combine(IO.Path.GetTempPath(), "TEST" & Environment.TickCount & ".LIR")
        Using F1 As New Form1
            Answer(Named)
            Raise(F1, "MenuItem7_Click")
            ' Saving under a new name leaves NEWF at 9999999.
            Assert.Equal(9999999, NEWF)
            Answer(DialogResult.Cancel)
            Raise(F1, "MenuItem2_Click")
            ' Menu item 2 answered Cancel still leaves Rec(3) at 0.
            Assert.Equal(0.0, Rec(3))
            Answer(Named)
            Raise(F1, "MenuItem4_Click")
            Assert.Equal({3.0, 3976}, {Rec(3), Rec(50)})
            Assert.Equal(9999, NEW2)
            Put(6, 2.5)
            Answer(DialogResult.OK)
            Raise(F1, "MenuItem6_Click")
            Put(6, 3.5)
            Answer(DialogResult.Cancel)
            Raise(F1, "MenuItem4_Click")
            ' Reopening with Cancel keeps the unsaved 3.5 in memory.
            Assert.Equal(3.5, Rec(6))
            ' 上書き保存 with no file name yet saves as 名前を付けて保存 does
            filename = ""
            Answer(Named & "2")
            Raise(F1, "MenuItem6_Click")
            Assert.Equal(Named & "2", filename)
            Assert.True(IO.File.Exists(filename))
        End Using
        Dim Saved As String = savefile
        ' With savefile pointed at Named the record shows the saved 2.5, not 3.5; the old savefile
        ' is restored afterwards.
        savefile = Named
        Assert.Equal({3.0, 2.5}, {Rec(3), Rec(6)})
        savefile = Saved
    End Sub

    <Fact>
    Public Sub TrialNoticeShowsTheTrialAndArmsTheExpiryCheck()
        ' MFO9 starts False, so the assertion shows that Form16 set it.
        MFO9 = False
        UserID = "U-123"
        Using F As New Form16
            F.Show()
            Assert.Contains("U-123", F.Label1.Text)
            Assert.True(MFO9)
        End Using
    End Sub

    <Fact>
    Public Sub VersionDialogNamesTheProgramAndTheSystem()
        Using F As New Form17
            F.Show()
            Assert.Contains("深礎の土留め構造の設計", F.Label1.Text)
            Assert.Contains(Environment.OSVersion.ToString(), F.Label1.Text)
        End Using
    End Sub

End Class
