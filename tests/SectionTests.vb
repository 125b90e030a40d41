''' <summary>
''' Checks the two section-entry forms: Form5 on a working file made with lining choice 1, and Form6
''' with choice 2. Each test starts on a new working file, then saves or refuses input. It reads
''' fixed records back with Rec and opens a new form to see the saved values shown. Refusals are
''' checked through the message texts collected in Said. A refused save must leave the section count
''' in record 13 at zero.
''' </summary>
Public Class SectionTests

    <Fact>
    Public Sub Form5SavesTwoSectionsAndShowsThem()
        NewFile(1)
        LinerSections().Dispose()
        ' Record 13 holds the section count, so two saved sections give 2.
        Assert.Equal(2.0, Rec(13))
        Assert.Equal({5.0, 2, 0}, {Rec(240), Rec(241), Rec(242)})
        Assert.Equal({12.0, 4, 1, 2, 1}, {Rec(260), Rec(261), Rec(262), Rec(263), Rec(264)})
        ' The expected value works out as 6622 + 3000 = 9622.
        Assert.Equal(6622 + 3000 / 1.0, Rec(789))
        Assert.Equal(1.0, Rec(760 + 12))
        ' NEW5 reads 9999 after a save, against 999 after a cancel in
        ' CancelAsksAndClearsForReentry.
        Assert.Equal(9999, NEW5)
        Using F As New Form5
            F.Show()
            ' A fresh Form5 must show the saved count, both thicknesses and the shape.
            Assert.Equal({"2", "t=3.2㎜", "t=4.5㎜", "H-125*125*6.5/9"}, {F.TextBox501.Text, F.ComboBox1.Text, F.ComboBox2.Text, F.ComboBox12.Text})
            Assert.True(F.RadioButton2.Checked And F.RadioButton3.Checked)
            Assert.False(F.ComboBox11.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Form5RefusesADepthThatIsNoNumber()
        NewFile(1)
        LinerSections("abc").Dispose()
        ' Said(0) is the text of the first modal box shown, and the zero records that follow show
        ' nothing was saved.
        Assert.Equal("第1断面の深さは数値を入力してください", Said(0))
        Assert.Equal(0.0, Rec(13))
        Assert.Equal(0.0, Rec(240))
    End Sub

    <Fact>
    Public Sub Form5RefusesElevenSectionsAndARingNotChosen()
        NewFile(1)
        Using F As New Form5
            F.Show()
            F.TextBox501.Text = "11"
            ' With no replies queued every box is answered OK, so the refusal box closes and the
            ' click returns.
            Answer()
            F.Button501.PerformClick()
        End Using
        ' A single entry shows that a count of 11 raised one box and no other.
        Assert.Equal({"断面数は10以下です"}, Said)
        LinerSections(Ring:="").Dispose()
        ' Said holds only this message because each call to Answer clears it.
        Assert.Equal({"第2断面の補強リングを選んで下さい"}, Said)
        Assert.Equal(0.0, Rec(13))
    End Sub

    <Fact>
    Public Sub RingButtonsChooseOneAndEnableTheRing()
        NewFile(1)
        Using F As New Form5
            F.Show()
            F.RadioButton19.PerformClick()
            Assert.True(F.RadioButton19.Checked And Not F.RadioButton20.Checked And F.ComboBox20.Enabled And F.TextBox20.Enabled)
            F.RadioButton20.PerformClick()
            Assert.True(F.RadioButton20.Checked And Not F.RadioButton19.Checked And Not F.ComboBox20.Enabled And Not F.TextBox20.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Form6SavesTwoSectionsAndShowsThem()
        NewFile(2)
        MortarSections().Dispose()
        Assert.Equal(2.0, Rec(13))
        Assert.Equal({4.0, 150, 0, 0}, {Rec(240), Rec(245), Rec(246), Rec(242)})
        Assert.Equal({10.0, 200, 1, 3, 50, 200}, {Rec(260), Rec(265), Rec(266), Rec(267), Rec(268), Rec(269)})
        Assert.Equal({1.0, 3, 1.5}, {Rec(262), Rec(263), Rec(264)})
        ' 126.7 * 1000 / 200 is 633.5, compared to six decimal places.
        Assert.Equal(126.7 * 1000 / 200, Rec(271), 6)
        Assert.Equal(150.0 * 1000, Rec(763))
        Assert.Equal(9999, NEW6)
        Using F As New Form6
            F.Show()
            Assert.Equal({"2", "200.0", "D13", "H-150*150*7/10"}, {F.TextBox601.Text, F.TextBox7.Text, F.ComboBox2.Text, F.ComboBox12.Text})
            Assert.True(F.RadioButton2.Checked And F.RadioButton22.Checked And F.RadioButton3.Checked And F.RadioButton23.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub Form6RefusesAnEmptyThickness()
        NewFile(2)
        MortarSections("").Dispose()
        Assert.Equal("第1断面の部材厚は数値を入力してください", Said(0))
        Assert.Equal(0.0, Rec(13))
    End Sub

    <Fact>
    Public Sub Form6RefusesElevenSectionsAndABarOrRingNotChosen()
        NewFile(2)
        Using F As New Form6
            F.Show()
            F.TextBox601.Text = "11"
            Answer()
            F.Button601.PerformClick()
        End Using
        Assert.Equal({"断面数は10以下です"}, Said)
        MortarSections(Bar:="").Dispose()
        Assert.Equal({"第2断面の鉄筋を選んで下さい"}, Said)
        MortarSections(Ring:="").Dispose()
        Assert.Equal({"第2断面の補強リングを選んで下さい"}, Said)
        ' None of the three refusals may have written a section count.
        Assert.Equal(0.0, Rec(13))
    End Sub

    <Fact>
    Public Sub BarButtonsEnableTheBarBoxesOfTheirRow()
        NewFile(2)
        Using F As New Form6
            F.Show()
            F.RadioButton20.PerformClick()
            Assert.False(F.ComboBox10.Enabled Or F.TextBox48.Enabled Or F.TextBox50.Enabled)
            F.RadioButton19.PerformClick()
            Assert.True(F.ComboBox10.Enabled And F.TextBox48.Enabled And F.TextBox50.Enabled And Not F.RadioButton20.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub CancelAsksAndClearsForReentry()
        NewFile(1)
        Using F As New Form5
            F.Show()
            F.TextBox1.Text = "5"
            Answer(DialogResult.Yes)
            F.Button502.PerformClick()
            ' Answering Yes to the cancel question empties the entry boxes for re-entry.
            Assert.Equal("", F.TextBox1.Text)
        End Using
        Assert.Equal(999, NEW5)
    End Sub

End Class
