' Prints the report page for the current section (SECNO) that works out the acting forces. It
' shows the axial compression N = q·r and the bending moment M = q·r·δo/(1−q/Pcr), with Pcr =
' 3·E·I/r³ and δo = 0.01·r, followed by legends defining each symbol. Input values come from D and
' SL, and results come from PR at indices offset by the section number. Layout uses form-level
' fields: TABSET columns, LINE1–LINE8 text widths measured just before they are needed, DAT1–DAT6
' formatted strings, and Y5 as a vertical cursor that only moves down. PNO must be incremented
' before the page helpers run.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument6_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument6.PrintPage

        ' Incremented before the helper calls so PageNumber prints this page's number.
        PNO = PNO + 1
        ' The page frame, date, page number and footer are drawn first on the same Graphics, so
        ' the body below is drawn over them.
        Call PrintArea(e.Graphics)
        Call PageDate(e.Graphics)
        Call PageNumber(e.Graphics)
        Call PageFooter(e.Graphics)

        With e.Graphics

            .DrawString(Str(BPNON), FONTAP, System.Drawing.Brushes.Black, 20, 1100)

            ' These are indent columns 16 px apart, with a wider step to column 5. All formulas
            ' anchor at TABSET(5) = 188, and the "ここに、" legend lead-ins sit 16 px left of it.
            TABSET(0) = 100
            TABSET(1) = 116
            TABSET(2) = 132
            TABSET(3) = 148
            TABSET(4) = 164
            TABSET(5) = 188

            .DrawString(Str(BPNON), FONTAP, System.Drawing.Brushes.Black, 20, 1100)

            .DrawString("4. 作用応力の算定", FONTAP, System.Drawing.Brushes.Black, TABSET(2), 100)
            .DrawString("(1)　圧縮応力（軸力）の算定", FONTAP, System.Drawing.Brushes.Black, TABSET(3), 132)

            Y5 = 164

            ' SECNO counts from 1, but SL rows are zero-based. Each section owns a block of 20 PR
            ' entries, so for SECNO = 3, I = 2, J11 = 493, J12 = 494 and J13 = 810.
            I = SECNO - 1
            J7 = 450 + I * 20
            J8 = H(I, 1)
            J9 = H(I, 3)
            J10 = 452 + I * 20
            J11 = 453 + I * 20
            J12 = 454 + I * 20
            J13 = 770 + I * 20

            ' The PR index used for the E factor in the Pcr numerator depends on D(0): PR(23) when
            ' it is 1, otherwise PR(27).
            If D(0) = 1 Then
                J14 = 23
            Else
                J14 = 27
            End If

            Dim stringSize As New System.Drawing.SizeF
            Dim ss As Single

            ' These widths let the continuation lines start their "＝" right after "Ｎ", so they
            ' line up under the first line's equals sign.
            stringSize = .MeasureString("Ｎ ", FONTAP)
            ss = stringSize.Width
            LINE1 = CInt(ss)

            stringSize = .MeasureString("Ｎ ＝ ", FONTAP)
            ss = stringSize.Width
            LINE2 = CInt(ss)

            stringSize = .MeasureString(" ｑ・ｒ ", FONTAP)
            ss = stringSize.Width
            LINE3 = CInt(ss)

            ' D(3) × 500 fills the r slot, so D(3) = 2 prints "1,000". DAT6 holds q and is reused
            ' unchanged in the moment formula, so it must not be reassigned before then.
            DAT2 = Format(D(3) * 500, "  ###,##0  ")
            DAT6 = Format(SL(I, 0) / 1000, "  ###,##0.000000  ")

            DAT1 = "＝ " & DAT6 & " × " & DAT2 & "  "
            ' N is printed from PR(J11) as stored; it is not recomputed from the factors shown on
            ' the line above.
            DAT3 = "＝ " & PR(J11) & " N/mm"

            .DrawString("Ｎ ＝  ｑ・ｒ ", FONTAP, System.Drawing.Brushes.Black, TABSET(5), Y5)
            .DrawString(DAT1, FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE1, Y5 + 24)
            .DrawString(DAT3, FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE1, Y5 + 48)

            ' Y5 runs 164 → 244 here → 332 → 364 → 484 → 604. Each step leaves room for the block
            ' just drawn.
            Y5 = Y5 + 80

            .DrawString("ここに、", FONTAP, System.Drawing.Brushes.Black, TABSET(5) - 16, Y5)
            .DrawString("Ｎ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
            .DrawString("：圧縮応力　(N/mm)", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 58, Y5)
            .DrawString("ｑ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
            .DrawString("：等分布土圧(=Ph)（N/mm  ）", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 58, Y5 + 20)
            stringSize = .MeasureString("：等分布土圧(=Ph)（N/mm ）", FONTAP)
            ss = stringSize.Width
            LINE8 = CInt(ss)
            ' The "2" is drawn in FONTMP, 2 px higher and past the measured label width, so it
            ' reads as the exponent in N/mm².
            .DrawString("2", FONTMP, System.Drawing.Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 18, stringFormat02)
            .DrawString("ｒ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
            .DrawString("：土留め構造の半径（mm）", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 58, Y5 + 40)

            Y5 = Y5 + 88

            .DrawString("(2)　曲げモーメントの算定", FONTAP, System.Drawing.Brushes.Black, TABSET(3), Y5)

            stringSize = .MeasureString("Ｐcr ", FONTAP)
            ss = stringSize.Width
            LINE1 = CInt(ss)

            stringSize = .MeasureString("Ｐcr ＝ ", FONTAP)
            ss = stringSize.Width
            LINE2 = CInt(ss)

            stringSize = .MeasureString(" （１－ｑ／Ｐcr） ", FONTAP)
            ss = stringSize.Width
            LINE3 = CInt(ss)

            ' For D(3) = 2, DAT1 is "1,000" (r) and DAT2 is "10.000" (δo = D(3) × 5, which equals
            ' 0.01 × r). DAT3 therefore reads q × r × δo.
            DAT1 = Format(D(3) * 500, "  ###,##0  ")
            DAT2 = Format(D(3) * 5, "  ##0.000  ")
            DAT3 = DAT6 & " × " & DAT1 & " × " & DAT2
            DAT5 = Format(SL(I, 2), " #,##0.000000  ")
            DAT4 = " ( 1 － " & DAT6 & " ／ " & DAT5 & " )"

            stringSize = .MeasureString(DAT3, FONTAP)
            ss = stringSize.Width
            LINE4 = CInt(ss)

            stringSize = .MeasureString(DAT4, FONTAP)
            ss = stringSize.Width
            LINE5 = CInt(ss)

            ' The fraction bar and the centring point must fit the wider of numerator and
            ' denominator, so LINE4 takes the larger width.
            If LINE4 < LINE5 Then LINE4 = LINE5

            Y5 = Y5 + 32

            ' The numerator's x is the midpoint of the measured symbol fraction. The bar runs from
            ' LINE2 − 1 to 8 px past the text width, just under the numerator.
            .DrawString(" ｑ・ｒ・δo ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
            .DrawLine(System.Drawing.Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3 + 8, Y5 + 18)

            .DrawString("Ｍ ", FONTAP, System.Drawing.Brushes.Black, TABSET(5), Y5 + 10)
            .DrawString("＝ ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
            .DrawString(" （１－ｑ／Ｐcr） ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
            ' The numeric fraction repeats the symbolic one 44 px lower, using LINE4 so both of
            ' its rows share one bar.
            .DrawString(DAT3, FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 44, stringFormat01)
            .DrawString("＝ ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
            .DrawLine(System.Drawing.Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE4 + 8, Y5 + 62)
            .DrawString(DAT4, FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 64, stringFormat01)
            ' M is taken from PR(J12), the second entry after J11 in the section's block.
            .DrawString("＝ " & PR(J12) & " N・mm/mm", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE1, Y5 + 88)

            stringSize = .MeasureString("Ｐcr ", FONTAP)
            ss = stringSize.Width
            LINE1 = CInt(ss)

            stringSize = .MeasureString("Ｐcr ＝ ", FONTAP)
            ss = stringSize.Width
            LINE2 = CInt(ss)

            stringSize = .MeasureString(" ３・Ｅ・Ｉ ", FONTAP)
            ss = stringSize.Width
            LINE3 = CInt(ss)

            DAT1 = "　3 × " & PR(J14) & " × " & PR(J13) & "  "
            DAT2 = Format(D(3) * 500, "  ###,##0  ")
            DAT5 = Format(SL(I, 2), " #,##0.000000  ")
            DAT3 = "＝ " & DAT5 & " N/mm  "

            stringSize = .MeasureString(DAT1, FONTAP)
            ss = stringSize.Width
            LINE4 = CInt(ss)

            stringSize = .MeasureString(DAT2, FONTAP)
            ss = stringSize.Width
            LINE5 = CInt(ss)

            stringSize = .MeasureString(DAT3, FONTAP)
            ss = stringSize.Width
            LINE6 = CInt(ss)

            Y5 = Y5 + 120

            .DrawString(" ３・Ｅ・Ｉ ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
            .DrawLine(System.Drawing.Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3 + 8, Y5 + 18)

            .DrawString("Ｐcr ", FONTAP, System.Drawing.Brushes.Black, TABSET(5), Y5 + 10)
            .DrawString("＝ ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
            .DrawString(" r ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
            ' This "3" is the exponent on r in the symbolic denominator, offset 16 px right of the
            ' fraction's midpoint.
            .DrawString("3", FONTMP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2 + 16, Y5 + 18, stringFormat02)

            .DrawString(DAT1, FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 44, stringFormat01)
            .DrawString("＝ ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
            .DrawLine(System.Drawing.Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE4 + 8, Y5 + 62)
            .DrawString(DAT2, FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2, Y5 + 64, stringFormat01)
            ' This exponent follows the numeric r. It is placed half the denominator's width
            ' (LINE5 / 2) plus 10 px right of the centre line.
            .DrawString("3", FONTMP, System.Drawing.Brushes.Black, TABSET(5) + LINE2 + LINE4 / 2 + LINE5 / 2 + 10, Y5 + 62, stringFormat02)

            .DrawString(DAT3, FONTAP, System.Drawing.Brushes.Black, TABSET(5) + LINE1, Y5 + 88)
            ' LINE6 is the width of the "＝ Pcr N/mm" line, so the "2" lands after it as the unit's
            ' square.
            .DrawString("2", FONTMP, System.Drawing.Brushes.Black, TABSET(5) + LINE1 + LINE6 + 4, Y5 + 86, stringFormat02)

            Y5 = Y5 + 120

            .DrawString("ここに、", FONTAP, System.Drawing.Brushes.Black, TABSET(5) - 16, Y5)
            .DrawString("Ｍ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
            .DrawString("：曲げモーメント　(N・mm/mm)", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 58, Y5)
            .DrawString("ｑ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
            .DrawString("：等分布土圧(=Ph)（N/mm  ）", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 58, Y5 + 20)
            stringSize = .MeasureString("：等分布土圧(=Ph)（N/mm  ）", FONTAP)
            ss = stringSize.Width
            LINE8 = CInt(ss)
            .DrawString("2", FONTMP, System.Drawing.Brushes.Black, TABSET(5) + 44 + LINE8, Y5 + 18, stringFormat02)

            .DrawString("ｒ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
            .DrawString("：土留め構造の半径（mm）", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 58, Y5 + 40)
            .DrawString("δo", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
            .DrawString("：半径方向の最大変形量（mm）", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 58, Y5 + 60)

            ' The legend states the δo rule; the next line evaluates it with r from DAT2 and the
            ' result re-formatted into DAT5.
            .DrawString("δo ＝ 0.01・ｒ", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 66, Y5 + 80)

            stringSize = .MeasureString("δo ", FONTAP)
            ss = stringSize.Width
            LINE7 = CInt(ss)

            DAT5 = Format(D(3) * 5, "  ##0.000 mm ")

            ' With D(3) = 2 this prints "＝ 0.01 ×   1,000   ＝   10.000 mm".
            .DrawString("＝ 0.01 × " & DAT2 & " ＝ " & DAT5, FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 66 + LINE7, Y5 + 100)

            .DrawString("Ｐcr", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 55, Y5 + 120, stringFormat02)
            .DrawString("：限界座屈荷重　(N/mm  )", FONTAP, System.Drawing.Brushes.Black, TABSET(5) + 58, Y5 + 120)
            stringSize = .MeasureString("：限界座屈荷重　(N/mm  ) ", FONTAP)
            ss = stringSize.Width
            LINE8 = CInt(ss)
            ' The label string is measured with a trailing space, and the "2" goes 48 px past that
            ' width to mark N/mm².
            .DrawString("2", FONTMP, System.Drawing.Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 118, stringFormat02)

        End With
    End Sub
End Class
