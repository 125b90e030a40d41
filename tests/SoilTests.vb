''' <summary>
''' Checks Form4's soil layer entry on working files made with pressure choice 2 or 1. Layers are
''' saved and read back by record number with Rec, then shown again in a new Form4. Bad input is
''' refused with a message and no saved layer count.
''' </summary>
Public Class SoilTests

    <Fact>
    Public Sub Form4SavesThreeLayersAndShowsThem()
        NewFile(1, 2)
        Layers({2, "粘性土", 16, 0, 20}, {5, "砂質土", 18, 30, 0}, {10, "礫質土", 19, 35, 0}).Dispose()
        Assert.Equal(3.0, Rec(12))
        Assert.Equal({2.0, 1, 16, 1, 0, 20}, {Rec(110), Rec(111), Rec(112), Rec(113), Rec(114), Rec(115)})
        Assert.Equal(1 / 3, Rec(123), 9)
        ' Records 220 onward hold running depths: 2, then 2 + 5 = 7, then 7 + 10 = 17.
        Assert.Equal({2.0, 7, 17}, {Rec(220), Rec(221), Rec(222)})
        Assert.Equal(9999, NEW4)
        Using F As New Form4
            F.Show()
            ' The value 1/3 is shown rounded to three places.
            Assert.Equal({"3", "砂質土", "0.333"}, {F.TextBox401.Text, F.ComboBox2.Text, F.TextBox10.Text})
        End Using
    End Sub

    <Fact>
    Public Sub AtRestPressureGivesKsHalfForEveryLayer()
        NewFile(1, 1)
        Layers({2, "粘性土", 16, 0, 20}, {5, "砂質土", 18, 30, 0}).Dispose()
        Assert.Equal({0.5, 0.5}, {Rec(113), Rec(123)})
    End Sub

    <Fact>
    Public Sub Form4RefusesAnEmptyThicknessAndASoilNotChosen()
        NewFile(1, 2)
        Layers({2, "粘性土", 16, 0, 20}, {"", "砂質土", 18, 30, 0}).Dispose()
        Assert.Equal("第2層の層厚は数値を入力してください", Said(0))
        Layers({2, "", 16, 0, 20}).Dispose()
        Assert.Equal("第1層の土質を選択してください", Said(0))
        Assert.Equal(0.0, Rec(12))
    End Sub

End Class
