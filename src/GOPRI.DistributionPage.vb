
' Prints one page of a structural calculation report: the stress-calculation section explaining
' how axial force and bending moment are shared between the earth-retaining structure and the
' reinforcement ring. The PrintPage handler increments the shared page counter and lets the form's
' page helpers draw the frame, date, page number and footer. It then draws headings,
' stacked-fraction formulas and a symbol legend onto the page Graphics. Every number comes from
' the form-level PR array, read at offsets that depend on the current section SECNO, and D(0)
' chooses between a plain area or inertia ratio and one scaled by Es/Ec. The explanation appears
' only when the section flag H(I, 2) equals 1.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument7_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument7.PrintPage

        Dim Size As SizeF

        '*******  ページ  *******
        PNO = PNO + 1
        PrintArea(e.Graphics)                'Print枠
        PageDate(e.Graphics)                 '作成日時
        PageNumber(e.Graphics)               'ページ表示
        PageFooter(e.Graphics)               'ページフッダ

        With e.Graphics

            ' Column positions: TABSET(0) to TABSET(4) step 16 units from 100 to 164, and
            ' TABSET(5) at 188 is the formula column. The heading uses TABSET(2), body text
            ' TABSET(3), sub-items TABSET(4) and formulas TABSET(5).
            TABSET(0) = 100
            TABSET(1) = 116
            TABSET(2) = 132
            TABSET(3) = 148
            TABSET(4) = 164
            TABSET(5) = 188

            I = SECNO - 1
            J7 = 244 + I * 20 : J8 = 453 + I * 20
            J9 = 25
            J12 = 766 + I * 20 : J11 = 970 + I * 10
            J13 = 972 + I * 10
            J15 = 772 + I * 20

            ' With D(0)=1 the AL/IL pair starts at 760 + I*20; otherwise it starts three slots
            ' later. For example, SECNO=1 with D(0)=2 reads AL from PR(763) and IL from PR(764).
            If D(0) = 1 Then
                J10 = 760 + I * 20
                J14 = 455 + I * 20
            Else
                J10 = 763 + I * 20
                J14 = 461 + I * 20
            End If

            ' Str$ puts a leading space before a non-negative number, so the value at the
            ' bottom-left corner (y=1100) is indented by one space.
            .DrawString(Str$(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("5. 応力度の算定", FONTAP, Brushes.Black, TABSET(2), 100)

            ' Y5 is the running vertical cursor, and each block adds fixed amounts. Tracing it
            ' gives 100, then 184 at "(1)", 248 at the first sub-heading, 400 at the ring, 584 at
            ' the moment sub-heading, 736, and 888 at the legend. The legend's last row sits at
            ' 1008, above the number at 1100.
            Y5 = 100

            ' The whole explanation for this section is drawn only when its flag equals 1.
            If H(I, 2) = 1 Then

                .DrawString("土留め構造と補強リングの合成断面の荷重分配は、軸力は断面積比で配分し、", FONTAP, Brushes.Black, TABSET(3), Y5 + 32)
                .DrawString("曲げモーメントは断面二次モーメント比で配分する。", FONTAP, Brushes.Black, TABSET(3), Y5 + 52)
                Y5 = Y5 + 84

                .DrawString("(1)　配分比率の算定", FONTAP, Brushes.Black, TABSET(3), Y5)
                .DrawString("1)　軸力に対する配分比率", FONTAP, Brushes.Black, TABSET(4), Y5 + 32)

                Y5 = Y5 + 64
                .DrawString("  (土留め構造)", FONTAP, Brushes.Black, TABSET(4), Y5)

                ' The widths are measured in the same font used for drawing, so fraction bars
                ' match the text whatever the values. LINE1 is the symbol width and places the ＝
                ' sign. LINE2 adds the ＝ and is the left edge of the bar. LINE3 is the symbolic
                ' denominator's width and sets the bar length and midpoint.
                Size = .MeasureString("φL ", FONTAP)
                LINE1 = Size.Width
                Size = .MeasureString("φL ＝ ", FONTAP)
                LINE2 = Size.Width
                If D(0) = 1 Then
                    Size = .MeasureString(" ＡL＋ＡH/Ｌ ", FONTAP)
                    LINE3 = Size.Width
                    ' The numeric denominator lists AL, AH and L from PR(J10), PR(J12) and PR(J7).
                    ' The scaled form appends Es / Ec from the fixed slots PR(23) and PR(27),
                    ' which do not move with the section.
                    DAT1 = PR(J10) & " ＋ " & PR(J12) & " / " & PR(J7)
                Else
                    Size = .MeasureString(" ＡL＋(ＡH/Ｌ× Es/" & "Ec)" & " ", FONTAP)
                    LINE3 = Size.Width
                    DAT1 = PR(J10) & " ＋ ( " & PR(J12) & " / " & PR(J7) & " × " & PR(23) & " / " & PR(27) & " )"
                End If
                ' PR(J15) holds the printed φL result; J15+1 to J15+3 hold φH, ΨL and ΨH in that
                ' order.
                DAT2 = "＝ " & PR(J15)
                Size = .MeasureString(DAT1, FONTAP)
                LINE4 = Size.Width
                Size = .MeasureString(DAT2, FONTAP)
                LINE5 = Size.Width

                ' Each fraction uses two rows. In the symbolic row, the numerator sits at Y5
                ' around the bar midpoint, the bar at Y5+18, and the symbol and ＝ at Y5+10 between
                ' them. The numeric row is the same shape 44 lower, with its bar sized by LINE4,
                ' and the result sits at Y5+88 under the ＝ column. Each bar starts one unit left
                ' of LINE2.
                Y5 = Y5 + 32
                .DrawString(" ＡL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3, Y5 + 18)
                .DrawString("φL ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
                If D(0) = 1 Then
                    .DrawString(" ＡL＋ＡH/Ｌ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                Else
                    .DrawString(" ＡL＋(ＡH/Ｌ× Es/" & "Ec)" & " ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                End If
                ' For φL, the numeric numerator is the AL value alone.
                .DrawString(PR(J10), FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 44, stringFormat01)
                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE4, Y5 + 62)
                .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 64, stringFormat01)
                .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)

                Y5 = Y5 + 120
                .DrawString("  (補強リング)", FONTAP, Brushes.Black, TABSET(4), Y5)

                ' The ring ratio reuses the same denominator. Its numerator DAT3 is only the AH/L
                ' term, scaled by Es/Ec when D(0) is not 1, so the two printed fractions share a
                ' denominator whose two terms are their numerators.
                Size = .MeasureString("φH ", FONTAP)
                LINE1 = Size.Width
                Size = .MeasureString("φH ＝ ", FONTAP)
                LINE2 = Size.Width
                If D(0) = 1 Then
                    Size = .MeasureString(" ＡL＋ＡH/Ｌ ", FONTAP)
                    LINE3 = Size.Width
                    DAT1 = PR(J10) & " ＋ " & PR(J12) & " / " & PR(J7)
                    DAT3 = PR(J12) & " / " & PR(J7)
                Else
                    Size = .MeasureString(" ＡL＋(ＡH/Ｌ× Es/" & "Ec)" & " ", FONTAP)
                    LINE3 = Size.Width
                    DAT1 = PR(J10) & " ＋ ( " & PR(J12) & " / " & PR(J7) & " × " & PR(23) & " / " & PR(27) & " )"
                    DAT3 = PR(J12) & " / " & PR(J7) & " × " & PR(23) & " / " & PR(27)
                End If
                DAT2 = "＝ " & PR(J15 + 1)
                Size = .MeasureString(DAT1, FONTAP)
                LINE4 = Size.Width
                Size = .MeasureString(DAT2, FONTAP)
                LINE5 = Size.Width

                Y5 = Y5 + 32
                If D(0) = 1 Then
                    .DrawString(" ＡH/Ｌ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
                Else
                    .DrawString(" ＡH/Ｌ× Es/" & "Ec" & " ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
                End If
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3, Y5 + 18)
                .DrawString("φH ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
                If D(0) = 1 Then
                    .DrawString(" ＡL＋ＡH/Ｌ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                Else
                    .DrawString(" ＡL＋(ＡH/Ｌ× Es/" & "Ec)" & " ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                End If
                .DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 44, stringFormat01)
                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE4, Y5 + 62)
                .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 64, stringFormat01)
                .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)

                ' This adds 88 rather than 120 because the next heading is drawn at Y5+32 rather
                ' than at Y5.
                Y5 = Y5 + 88
                .DrawString("2)　曲げモーメントに対する配分比率", FONTAP, Brushes.Black, TABSET(4), Y5 + 32)
                Y5 = Y5 + 64
                .DrawString("  (土留め構造)", FONTAP, Brushes.Black, TABSET(4), Y5)

                ' The moment block mirrors the axial one using the second slot of each pair: IL
                ' from PR(J10+1) and IH from PR(J12+1), with the same L and Es/Ec slots.
                Size = .MeasureString("ΨL ", FONTAP)
                LINE1 = Size.Width
                Size = .MeasureString("ΨL ＝ ", FONTAP)
                LINE2 = Size.Width
                If D(0) = 1 Then
                    Size = .MeasureString(" ＩL＋ＩH/Ｌ ", FONTAP)
                    LINE3 = Size.Width
                    DAT1 = PR(J10 + 1) & " ＋ " & PR(J12 + 1) & " / " & PR(J7)
                Else
                    Size = .MeasureString(" ＩL＋(ＩH/Ｌ× Es/" & "Ec)" & " ", FONTAP)
                    LINE3 = Size.Width
                    DAT1 = PR(J10 + 1) & " ＋ ( " & PR(J12 + 1) & " / " & PR(J7) & " × " & PR(23) & " / " & PR(27) & " )"
                End If
                DAT2 = "＝ " & PR(J15 + 2)
                Size = .MeasureString(DAT1, FONTAP)
                LINE4 = Size.Width
                Size = .MeasureString(DAT2, FONTAP)
                LINE5 = Size.Width

                Y5 = Y5 + 32
                .DrawString(" ＩL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3, Y5 + 18)
                .DrawString("ΨL ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
                If D(0) = 1 Then
                    .DrawString(" ＩL＋ＩH/Ｌ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                Else
                    .DrawString(" ＩL＋(ＩH/Ｌ× Es/" & "Ec)" & " ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                End If
                .DrawString(PR(J10 + 1), FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 44, stringFormat01)
                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE4, Y5 + 62)
                .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 64, stringFormat01)
                .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)

                Y5 = Y5 + 120
                .DrawString("  (補強リング)", FONTAP, Brushes.Black, TABSET(4), Y5)

                Size = .MeasureString("ΨH ", FONTAP)
                LINE1 = Size.Width
                Size = .MeasureString("ΨH ＝ ", FONTAP)
                LINE2 = Size.Width
                If D(0) = 1 Then
                    Size = .MeasureString(" ＩL＋ＩH/Ｌ ", FONTAP)
                    LINE3 = Size.Width
                    DAT1 = PR(J10 + 1) & " ＋ " & PR(J12 + 1) & " / " & PR(J7)
                    DAT3 = PR(J12 + 1) & " / " & PR(J7)
                Else
                    Size = .MeasureString(" ＩL＋(ＩH/Ｌ× Es/" & "Ec)" & " ", FONTAP)
                    LINE3 = Size.Width
                    DAT1 = PR(J10 + 1) & " ＋ ( " & PR(J12 + 1) & " / " & PR(J7) & " × " & PR(23) & " / " & PR(27) & " )"
                    DAT3 = PR(J12 + 1) & " / " & PR(J7) & " × " & PR(23) & " / " & PR(27)
                End If
                DAT2 = "＝ " & PR(J15 + 3)
                Size = .MeasureString(DAT1, FONTAP)
                LINE4 = Size.Width
                Size = .MeasureString(DAT2, FONTAP)
                LINE5 = Size.Width

                Y5 = Y5 + 32
                If D(0) = 1 Then
                    .DrawString(" ＩH/Ｌ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
                Else
                    .DrawString(" ＩH/Ｌ× Es/" & "Ec" & " ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
                End If
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3, Y5 + 18)
                .DrawString("ΨH ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
                If D(0) = 1 Then
                    .DrawString(" ＩL＋ＩH/Ｌ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                Else
                    .DrawString(" ＩL＋(ＩH/Ｌ× Es/" & "Ec)" & " ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                End If
                .DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 44, stringFormat01)
                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE4, Y5 + 62)
                .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 64, stringFormat01)
                .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)

                Y5 = Y5 + 120

                ' In the legend, symbols are anchored at TABSET(5)+55 with stringFormat02 and
                ' descriptions start at +58. The unit text leaves two blank spaces in "mm  ". The
                ' exponent is drawn in FONTMP at TABSET(5)+48+LINE8, which is 10 units left of the
                ' measured text end, placing it in those blanks and 2 units higher.
                .DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5)
                .DrawString("ＡL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
                .DrawString("：土留め構造断面積 (mm  )", FONTAP, Brushes.Black, TABSET(5) + 58, Y5)
                ' This measured string has a trailing space that the drawn text lacks, so this
                ' exponent lands one space-width further right than the ones measured without it.
                Size = .MeasureString("：土留め構造断面積 (mm  ) ", FONTAP)
                LINE8 = Size.Width
                .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 - 2, stringFormat02)

                .DrawString("ＡH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
                .DrawString("：補強リング断面積（mm  ）", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 20)
                Size = .MeasureString("：補強リング断面積（mm  ）", FONTAP)
                LINE8 = Size.Width
                .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 18, stringFormat02)

                .DrawString("Ｌ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
                .DrawString("：補強リング間隔（ｍ）", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 40)
                .DrawString("ＩL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
                .DrawString("：土留め構造断面二次モーメント (mm  )", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 60)
                Size = .MeasureString("：土留め構造断面二次モーメント (mm  )", FONTAP)
                LINE8 = Size.Width
                .DrawString("4", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 58, stringFormat02)

                .DrawString("ＩH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 80, stringFormat02)
                .DrawString("：補強リング断面二次モーメント (mm  )", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 80)
                Size = .MeasureString("：補強リング断面二次モーメント (mm  )", FONTAP)
                LINE8 = Size.Width
                .DrawString("4", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 78, stringFormat02)

                ' The Ec and Es rows are printed only when D(0) is 2 or more, while the formulas
                ' above use Es/Ec whenever D(0) is not 1.
                If D(0) >= 2 Then
                    .DrawString("Ｅc", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 100, stringFormat02)
                    .DrawString("：土留め構造の弾性係数（N/mm  ）", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 100)
                    Size = .MeasureString("：土留め構造の弾性係数（N/mm  ） ", FONTAP)
                    LINE8 = Size.Width
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 98, stringFormat02)

                    .DrawString("Ｅs", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 120, stringFormat02)
                    .DrawString("：補強リングの弾性係数（N/mm  ）", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 120)
                    Size = .MeasureString("：補強リングの弾性係数（N/mm  ） ", FONTAP)
                    LINE8 = Size.Width
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 118, stringFormat02)
                End If

            Else
                ' With the flag off, the cursor only advances and nothing more is drawn on the
                ' page.
                Y5 = Y5 + 32
            End If


        End With

    End Sub

End Class
