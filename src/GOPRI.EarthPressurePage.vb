
' Prints one page of the earth-pressure report for section SECNO: a heading, the pressure formula
' with its substituted values, a symbol legend, and a diagram of soil layers and pressure. Page
' counter and helper routines run first. Column offsets, row indices J6/J7/J8 and the scales
' YSCALE/XSCALE are then set up and reused by every later drawing step. The diagram comes from
' shared arrays: the layer thickness column of DT sets the boundary heights, and the DOATU values
' times DT column 3 set the pressure line positions and labels. The handler never sets
' e.HasMorePages, so each print job ends after this single page.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form
    Private BPNON%
    Private Sub PrintDocument4_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage
        ' PNO is incremented before the page helpers run, so it counts this page.
        PNO = PNO + 1
        Call PrintArea(e.Graphics)
        Call PageDate(e.Graphics)
        Call PageNumber(e.Graphics)
        Call PageFooter(e.Graphics)

        With e.Graphics
            ' The first five tab columns step by 16 units from 100. TABSET(5) at 188 is the left
            ' edge of the formula lines and the legend.
            TABSET(0) = 100
            TABSET(1) = 116
            TABSET(2) = 132
            TABSET(3) = 148
            TABSET(4) = 164
            TABSET(5) = 188
            I = SECNO - 1
            J6 = 110 + (SN(I) - 1) * 10
            J7 = 450 + I * 20
            J8 = 240 + I * 20

            .DrawString(Str$(BPNON), FONTAP, Brushes.Black, 20, 1100)
            ' The § number and the figure number at the bottom both equal SECNO+2. For example,
            ' section 1 prints §3.
            .DrawString("§" + CStr(SECNO + 2) + ".　 第" + CStr(SECNO) + "断面部材の設計 ( h = " + PR(J8) + " m )", FONTAP, Brushes.Black, TABSET(1), 100)
            .DrawString("1. 作用土圧強度", FONTAP, Brushes.Black, TABSET(2), 132)
            Y5 = 164
            LINE1 = .MeasureString("Ｐh ", FONTAP).Width
            ' LINE2 is the width of the result line up to "kN/m ". It positions the small "2" two
            ' units above the baseline so the unit reads kN/m².
            LINE2 = .MeasureString("＝ " + PR(J7) + " kN/m ", FONTAP).Width
            .DrawString("Ｐh", FONTAP, Brushes.Black, TABSET(5), Y5, stringFormat02)
            ' When D(1)=1 the formula shows the coefficient Ks, otherwise KA. The legend below
            ' switches the same way.
            If D(1) = 1 Then
                .DrawString("＝ Ｋs・(Σγmi・hi＋q＋w)", FONTAP, Brushes.Black, TABSET(5), Y5)
            Else
                .DrawString("＝ ＫA・(Σγmi・hi＋q＋w)", FONTAP, Brushes.Black, TABSET(5), Y5)
            End If

            ' The substituted values follow the formula's order: PR(J6+3) is the coefficient, then
            ' PR(J7+17), PR(8) and PR(9) inside the parentheses.
            .DrawString("＝ " + PR(J6 + 3) + " ×(" + PR(J7 + 17) + " +" + PR(8) + " +" + PR(9) + " )", FONTAP, Brushes.Black, TABSET(5), Y5 + 24)
            .DrawString("＝ " + PR(J7) + " kN/m", FONTAP, Brushes.Black, TABSET(5), Y5 + 48)
            .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE2, Y5 + 46, stringFormat01)
            .DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5 + 78)
            .DrawString("Ｐh", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 78, stringFormat02)
            .DrawString("：土圧強度　(kN/m  )", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 78)
            ' Each legend unit text keeps two blank spaces after "kN/m". The measured width of a
            ' matching string places the superscript digit in that gap. The offsets (+30, +10)
            ' were tuned to each string.
            LINE3 = .MeasureString("Ｐh ：土圧強度　　kN/m ", FONTAP).Width

            .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 30 + LINE3, Y5 + 76, stringFormat01)
            If D(1) = 1 Then
                .DrawString("Ｋs", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 96, stringFormat02)
            Else
                .DrawString("ＫA", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 96, stringFormat02)
            End If
            .DrawString("：土圧係数", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 96)
            .DrawString("γmi", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 116, stringFormat02)
            .DrawString("：各土層の単位体積湿潤重量(kN/m  )", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 116)
            LINE3 = .MeasureString("γmi ：各土層の単位体積湿潤重量(kN/m  ) ", FONTAP).Width
            .DrawString("3", FONTMP, Brushes.Black, TABSET(5) + 10 + LINE3, Y5 + 114, stringFormat01)
            .DrawString("hi", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 136, stringFormat02)
            .DrawString("：地表面からの深さ(m)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 136)
            .DrawString("ｑ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 156, stringFormat02)
            .DrawString("：上載荷重(kN/m  )", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 156)
            LINE3 = .MeasureString("ｑ ：上載荷重(kN/m  )", FONTAP).Width

            .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 30 + LINE3, Y5 + 154, stringFormat01)
            .DrawString("ｗ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 176, stringFormat02)
            .DrawString("：その他の上載荷重(kN/m  )", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 176)
            LINE3 = .MeasureString("ｗ ：その他の上載荷重(kN/m  )", FONTAP).Width

            .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 30 + LINE3, Y5 + 174, stringFormat01)
            ' This depth note appears only when D(2)=1. The same flag picks the capped-pressure
            ' branch of the diagram below.
            If D(2) = 1 Then .DrawString("但し、ｈ=15m以深では土圧の増加はないものとする。", FONTAP, Brushes.Black, TABSET(5) - 16, Y5 + 206)
            ' Fixed x positions: 120–720 is the span of the layer boundary lines, 180 is the
            ' layer-label column, 340 is the left edge of the section box, and 500 anchors the
            ' surface hatching.
            VIEWX(0) = 120
            VIEWX(1) = 720
            VIEWX(2) = 480
            VIEWX(3) = 300
            VIEWX(4) = 180
            VIEWX(5) = 500
            VIEWX(6) = 340
            If D(1) = 1 Then
                VIEWY(0) = 468
            Else
                VIEWY(0) = 468
            End If
            ' I1 is the layer count and sets how many boundary lines are drawn. I4 is the last row
            ' index the pressure loops may reach.
            I1 = CInt(D(9))
            I2 = CInt(D(9) + 1)
            I3 = CInt(SN(10))
            I4 = I3 - 1
            ' YSCALE fits a height of L11 into 380 units. For example, L11=19 gives 20 units per
            ' metre. XSCALE fits the bottom pressure of the last row into 160 units. For example,
            ' a bottom pressure of 80 gives 2 units per kN/m².
            YSCALE = 380 / L11
            XSCALE = 160 / (DOATU(I3 - 1, 2) * DT(I3 - 1, 3))
            VIEWY(1) = VIEWY(0)
            ' Each boundary lies one layer thickness below the previous one. Example:
            ' VIEWY(0)=468, DT(0,0)=2 and YSCALE=20 give VIEWY(1)=508.
            For I5 = 1 To I1
                VIEWY(I5) = VIEWY(I5 - 1) + DT(I5 - 1, 0) * YSCALE
            Next I5
            ' The box width is D(3) on the vertical scale. Widths above 5 are drawn at a quarter
            ' so the box does not reach the pressure area. Example: D(3)=8 with YSCALE 20 gives 40
            ' units.
            If D(3) > 5 Then
                VIEWX(7) = VIEWX(6) + D(3) * YSCALE / 4
            Else
                VIEWX(7) = VIEWX(6) + D(3) * YSCALE
            End If
            ' The box top sits (D(8)-D(7)) above the ground line. The bottom works out to the top
            ' plus D(4)*YSCALE, so the box is D(4) tall.
            VIEWY(12) = VIEWY(0) - (D(8) - D(7)) * YSCALE
            VIEWY(13) = VIEWY(0) + (D(4) - (D(8) - D(7))) * YSCALE
            For I5 = 0 To I1
                .DrawLine(Pens.Black, VIEWX(0), VIEWY(I5), VIEWX(1), VIEWY(I5))
            Next I5
            .DrawLine(Pens.Black, VIEWX(6), VIEWY(12), VIEWX(7), VIEWY(12))
            .DrawLine(Pens.Black, VIEWX(6), VIEWY(12), VIEWX(6), VIEWY(13))
            .DrawLine(Pens.Black, VIEWX(7), VIEWY(12), VIEWX(7), VIEWY(13))
            .DrawLine(Pens.Black, VIEWX(6), VIEWY(13), VIEWX(7), VIEWY(13))
            ' The capped drawing is used only when D(4) exceeds 15 and D(2)=1. In every other case
            ' each row is one straight segment.
            If D(4) > 15 Then
                If D(2) = 1 Then
                    For I5 = 0 To I4
                        ' Rows after the first end the loop at the first zero DOATU(I5,0).
                        ' Trailing empty rows are therefore never drawn.
                        If I5 > 0 And DOATU(I5, 0) = 0 Then Exit For
                        ' Row HS(10)-1 is split at 15 m depth (LINEY(1)=VIEWY(0)+15*YSCALE). It
                        ' slopes from the top value to the 15 m value, then runs to the bottom
                        ' value. A horizontal line and the "-15" label mark the break.
                        If I5 = HS(10) - 1 Then
                            LINEX(0) = VIEWX(7) + DOATU(I5, 0) * DT(I5, 3) * XSCALE
                            LINEX(1) = VIEWX(7) + DOATU(I5, 1) * DT(I5, 3) * XSCALE
                            LINEX(2) = VIEWX(7) + DOATU(I5, 2) * DT(I5, 3) * XSCALE
                            LINEY(1) = VIEWY(0) + YSCALE * 15
                            DAT1 = Format(DOATU(I5, 0) * DT(I5, 3), "###,##0.000 kN/m2")
                            DAT2 = Format(DOATU(I5, 1) * DT(I5, 3), "###,##0.000 kN/m2")
                            DAT3 = Format(DOATU(I5, 2) * DT(I5, 3), "###,##0.000 kN/m2")
                            ' The last row ends at the box bottom VIEWY(13) rather than at its own
                            ' layer boundary, and gets a horizontal closing line from the box.
                            If I5 = I4 Then
                                LINEY(2) = VIEWY(13)
                                .DrawLine(Pens.Black, VIEWX(7), LINEY(2), LINEX(2), LINEY(2))
                                .DrawString("P" + CStr(I5 + 1) + "-2 =" + DAT3, FONTAP, Brushes.Black, LINEX(0) - 1, LINEY(2) - 16)
                            Else
                                LINEY(2) = VIEWY(I5 + 1)
                                .DrawString("P" + CStr(I5 + 1) + "-2 =" + DAT3, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5 + 1) - 16)
                            End If
                            .DrawLine(Pens.Black, LINEX(0), VIEWY(I5), LINEX(1), LINEY(1))
                            .DrawLine(Pens.Black, VIEWX(7), LINEY(1), LINEX(1), LINEY(1))
                            .DrawLine(Pens.Black, LINEX(1), LINEY(1), LINEX(2), LINEY(2))
                            ' The first row's top label sits above its line. Later rows put theirs
                            ' 2 units below the boundary, clear of the previous row's bottom label
                            ' drawn 16 units above it.
                            If I5 = 0 Then
                                .DrawString("P" + CStr(I5 + 1) + "-1 =" + DAT1, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5) - 16)
                            Else
                                .DrawString("P" + CStr(I5 + 1) + "-1 =" + DAT1, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5) + 2)
                            End If
                            .DrawString("P" + CStr(I5 + 1) + "-15 =" + DAT2, FONTAP, Brushes.Black, VIEWX(7) + 5, LINEY(1) - 16)
                        Else
                            If I5 = I4 Then
                                LINEY(2) = VIEWY(13)
                                .DrawLine(Pens.Black, VIEWX(7), LINEY(2), LINEX(2), LINEY(2))
                                .DrawString("P" + CStr(I5 + 1) + "-2 =" + DAT3, FONTAP, Brushes.Black, LINEX(0) - 1, LINEY(2) - 16)
                                .DrawLine(Pens.Black, LINEX(1), VIEWY(I5), LINEX(2), LINEY(2))
                            Else
                                ' Rows before the split row and rows between it and the last are
                                ' drawn as one segment, from the top value at VIEWY(I5) to the
                                ' bottom value at VIEWY(I5+1).
                                LINEX(0) = VIEWX(7) + DOATU(I5, 0) * DT(I5, 3) * XSCALE
                                LINEX(2) = VIEWX(7) + DOATU(I5, 2) * DT(I5, 3) * XSCALE
                                .DrawLine(Pens.Black, LINEX(0), VIEWY(I5), LINEX(2), VIEWY(I5 + 1))
                                DAT1 = Format(DOATU(I5, 0) * DT(I5, 3), "###,##0.000 kN/m2")
                                DAT3 = Format(DOATU(I5, 2) * DT(I5, 3), "###,##0.000 kN/m2")
                                If I5 = 0 Then
                                    .DrawString("P" + CStr(I5 + 1) + "-1 =" + DAT1, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5) - 16)
                                Else
                                    .DrawString("P" + CStr(I5 + 1) + "-1 =" + DAT1, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5) + 2)
                                End If
                                .DrawString("P" + CStr(I5 + 1) + "-2 =" + DAT3, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5 + 1) - 16)
                            End If
                        End If
                    Next I5
                Else
                    ' Without the cap, every row is one straight segment. Only the last row is
                    ' stretched to the box bottom VIEWY(13).
                    For I5 = 0 To I4
                        If I5 > 0 And DOATU(I5, 0) = 0 Then Exit For
                        LINEX(0) = VIEWX(7) + DOATU(I5, 0) * DT(I5, 3) * XSCALE
                        LINEX(2) = VIEWX(7) + DOATU(I5, 2) * DT(I5, 3) * XSCALE
                        DAT1 = Format(DOATU(I5, 0) * DT(I5, 3), "###,##0.000 kN/m2")
                        DAT2 = Format(DOATU(I5, 2) * DT(I5, 3), "###,##0.000 kN/m2")
                        If I5 = I4 Then
                            .DrawLine(Pens.Black, LINEX(0), VIEWY(I5), LINEX(2), VIEWY(13))
                        Else
                            .DrawLine(Pens.Black, LINEX(0), VIEWY(I5), LINEX(2), VIEWY(I5 + 1))
                        End If
                        If I5 = 0 Then
                            .DrawString("P" + CStr(I5 + 1) + "-1 =" + DAT1, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5) - 16)
                        Else
                            .DrawString("P" + CStr(I5 + 1) + "-1 =" + DAT1, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5) + 2)
                        End If
                        If I5 = I4 Then
                            LINEY(2) = VIEWY(13)
                            .DrawLine(Pens.Black, VIEWX(7), LINEY(2), LINEX(2), LINEY(2))
                            .DrawString("P" + CStr(I5 + 1) + "-2 =" + DAT2, FONTAP, Brushes.Black, LINEX(0) - 1, LINEY(2) - 16)
                        Else
                            LINEY(2) = VIEWY(I5 + 1)
                            .DrawString("P" + CStr(I5 + 1) + "-2 =" + DAT2, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5 + 1) - 16)
                        End If
                    Next I5
                End If
            Else
                ' Same drawing as the uncapped branch above, used whenever D(4) is 15 or less.
                For I5 = 0 To I4
                    If I5 > 0 And DOATU(I5, 0) = 0 Then Exit For
                    LINEX(0) = VIEWX(7) + DOATU(I5, 0) * DT(I5, 3) * XSCALE
                    LINEX(2) = VIEWX(7) + DOATU(I5, 2) * DT(I5, 3) * XSCALE
                    DAT1 = Format(DOATU(I5, 0) * DT(I5, 3), "###,##0.000 kN/m2")
                    DAT2 = Format(DOATU(I5, 2) * DT(I5, 3), "###,##0.000 kN/m2")
                    If I5 = I4 Then
                        .DrawLine(Pens.Black, LINEX(0), VIEWY(I5), LINEX(2), VIEWY(13))
                    Else
                        .DrawLine(Pens.Black, LINEX(0), VIEWY(I5), LINEX(2), VIEWY(I5 + 1))
                    End If
                    If I5 = 0 Then
                        .DrawString("P" + CStr(I5 + 1) + "-1 =" + DAT1, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5) - 16)
                    Else
                        .DrawString("P" + CStr(I5 + 1) + "-1 =" + DAT1, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5) + 2)
                    End If
                    If I5 = I4 Then
                        LINEY(2) = VIEWY(13)
                        .DrawLine(Pens.Black, VIEWX(7), LINEY(2), LINEX(2), LINEY(2))
                        .DrawString("P" + CStr(I5 + 1) + "-2 =" + DAT2, FONTAP, Brushes.Black, LINEX(0) - 1, LINEY(2) - 16)
                    Else
                        LINEY(2) = VIEWY(I5 + 1)
                        .DrawString("P" + CStr(I5 + 1) + "-2 =" + DAT2, FONTAP, Brushes.Black, LINEX(0) - 1, VIEWY(I5 + 1) - 16)
                    End If
                Next I5
            End If
            ' The design pressure marker is a horizontal line at the section depth H(SECNO-1,0).
            ' It runs from the layer-label column to SL(I,0) on the pressure scale and is labelled
            ' with the same PR(J7) value as the formula.
            LINEX(1) = VIEWX(7) + SL(I, 0) * XSCALE
            LINEY(1) = VIEWY(0) + H(SECNO - 1, 0) * YSCALE
            .DrawLine(Pens.Black, VIEWX(4), LINEY(1), LINEX(1), LINEY(1))
            .DrawString("Ph = " + PR(J7) + " kN/m2", FONTAP, Brushes.Black, VIEWX(6) - 20, LINEY(1) - 16, stringFormat02)
            ' Draws 31 sloped strokes, each 4 units wide, between x=510 and x=634 just under the
            ' ground line, forming the surface hatching.
            For I5 = 0 To 30
                .DrawLine(Pens.Black, VIEWX(5) + 10 + I5 * 4, VIEWY(0) + 8, VIEWX(5) + 10 + (I5 + 1) * 4, VIEWY(0))
            Next I5
            ' Draws 141 strokes from x=130 to x=694 along the deepest boundary VIEWY(I1), marking
            ' the base of the layers.
            For I5 = 0 To 140
                .DrawLine(Pens.Black, VIEWX(0) + 10 + I5 * 4, VIEWY(I1) + 8, VIEWX(0) + 10 + (I5 + 1) * 4, VIEWY(I1))
            Next I5
            X1 = 2
            Y1 = 4
            ' Each layer name is centred between its two boundaries. The -8 raises the text by
            ' about half a line height.
            For I5 = 0 To I1 - 1
                .DrawString("第" + CStr(I5 + 1) + "層", FONTAP, Brushes.Black, VIEWX(4), (VIEWY(I5) + VIEWY(I5 + 1)) / 2 - 8, stringFormat02)
            Next I5
            ' I+3 equals SECNO+2, so the figure number matches the § number in the heading.
            DAT1 = Format(I + 3, "#")
            .DrawString("図－" + DAT1 + ".1　土圧図", FONTAP, Brushes.Black, 420, 876, stringFormat01)
        End With
    End Sub

End Class
