Public Class MainFormTests

    <Fact>
    Public Sub StartWithoutLicenceShowsTheErrorAndCloses()
        Dim F As New Form1
        Answer(DialogResult.OK, DialogResult.OK)
        Application.Run(F)
        Assert.Contains("Error 001.02", Said(0))
        Assert.True(F.IsDisposed)
    End Sub

    <Fact>
    Public Sub TrialNoticeShowsTheTrialAndArmsTheExpiryCheck()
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
            Assert.Contains("No Service Pack Installed", F.Label1.Text)
        End Using
    End Sub

End Class
