''' <summary>
''' Checks the Form9 and Form10 calculation grids against results worked by hand in the test, and
''' calls LayerOf, SoilWeight, KEISAN and DOATUCALC directly on the shared arrays. Grid tests build
''' a file through the Entry helpers in the order NewFile, Shape, Layers, sections, press Button1003
''' to calculate and read cells by row and column through Cell. The hand chain is the same in every
''' case: Ph, Pcr = 3·E·I/R³, N = Ph·R, M = N·0.01·R amplified by 1/(1 − Ph/Pcr), then stresses N/A
''' ± M/Z. The direct tests set D, DT, HS, H and AIZ themselves, so they rely on ThreeLayers having
''' filled the layer arrays first.
''' </summary>
Public Class CalcTests

    ''' <summary>
    ''' The shaft radius in millimetres for Shape(2.5): 2500 / 2 = 1250.
    ''' </summary>
    Private Const R As Double = 1250

    Private Shared Function Cell(ByVal F As Form10, ByVal Row As Integer, ByVal Column As Integer) As String
        ' Cells are named TextBox1 upward, eight to a row, so row 2 column 6 is TextBox14.
        Return F.GroupBox1.Controls("TextBox" & (8 * (Row - 1) + Column)).Text
    End Function

    Private Shared Function Text(ByVal Value As Double) As String
        ' The same thousands-grouped, three-decimal format as the grid, so expected and shown
        ' strings compare exactly.
        Return Format(Value, "###,##0.000")
    End Function

    <Fact>
    Public Sub LinerPlateGridAndFileHoldTheHandWorkedResults()
        NewFile(1, 1)
        Shape(2.5)
        Layers({30, "粘性土", 18, 0, 0}).Dispose()
        LinerSections().Dispose()
        Dim F As New Form9
        F.Show()
        F.Button1003.PerformClick()
        ' section 1: 5 m, t=3.2 (A 4712, I 1676000, Z 54300), no ring
        Dim Ph As Double = 0.5 * (18 * 5 + 10)
        ' 3 × 200000 × 1676000 / 1250³ / 1000 ≈ 0.515, against Ph / 1000 = 0.05, where Ph =
        ' 0.5·(18·5 + 10) = 50 and 10 is the value Shape types into TextBox303.
        Dim Pcr As Double = 3 * 200000.0 * 1676000 / R ^ 3 / 1000
        Dim N As Double = Ph / 1000 * R
        ' M = 62.5 × 12.5 / (1 − 0.05 / 0.515) ≈ 865, the 781.25 of the eccentric ring force grown
        ' by about 11%.
        Dim M As Double = N * 0.01 * R / (1 - Ph / 1000 / Pcr)
        ' Column 3 expects 2·E·I/R³ (about 343), not the 3·E·I/R³ used for Pcr; column 7 is not
        ' checked, and column 8 stays empty because section 1 has no ring.
        Assert.Equal({"5.000", Text(Ph), Text(2 * 200000.0 * 1676000 / R ^ 3), Text(N), Text(M), Text(N / 4.712 + M / 54.3), ""},
                     {Cell(F, 1, 1), Cell(F, 1, 2), Cell(F, 1, 3), Cell(F, 1, 4), Cell(F, 1, 5), Cell(F, 1, 6), Cell(F, 1, 8)})
        ' section 2: 12 m, t=4.5 (6622, 2374000, 75700) with H-125 (3000, 8390000, Zx 134000) at 1.0 m
        Ph = 0.5 * (18 * 12 + 10)
        Dim I As Double = 2374000 + 8390000
        Pcr = 3 * 200000.0 * I / R ^ 3 / 1000
        N = Ph / 1000 * R
        M = N * 0.01 * R / (1 - Ph / 1000 / Pcr)
        Assert.Equal({Text(Ph), Text(6622 / 9622 * N / 6.622 + 2374000 / I * M / 75.7), Text(3000 / 9622 * N / 3 + 8390000 / I * M / 134)},
                     {Cell(F, 2, 2), Cell(F, 2, 6), Cell(F, 2, 8)})
        ' TextBox81 shows the 160 that Shape entered in Form3's TextBox3.
        Assert.Equal("160.0", F.TextBox81.Text)
        F.Button1001.PerformClick()
        Assert.True(F.IsDisposed)
        ' Button1001 stores section 2's Ph, N and the 1.0 ring spacing; M is compared through
        ' Text, i.e. to three decimals.
        Assert.Equal({Ph, N, 1.0}, {Rec(450 + 20), Rec(453 + 20), Rec(731)})
        Assert.Equal(Text(M), Text(Rec(474)))
        Assert.Equal(12.0, Rec(272))
    End Sub

    <Fact>
    Public Sub MortarGridAndFileHoldTheHandWorkedResults()
        ' 1500 mm for Shape(3.0); it hides the class constant inside this test.
        Const R As Double = 1500
        NewFile(2, 1)
        Shape(3.0)
        Layers({30, "粘性土", 18, 0, 0}).Dispose()
        MortarSections().Dispose()
        Using F As New Form10
            F.Show()
            F.Button1003.PerformClick()
            ' section 1: 4 m, 150 mm, no bars, no ring: A = 150000, I = 150³·1000/12, Z = 150²·1000/6
            Dim Ph As Double = 0.5 * (18 * 4 + 10)
            ' 6800 replaces 200000 here, and I = 150³·1000/12 = 281250000, so Pcr = 3 × 6800 ×
            ' 281250000 / 1500³ / 1000 = 1.7 against Ph / 1000 = 0.041.
            Dim Pcr As Double = 3 * 6800.0 * (150 ^ 3 * 1000 / 12) / R ^ 3 / 1000
            Dim N As Double = Ph / 1000 * R
            Dim M As Double = N * 0.01 * R / (1 - Ph / 1000 / Pcr)
            ' Dividing N by 150 and M by 150²/6 equals dividing N·1000 by A = 150000 and M·1000 by
            ' Z = 150²·1000/6; column 7 takes the difference of the same two terms.
            Dim Z As Double = 150 ^ 2 / 6
            Assert.Equal({Text(Ph), Text(N), Text(M), Text(N / 150 + M / Z), Text(N / 150 - M / Z), ""},
                         {Cell(F, 1, 2), Cell(F, 1, 4), Cell(F, 1, 5), Cell(F, 1, 6), Cell(F, 1, 7), Cell(F, 1, 8)})
            ' section 2: bars and an H-150 ring (3965, 16200000, Zx 216000) at 1.5 m
            Dim Ratio As Double = 200000.0 / 6800
            ' Ratio ≈ 29.41 turns steel into mortar: the ring's 3965 and 16200000 per 1.5 m
            ' spacing are scaled by it and added, so A ≈ 200000 + 2643.3 × 29.41 ≈ 277750.
            Dim A As Double = 200000 + 3965 / 1.5 * Ratio
            Dim I As Double = 200 ^ 3 * 1000 / 12 + 16200000 / 1.5 * Ratio
            Ph = 0.5 * (18 * 10 + 10)
            Pcr = 3 * 6800.0 * I / R ^ 3 / 1000
            N = Ph / 1000 * R
            M = N * 0.01 * R / (1 - Ph / 1000 / Pcr)
            ' The ring takes its transformed-area share of N and its transformed-I share of M, and
            ' each share is divided by the ring's area and Zx spread over the 1500 mm spacing.
            Dim SigmaH As Double = (3965 / 1.5 * Ratio / A) * N / (3965 / 1500) + (16200000 / 1.5 * Ratio / I) * M / (216000 / 1500)
            Assert.Equal(Text(SigmaH), Cell(F, 2, 8))
            ' the bars' section stays in compression: σc and σs by the transformed section
            Assert.Equal({"0.750", "-10.184"}, {Cell(F, 2, 6), Cell(F, 2, 7)})
            Assert.Equal({"7.0", "180.0", "200.0"}, {F.TextBox81.Text, F.TextBox82.Text, F.TextBox83.Text})
            F.Button1001.PerformClick()
        End Using
        ' Button1001 stores section 2's Ph, 0.5 × (180 + 10) = 95, and the rounded stored σc and
        ' σs match the grid's 0.750 and −10.184.
        Assert.Equal(0.5 * (18 * 10 + 10), Rec(470))
        Assert.True(Rec(980) > 0)
        Assert.Equal({0.74987, -10.1843}, {Math.Round(Rec(483), 5), Math.Round(Rec(484), 4)})
    End Sub

    <Fact>
    Public Sub CancelLeavesTheFileAsItWas()
        NewFile(1, 1)
        Shape(2.5)
        Layers({30, "粘性土", 18, 0, 0}).Dispose()
        LinerSections().Dispose()
        Dim F As New Form9
        F.Show()
        F.Button1003.PerformClick()
        ' Button1002 closes the form after a calculation, yet Rec(450) is still 0, so nothing was
        ' written.
        F.Button1002.PerformClick()
        Assert.True(F.IsDisposed)
        Assert.Equal(0.0, Rec(450))
    End Sub

    ''' <summary>
    ''' Layers 2 m, 5 m and 10 m (bottoms 2, 7, 17) of γ 10, 20 and 30.
    ''' </summary>
    Private Shared Sub ThreeLayers()
        ' Rows are thickness, a 1, γ and a last column of 0.5, 0.5, 0.4; HS holds the running
        ' bottoms 2, 7, 17.
        D(9) = 3
        Dim Rows(,) As Double = {{2, 1, 10, 0.5}, {5, 1, 20, 0.5}, {10, 1, 30, 0.4}}
        For K As Integer = 0 To 2
            For C As Integer = 0 To 3
                DT(K, C) = Rows(K, C)
            Next
        Next
        HS(0) = 2 : HS(1) = 7 : HS(2) = 17
    End Sub

    <Fact>
    Public Sub LayerLookupTakesABoundaryDepthIntoTheUpperLayer()
        ThreeLayers()
        ' A depth equal to a bottom belongs to the upper layer (2 → 1, 17 → 3); depths beyond the
        ' last bottom stay in layer 3.
        Assert.Equal({1, 2, 3, 3}, {LayerOf(2), LayerOf(2.001), LayerOf(17), LayerOf(25)})
        ' SoilWeight sums γ × thickness down to the depth: at 10 m it is 20 + 100 + 3·30 = 210.
        Assert.Equal(2 * 10 + 5 * 20 + 3 * 30, SoilWeight(10), 9)
        Assert.Equal(2 * 10 + 5 * 20 + 13 * 30, SoilWeight(20), 9)
    End Sub

    <Fact>
    Public Sub DesignDepthIsCappedAt15MetresOnlyForDistributionOne()
        ThreeLayers()
        D(0) = 1 : D(3) = 2 : D(5) = 10 : D(6) = 5 : D(10) = 1 : D(20) = 200000
        H(0, 0) = 18 : H(0, 2) = 0
        AIZ(0, 0) = 4712 : AIZ(0, 2) = 54300 : AIZ(0, 10) = 1676000 : AIZ(0, 12) = 1 : AIZ(0, 14) = 1
        D(2) = 1
        KEISAN()
        ' With D(2) = 1 the depth is held at 15, so the weight is 20 + 100 + 8·30 = 360 and three
        ' layers are counted.
        Assert.Equal({15.0, 3, 2 * 10 + 5 * 20 + 8 * 30}, {H(0, 12), SN(0), SL(0, 17)})
        ' The last layer's 0.4 times (360 + 15) gives SL(0, 0) = 150.
        Assert.Equal(0.4 * (SL(0, 17) + 15), SL(0, 0), 9)
        Assert.Equal({0.0, 0, 0}, {SL(0, 8), SL(0, 9), SL(0, 10)})
        D(2) = 2
        KEISAN()
        ' With D(2) = 2 there is no cap: the depth becomes 18 and the weight 20 + 100 + 11·30 =
        ' 450.
        Assert.Equal({18.0, 2 * 10 + 5 * 20 + 11 * 30}, {H(0, 12), SL(0, 17)})
    End Sub

    <Fact>
    Public Sub PressureDiagramStopsAtTheShaftBottomAnd15Metres()
        ThreeLayers()
        D(2) = 1 : D(4) = 20 : D(5) = 10 : D(6) = 0 : D(7) = 100 : D(8) = 100.5
        DOATUCALC()
        Assert.Equal({3.0, 17, 3}, {SN(10), L11, HS(10)})
        ' Layer 3's row starts at 10 + 120, the 10 from D(5) plus the two layers above, and ends
        ' at 15 m with 8·30 added, although D(4) is 20.
        Assert.Equal({10.0 + 120, 10.0 + 120 + 8 * 30, 10.0 + 120 + 8 * 30}, {DOATU(2, 0), DOATU(2, 1), DOATU(2, 2)})
        D(2) = 2 : D(4) = 5
        DOATUCALC()
        Assert.Equal({2.0, 0}, {SN(10), HS(10)})
        ' With D(2) = 2 and D(4) = 5 only two layers are reached: layer 2 ends at 10 + 20 + 2.5·20
        ' = 80 and layer 3's row is zero.
        Assert.Equal({10.0 + 20 + 2.5 * 20, 0}, {DOATU(1, 2), DOATU(2, 0)})
    End Sub

    ''' <summary>
    ''' Shotcrete, active pressure, D = 5.0 m: a section at 3 m, 100 mm, D10 cover 40 at 250 mm
    ''' cracks, so σc and σs come from the cracked section.
    ''' </summary>
    <Fact>
    Public Sub CrackedBarSectionHoldsTheHandWorkedStresses()
        NewFile(3, 2)
        ' Shape's optional arguments put 10 in TextBox303 and 5 in TextBox304.
        Shape(5.0, 10, 5)
        Layers({4, "砂質土", 17, 20, 0}, {20, "砂質土", 19, 30, 0}).Dispose()
        Dim S As New Form6
        S.Show()
        S.TextBox601.Text = "1"
        S.TextBox1.Text = "3"
        S.TextBox2.Text = "100"
        S.RadioButton1.PerformClick()
        S.ComboBox1.Text = "D10"
        S.TextBox3.Text = "40"
        S.TextBox4.Text = "250"
        S.TextBox5.Text = "4"
        S.RadioButton22.PerformClick()
        Answer(DialogResult.Yes)
        S.Button601.PerformClick()
        S.Dispose()
        Using F As New Form10
            F.Show()
            F.Button1003.PerformClick()
            Assert.Equal({"3.360", "17.237"}, {Cell(F, 1, 6), Cell(F, 1, 7)})
        End Using
    End Sub

End Class
