''' <summary>
''' Drives the basic-data screens Form2 and Form3 through their controls and checks what reaches the
''' shared record read through Rec, together with the NEW2 and NEW3 flags. Each test first calls
''' NewFile with chosen leading values, then fills boxes and queues dialog answers with Answer
''' before a button click, so the confirmation the click raises is already answered. Said collects
''' the messages shown, which lets a test prove a refusal by its exact text. Form3For fills a Form3
''' with fixed shape entries, so the Form3 tests differ only in the diameter and the lining-specific
''' boxes.
''' </summary>
Public Class BasicDataTests

    <Fact>
    Public Sub NewFileHoldsTheTablesAndScreenFlags()
        NewFile(1)
        Assert.Equal(200000.0, Rec(23))
        Assert.Equal(6800.0, Rec(27))
        Assert.Equal(3976.0, Rec(50))
        Assert.Equal(3000.0, Rec(85))
        Assert.Equal(126.7, Rec(673))
        Assert.Equal(9999, NEW2)
    End Sub

    <Fact>
    Public Sub Form2SavesShowsAndClears()
        ' NewFile(2, 2, 2) puts 2 into Rec(3) to Rec(5), and Form2 is expected to open with
        ' RadioButton2, RadioButton5 and RadioButton7 checked from those values.
        NewFile(2, 2, 2)
        Assert.Equal({2.0, 2.0, 2.0}, {Rec(3), Rec(4), Rec(5)})
        Using F As New Form2
            F.Show()
            Assert.Equal("テスト工事", F.TextBox201.Text)
            Assert.True(F.RadioButton2.Checked And F.RadioButton5.Checked And F.RadioButton7.Checked)
            Answer(DialogResult.Yes)
            F.Button202.PerformClick()
            Assert.False(F.RadioButton2.Checked)
            ' With no Yes queued, Button201 shows only the selection prompt, so a save with the
            ' cleared choices is refused.
            Answer()
            F.Button201.PerformClick()
            Assert.Equal({"土留構造・設計土圧・地中分布を選択してください"}, Said)
        End Using
        ' The record still holds the NewFile values, so neither the clear nor the refused save
        ' wrote Rec(3) to Rec(5); NEW2 reads 999 here rather than the 9999 seen after NewFile
        ' alone.
        Assert.Equal({2.0, 2.0, 2.0}, {Rec(3), Rec(4), Rec(5)})
        Assert.Equal(999, NEW2)
    End Sub

    ''' <summary>
    ''' The returned form is shown and owned by the caller, which disposes it with Using.
    ''' </summary>
    Private Function Form3For(ByVal Lining As Integer, ByVal Diameter As String) As Form3
        NewFile(Lining)
        Dim F As New Form3
        F.Show()
        F.TextBox301.Text = Diameter
        F.TextBox302.Text = "12"
        F.TextBox303.Text = "10"
        F.TextBox304.Text = "0"
        F.TextBox305.Text = "100"
        F.TextBox306.Text = "100.5"
        F.TextBox9.Text = "200"
        Return F
    End Function

    <Fact>
    Public Sub Form3SavesALinerPlateFile()
        Using F As Form3 = Form3For(1, "2.5")
            F.CheckedListBox1.SelectedIndex = 0
            F.TextBox3.Text = "160"
            Answer(DialogResult.Yes)
            F.Button301.PerformClick()
        End Using
        ' The shape boxes land in Rec(6) to Rec(11) in box order, e.g. "100.5" in TextBox306
        ' becomes Rec(11) = 100.5.
        Assert.Equal({2.5, 12, 10, 0, 100, 100.5}, {Rec(6), Rec(7), Rec(8), Rec(9), Rec(10), Rec(11)})
        ' With lining 1, CheckedListBox1 index 0 is stored as 0 in Rec(24), TextBox3's 160 in
        ' Rec(25) and TextBox9's 200 in Rec(26).
        Assert.Equal({0.0, 160, 200}, {Rec(24), Rec(25), Rec(26)})
        Assert.Equal(9999, NEW3)
        Using F As New Form3
            F.Show()
            ' The reopened form may show the diameter with trailing zeros, so they are stripped
            ' before the match with "2.5".
            Assert.Equal("2.5", F.TextBox301.Text.Replace("00", "").TrimEnd("0"c, "."c))
            Assert.Equal(160.0, CDbl(F.TextBox3.Text))
        End Using
    End Sub

    <Fact>
    Public Sub Form3SavesTheMortarBoxes()
        Using F As Form3 = Form3For(2, "2.5")
            F.TextBox1.Text = "7"
            F.CheckedListBox2.SelectedIndex = 2
            F.TextBox14.Text = "180"
            F.TextBox2.Text = "0.3"
            F.TextBox3.Text = "999"
            Answer(DialogResult.Yes)
            F.Button301.PerformClick()
        End Using
        ' With lining 2 the 999 typed in TextBox3 never reaches Rec(25), which stays 0, while the
        ' mortar boxes fill Rec(28), Rec(29), Rec(30) and Rec(32).
        Assert.Equal({0.0, 7, 2, 180, 0.3}, {Rec(25), Rec(28), Rec(29), Rec(30), Rec(32)})
    End Sub

    <Fact>
    Public Sub Form3RefusesDiameterZeroAndAnEmptyBox()
        Using F As Form3 = Form3For(1, "0")
            F.CheckedListBox1.SelectedIndex = 0
            F.TextBox3.Text = "160"
            Answer()
            F.Button301.PerformClick()
        End Using
        Assert.Equal({"直径が0以下は計算できません"}, Said)
        Using F As Form3 = Form3For(1, "")
            Answer()
            F.Button301.PerformClick()
        End Using
        Assert.Equal({"数値を入力してください"}, Said)
        ' Rec(6) is still 0 after both refusals, so neither attempt stored a diameter.
        Assert.Equal(0.0, Rec(6))
    End Sub

End Class
