' Prints one page of the buckling report for the section selected by SECNO: a table of section
' properties per unit length for the earth-retaining member and any reinforcing ring, followed by
' the allowable buckling load formula, its verdict and a symbol legend. All figures are
' preformatted strings read from PR at offsets computed from the section, or values taken from H,
' AIZ, D and SL. Column positions come from TABLEX and text indents from TABSET, both filled here
' before any drawing. Y5 moves down the page as each block is drawn. The page header, date, number
' and footer come from shared helpers, and the global PNO is bumped before they run.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' HasMorePages is never set, so each print job started from PrintDocument5 ends after this
    ''' single page.
    ''' </summary>
    Private Sub PrintDocument5_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument5.PrintPage

        ' Incremented before PageNumber runs so that the helper sees the number of this page.
        PNO = PNO + 1
        PrintArea(e.Graphics)
        PageDate(e.Graphics)
        PageNumber(e.Graphics)
        PageFooter(e.Graphics)

        With e.Graphics

            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            TABSET(0) = 100
            TABSET(1) = 116
            TABSET(2) = 132
            TABSET(3) = 148
            TABSET(4) = 164
            TABSET(5) = 188

            '↓標準縦列座標の設定(１～７)

            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("2. 単位長さ当りの断面性能", FONTAP, Brushes.Black, TABSET(2), 100)

            ' Column borders 1 to 7 fall at x = 98, 242, 378, 442, 538, 634 and 730.
            TABLEX(1) = 98
            TABLEX(2) = TABLEX(1) + 144
            TABLEX(3) = TABLEX(2) + 136
            TABLEX(4) = TABLEX(3) + 64
            TABLEX(5) = TABLEX(4) + 96
            TABLEX(6) = TABLEX(5) + 96
            TABLEX(7) = TABLEX(6) + 96

            ' Slots 11 to 16 hold column centres, for example TABLEX(11) = (98 + 242) / 2 = 170,
            ' used with stringFormat01. Slots 20 to 25 sit 4 units inside each right border, for
            ' example TABLEX(23) = 538 - 4 = 534, used with stringFormat02 for numbers.
            For I = 1 To 6
                TABLEX(I + 10) = (TABLEX(I) + TABLEX(I + 1)) / 2
                TABLEX(I + 19) = TABLEX(I + 1) - 4
            Next

            Y5 = 140
            .DrawLine(Pens.Black, TABLEX(1), Y5, TABLEX(7), Y5)

            J3 = Y5 + 64
            ' Turns the section number into a zero-based row for H, AIZ and SL. Each section owns
            ' a block of 20 entries in PR, so SECNO = 1 gives I = 0, J7 = 244 and J12 = 769.
            I = SECNO - 1
            J7 = 244 + I * 20
            J8 = H(I, 1)
            J9 = H(I, 3)
            J10 = 766 + I * 20
            J12 = 769 + I * 20

            ' Horizontal rules fall at y = 204, 236, 268, 300 and 332. The rule at 268 starts at
            ' column 3, which leaves the item and shape cells of the ring rows merged. J4 ends at
            ' 332 and becomes the bottom of the vertical rules.
            For I2 = 0 To 4
                J4 = J3 + I2 * 32
                If I2 = 2 Then
                    .DrawLine(Pens.Black, TABLEX(3), J4, TABLEX(7), J4)
                Else
                    .DrawLine(Pens.Black, TABLEX(1), J4, TABLEX(7), J4)
                End If
            Next

            For I2 = 1 To 7
                .DrawLine(Pens.Black, TABLEX(I2), Y5, TABLEX(I2), J4)
            Next

            .DrawString("項　目", FONTAP, Brushes.Black, TABLEX(11), Y5 + 24, stringFormat01)
            .DrawString("形状寸法", FONTAP, Brushes.Black, TABLEX(12), Y5 + 24, stringFormat01)
            .DrawString("間　隔", FONTAP, Brushes.Black, TABLEX(13), Y5 + 8, stringFormat01)
            .DrawString("断面積", FONTAP, Brushes.Black, TABLEX(14), Y5 + 8, stringFormat01)
            .DrawString("断面二次", FONTAP, Brushes.Black, TABLEX(15), Y5 + 8, stringFormat01)
            .DrawString("モーメント", FONTAP, Brushes.Black, TABLEX(15), Y5 + 24, stringFormat01)
            .DrawString("断面係数", FONTAP, Brushes.Black, TABLEX(16), Y5 + 8, stringFormat01)

            .DrawString("@(ｍ)", FONTAP, Brushes.Black, TABLEX(13), Y5 + 34, stringFormat01)
            ' The gaps after "mm" are left for the small exponents drawn in FONTMP just below.
            .DrawString("A(mm  )", FONTAP, Brushes.Black, TABLEX(14), Y5 + 34, stringFormat01)
            .DrawString("I(mm  )", FONTAP, Brushes.Black, TABLEX(15), Y5 + 40, stringFormat01)
            .DrawString("Z(mm  )", FONTAP, Brushes.Black, TABLEX(16), Y5 + 34, stringFormat01)

            .DrawString("2", FONTMP, Brushes.Black, TABLEX(14) + 16, Y5 + 32, stringFormat01)
            .DrawString("4", FONTMP, Brushes.Black, TABLEX(15) + 15, Y5 + 38, stringFormat01)
            .DrawString("3", FONTMP, Brushes.Black, TABLEX(16) + 16, Y5 + 32, stringFormat01)

            '土留め部材の区分と土留め部材の記入

            J5 = Y5 + 72

            If D(0) = 1 Then
                .DrawString("ライナープレート", FONTAP, Brushes.Black, TABLEX(11), J5, stringFormat01)
                .DrawString(LINERP(J8), FONTAP, Brushes.Black, TABLEX(12), J5, stringFormat01)
                J6 = 760 + I * 20
                J11 = 23
            ElseIf D(0) = 2 Then
                .DrawString("モルタルライニング", FONTAP, Brushes.Black, TABLEX(11), J5, stringFormat01)
                DAT1 = Format(H(I, 5), "t＝##0.0 mm")
                .DrawString(DAT1, FONTAP, Brushes.Black, TABLEX(21), J5, stringFormat02)
                J6 = 763 + I * 20
                J11 = 27
            Else
                .DrawString("吹付けコンクリート", FONTAP, Brushes.Black, TABLEX(11), J5, stringFormat01)
                DAT1 = Format(H(I, 5), "t＝##0.0 mm")
                .DrawString(DAT1, FONTAP, Brushes.Black, TABLEX(21), J5, stringFormat02)
                J6 = 763 + I * 20
                J11 = 27
            End If

            ' A dash fills the spacing column, since the member row has no spacing.
            .DrawLine(Pens.Black, TABLEX(3) + 10, J5 + 8, TABLEX(4) - 10, J5 + 8)

            .DrawString(PR(J6), FONTAP, Brushes.Black, TABLEX(23), J5, stringFormat02)
            .DrawString(PR(J6 + 1), FONTAP, Brushes.Black, TABLEX(24), J5, stringFormat02)
            .DrawString(PR(J6 + 2), FONTAP, Brushes.Black, TABLEX(25), J5, stringFormat02)

            J5 = Y5 + 120

            .DrawString("補強リング", FONTAP, Brushes.Black, TABLEX(11), J5, stringFormat01)
            ' When H(I,2) is 0 no ring is printed, and both ring rows are filled with dashes in
            ' columns 3 to 6, at y = Y5 + 112 and Y5 + 144.
            If H(I, 2) = 0 Then
                .DrawString("使用しない", FONTAP, Brushes.Black, TABLEX(12), J5, stringFormat01)

                J5 = Y5 + 88

                For I3 = 0 To 1
                    For I2 = 1 To 4
                        .DrawLine(Pens.Black, TABLEX(I2 + 2) + 10, J5 + 24 + I3 * 32, TABLEX(I2 + 3) - 10, J5 + 24 + I3 * 32)
                    Next
                Next

            Else

                .DrawString(HRING(J9), FONTAP, Brushes.Black, TABLEX(12), J5, stringFormat01)

                ' Ring values are scaled by D(20) / D(24), except for liner plate, where the
                ' factor stays 1.
                If D(0) = 1 Then
                    D1 = 1
                Else
                    D1 = D(20) / D(24)
                End If
                ' Dividing each per-ring property by H(I,4), the spacing, gives a value per unit
                ' length. For example, AIZ = 1200, H = 0.5 and D1 = 1 print as 2.40000e+03.
                DAT1 = Format(AIZ(I, 6) / H(I, 4) * D1, "0.00000e+00")
                DAT2 = Format(AIZ(I, 7) / H(I, 4) * D1, "0.00000e+00")
                DAT3 = Format(AIZ(I, 8) / H(I, 4) * D1, "0.00000e+00")

                J5 = Y5 + 104
                .DrawString("1本当り", FONTAP, Brushes.Black, TABLEX(13), J5, stringFormat01)
                .DrawString(PR(J10), FONTAP, Brushes.Black, TABLEX(23), J5, stringFormat02)
                .DrawString(PR(J10 + 1), FONTAP, Brushes.Black, TABLEX(24), J5, stringFormat02)
                .DrawString(PR(J10 + 2), FONTAP, Brushes.Black, TABLEX(25), J5, stringFormat02)

                J5 = Y5 + 136
                .DrawString(PR(J7), FONTAP, Brushes.Black, TABLEX(13), J5, stringFormat01)
                .DrawString(DAT1, FONTAP, Brushes.Black, TABLEX(23), J5, stringFormat02)
                .DrawString(DAT2, FONTAP, Brushes.Black, TABLEX(24), J5, stringFormat02)
                .DrawString(DAT3, FONTAP, Brushes.Black, TABLEX(25), J5, stringFormat02)

            End If

            J5 = Y5 + 168
            .DrawString("合　計", FONTAP, Brushes.Black, TABLEX(11), J5, stringFormat01)
            .DrawString(PR(J12), FONTAP, Brushes.Black, TABLEX(23), J5, stringFormat02)
            .DrawString(PR(J12 + 1), FONTAP, Brushes.Black, TABLEX(24), J5, stringFormat02)
            .DrawString(PR(J12 + 2), FONTAP, Brushes.Black, TABLEX(25), J5, stringFormat02)

            Y5 = Y5 + 200
            .DrawString("＊補強リングを有する部材の単位長さ当りの断面性能の合計値は、土留め構造材と補強リング", FONTAP, Brushes.Black, TABSET(3) - 18, Y5 + 32)
            .DrawString("の弾性係数比により土留め構造材の断面性能に換算する。", FONTAP, Brushes.Black, TABSET(3), Y5 + 56)

            '--------------------------------------------------- ↓座屈照査(3.座屈照査)

            Y5 = Y5 + 96
            .DrawString("3. 座屈に対する照査", FONTAP, Brushes.Black, TABSET(2), Y5)
            .DrawString("座屈に対する照査は次式により求めた値Ｐa(許容座屈荷重)が、設計土圧を上回る様にする。", FONTAP, Brushes.Black, TABSET(3), Y5 + 32)

            ' J13 indexes this section's design pressure Ph in PR, and J13 + 1 holds the allowable
            ' load Pa.
            J13 = 450 + I * 20
            ' Measured widths line up the symbolic and numeric fractions behind "Pa =" and place
            ' the superscripts after the text whose width varies.
            LINE1 = .MeasureString("Ｐa ", FONTAP).Width
            LINE2 = .MeasureString("Ｐa ＝ ", FONTAP).Width
            LINE3 = .MeasureString(" ２・Ｅ・Ｉ ", FONTAP).Width
            DAT1 = "　2 × " & PR(J11) & " × " & PR(J12 + 1) & "  "
            ' The denominator shows D(3) × 500, which the legend gives as the radius r in mm. It
            ' is cubed by the "3" drawn later.
            DAT2 = Format(D(3) * 500, "  ###,##0  ")
            DAT3 = "＝ " & PR(J13 + 1) & " kN/m   > Ｐh ＝ " & PR(J13) & " kN/m     ---- OK"
            DAT4 = "＝ " & PR(J13 + 1) & " kN/m   < Ｐh ＝ " & PR(J13) & " kN/m     ---- NG"
            LINE4 = .MeasureString(DAT1, FONTAP).Width
            LINE5 = .MeasureString(DAT2, FONTAP).Width
            LINE6 = .MeasureString(" ＝ " & PR(J13 + 1) & " kN/m  ", FONTAP).Width
            LINE7 = .MeasureString(" ＝ " & PR(J13 + 1) & " kN/m   < Ｐh ＝ " & PR(J13) & " kN/m  ", FONTAP).Width

            Y5 = Y5 + 84
            ' The numerator is centred over a fraction bar that is LINE3 + 8 wide, with r and its
            ' exponent centred beneath it.
            .DrawString(" ２・Ｅ・Ｉ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
            .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3 + 8, Y5 + 18)

            .DrawString("Ｐa ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
            .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
            .DrawString(" r ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
            .DrawString("3", FONTMP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2 + 16, Y5 + 18, stringFormat01)
            .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 44, stringFormat01)
            .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)

            ' In the numeric fraction the bar width follows the substituted numerator DAT1, and
            ' DAT2 is centred under it.
            .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE4 + 8, Y5 + 62)
            .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 64, stringFormat01)
            ' The cube exponent sits just past the right half of DAT2, measured from the fraction
            ' centre.
            .DrawString("3", FONTMP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2 + LINE5 / 2 + 10, Y5 + 62, stringFormat02)

            ' The verdict follows SL(I,0) < SL(I,1) and not the printed PR strings. A strict
            ' comparison means that equal values print the NG line.
            If SL(I, 0) < SL(I, 1) Then
                .DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)
            Else
                .DrawString(DAT4, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)
            End If

            ' Both exponents mark the "kN/m" units in the verdict line. Their x positions are
            ' measured from the "<" wording whichever line is drawn.
            .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE6 + 2, Y5 + 82, stringFormat02)
            .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE7 - 2, Y5 + 82, stringFormat02)

            Y5 = Y5 + 120

            .DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5)

            ' Each legend symbol is drawn with stringFormat02 so that it ends near x = TABSET(5) +
            ' 55, and its description starts 3 units later. Every row is 20 units lower than the
            ' one above.
            .DrawString("Ｐa", FONTAP, Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
            .DrawString("：許容座屈荷重　(kN/m  )", FONTAP, Brushes.Black, TABSET(5) + 58, Y5)
            ' LINE8 is measured again for each unit string so that the exponent lands in the gap
            ' left after the unit.
            LINE8 = .MeasureString("：許容座屈荷重　(kN/m  ) ", FONTAP).Width
            .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 - 2, stringFormat02)

            .DrawString("Ｐh", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
            .DrawString("：設計土圧強度　(kN/m  )", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 20)
            LINE8 = .MeasureString("Ｐh ：設計土圧強度　　kN/m ", FONTAP).Width
            .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 30 + LINE8, Y5 + 18, stringFormat01)

            .DrawString("Ｅ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
            .DrawString("：土留め構造の弾性係数（N/mm  ）", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 40)
            LINE8 = .MeasureString("：土留め構造の弾性係数（N/mm  ） ", FONTAP).Width
            .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 38, stringFormat02)

            .DrawString("Ｉ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
            .DrawString("：土留め構造の単位長さ当りの断面二次モーメント（mm  ）", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 60)
            LINE8 = .MeasureString("：土留め構造の単位長さ当りの断面二次モーメント（mm  ） ", FONTAP).Width
            .DrawString("4", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 58, stringFormat02)

            .DrawString("ｒ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 80, stringFormat02)
            .DrawString("：土留め構造の半径（mm）", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 80)

        End With

    End Sub
End Class
