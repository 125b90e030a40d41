' Renders one printed page of a calculation report that checks stresses in a liner-plate
' earth-retaining structure, and optionally in a reinforcing ring. Each check is drawn as stacked
' fraction formulas, then the substituted values, then an OK/NG verdict. The handler turns SECNO
' into a section index and uses it to read preformatted text from PR at derived offsets. It
' compares values in SL against limits in D to choose each verdict, and H(I, 2) chooses between
' the two-part layout and a single liner layout with its own title. Positions come from measured
' text widths kept in shared fields (LINE1–LINE11, DAT1–DAT6, Y5), which each block overwrites, so
' a block must measure before it draws.
Option Strict Off
Option Explicit On

Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Handles one page: runs the shared page helpers, then draws either the two-part or the
	''' single-part stress layout. HasMorePages is never set, so the print job ends after this page.
	''' </summary>
	Private Sub PrintDocument8_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument8.PrintPage
        Dim g As Graphics
        Dim dx As Single
        ' The page counter is incremented before the date, number and footer helpers run.
        PNO += 1
        Call PrintArea(e.Graphics)
        Call PageDate(e.Graphics)
        Call PageNumber(e.Graphics)
        Call PageFooter(e.Graphics)

        g = e.Graphics

        '座標設定
        TABSET(0) = 100
        ' Tab stops in page units; only TABSET(2) to TABSET(5) are used below, with TABSET(5) =
        ' 188 as the left edge of every formula.
        TABSET(1) = 116
        TABSET(2) = 132
        TABSET(3) = 148
        TABSET(4) = 164
        TABSET(5) = 188

        'タイトル印刷
        I = SECNO - 1
        ' Offsets into PR step 20 entries per section from fixed bases; for SECNO = 2, I = 1 gives
        ' J8 = 473. J9 = 25 is fixed, so every section reads its allowables from PR(25) and
        ' PR(26).
        J7 = 244 + (I * 20)
        J8 = 453 + (I * 20)
        J9 = 25
        J12 = 766 + (I * 20)
        J11 = 970 + (I * 10)
        J13 = 972 + (I * 10)
        ' D(0) = 1 makes the liner result strings start at PR(455 + 20I); otherwise they start at
        ' PR(461 + 20I), e.g. 481 for I = 1. The ring results at J15 and the factors at J16 do not
        ' depend on D(0).
        If D(0) = 1.0# Then
            J10 = 760 + (I * 20)
            J14 = 455 + (I * 20)
        Else
            J10 = 763 + (I * 20)
            J14 = 461 + (I * 20)
        End If

        ' J15 and J16 are also per section: for I = 1, J15 = 478 and J16 = 792.
        J15 = 458 + (I * 20)
        J16 = 772 + (I * 20)

        ' BPNON is printed near the bottom-left corner at y = 1100, below all formula blocks.
        g.DrawString(Str(BPNON), FONTAP, Brushes.Black, 20.0#, 1100.0#)

        ' Y5 is the running vertical cursor; every block advances it by fixed steps rather than by
        ' measured text heights.
        Y5 = 100

        ' H(I, 2) = 1 selects the two-part layout: liner plate with distribution factors φL/ΨL,
        ' then the reinforcing ring. Any other value gives the single liner formula without
        ' factors.
        If H(I, 2) = 1.0# Then
            g.DrawString("(2)　応力度", FONTAP, Brushes.Black, TABSET(3), Y5)
            g.DrawString("1)　土留め構造（ライナープレート）", FONTAP, Brushes.Black, TABSET(4), Y5 + 32)

            '計算フォーマット
            dx = g.MeasureString("σL ", FONTAP).Width : LINE1 = dx
            ' LINE1 is the x offset of the equals sign and LINE2 the x where the fraction columns
            ' begin. LINE3 is the width of one symbolic numerator, and LINE4 adds the plus gap,
            ' giving the start of the second fraction.
            dx = g.MeasureString("σL ＝ ", FONTAP).Width : LINE2 = dx
            dx = g.MeasureString(" φL・Ｎ ", FONTAP).Width : LINE3 = dx
            dx = g.MeasureString(" φL・Ｎ　＋　", FONTAP).Width : LINE4 = dx
            ' Numerators combine a factor from PR(J16..J16+3) with a load: even offsets feed the
            ' liner, odd offsets the ring, and PR(J8)/PR(J8+1) supply the two loads shared by
            ' both.
            DAT1 = PR(J16) & " × " & PR(J8)
            DAT2 = PR(J16 + 2) & " × " & PR(J8 + 1)
            DAT3 = "＝ " & PR(J14) & " ＋ " & PR(J14 + 1)
            ' The verdict compares the absolute value of SL(I,7) against D(22), and equality falls
            ' to the OK text. Only the label depends on this test; the printed numbers come from
            ' PR.
            If Math.Abs(SL(I, 7)) > D(22) Then
                DAT4 = "＝ " & PR(J14 + 2) & " N/mm    >  σLa ＝ " & PR(J9) & " N/mm    ------ NG "
            Else
                DAT4 = "＝ " & PR(J14 + 2) & " N/mm    <  σLa ＝ " & PR(J9) & " N/mm    ------ OK "
            End If
            ' Denominators are AIZ values divided by 1000 and shown with six significant digits,
            ' e.g. 1234567 becomes 1.23457e+03.
            DAT5 = Format(AIZ(I, 0) / 1000.0#, "0.00000e+00")
            DAT6 = Format(AIZ(I, 2) / 1000.0#, "0.00000e+00")
            dx = g.MeasureString(DAT1, FONTAP).Width : LINE5 = dx
            dx = g.MeasureString(DAT2, FONTAP).Width : LINE6 = dx
            dx = g.MeasureString(DAT5, FONTAP).Width : LINE10 = dx
            dx = g.MeasureString(DAT6, FONTAP).Width : LINE11 = dx

            ' Each numeric column takes the wider of numerator and denominator so the bar covers
            ' both: if DAT1 measures 80 and DAT5 95, LINE5 becomes 95.
            If LINE5 < LINE10 Then LINE5 = LINE10
            If LINE6 < LINE11 Then LINE6 = LINE11

            ' LINE7 is where the second numeric fraction starts: LINE5 plus the plus-sign width,
            ' e.g. 95 + 20 = 115.
            dx = LINE5 + g.MeasureString(" ＋ ", FONTAP).Width : LINE7 = dx
            ' LINE8 and LINE9 measure up to each "N/mm " in the verdict line, locating the blank
            ' spaces where a superscript 2 is drawn.
            dx = g.MeasureString("＝ " & PR(J14 + 2) & " N/mm ", FONTAP).Width : LINE8 = dx
            dx = g.MeasureString("＝ " & PR(J14 + 2) & " N/mm    >  σLa ＝ " & PR(J9) & " N/mm ", FONTAP).Width : LINE9 = dx

            '計算書２段目印刷
            Y5 = Y5 + 64
            ' Symbolic row: numerators at Y5, bars at Y5+18, σ and ＝ at Y5+10 so they sit between,
            ' denominators at Y5+20. Text x is the column midpoint, passed with stringFormat01.
            g.DrawString(" φL・Ｎ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 / 2.0#), Y5, stringFormat01)
            ' Each bar extends 1 unit left and 2 units right of the measured width.
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3 + 2, Y5 + 18)

            g.DrawString(" ΨL・Ｍ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + (LINE3 / 2.0#), Y5, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE4 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE4 + LINE3 + 2, Y5 + 18)

            g.DrawString("σL ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
            g.DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
            g.DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 + LINE4) / 2.0#, Y5 + 10, stringFormat01)

            g.DrawString(" ＡL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 / 2.0#), Y5 + 20, stringFormat01)
            g.DrawString(" ＺL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + (LINE3 / 2.0#), Y5 + 20, stringFormat01)

            ' The numeric row repeats the same structure 44 units lower, using LINE5, LINE6 and
            ' LINE7 in place of LINE3 and LINE4.
            g.DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE5 / 2.0#), Y5 + 44, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE5 + 2, Y5 + 62)

            g.DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + (LINE6 / 2.0#), Y5 + 44, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE7 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE7 + LINE6 + 2, Y5 + 62)

            g.DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
            ' This plus sign is centered between the end of the first numeric column and the start
            ' of the second.
            g.DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE5 + LINE7) / 2.0#, Y5 + 54, stringFormat01)

            g.DrawString(DAT5, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE5 / 2.0#, Y5 + 64, stringFormat01)
            g.DrawString(DAT6, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + LINE6 / 2.0#, Y5 + 64, stringFormat01)

            ' DAT3 shows the two terms; DAT4 shows their sum, the allowable and the verdict, 24
            ' units lower.
            g.DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)
            g.DrawString(DAT4, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 112)

            ' Superscripts use the smaller FONTMP, raised 2 units above the verdict line; the
            ' first gets 4 extra units of x.
            g.DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE8 + 4, Y5 + 110, stringFormat02)
            g.DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE9 + 0, Y5 + 110, stringFormat02)

            '記号説明文
            Y5 = Y5 + 144

            ' Legend: symbols are placed with stringFormat02 at x + 55, and descriptions start at
            ' x + 58, 20 units per row.
            g.DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5)
            g.DrawString("φL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
            g.DrawString("：土留め構造軸力分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5)
            g.DrawString("ΨL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
            g.DrawString("：土留め構造曲げモーメント分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 20)
            g.DrawString("Ｎ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
            g.DrawString("：軸力 (N/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 40)
            g.DrawString("Ｍ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
            g.DrawString("：曲げモーメント (N・mm/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 60)
            g.DrawString("ＡL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 80, stringFormat02)
            g.DrawString("：土留め構造断面積 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 80)
            ' The unit text leaves two spaces after "mm"; measuring the prefix through those
            ' spaces gives the superscript x, shifted 10 units back from the text start.
            dx = g.MeasureString("：土留め構造断面積 (mm  )", FONTAP).Width : LINE8 = dx
            g.DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 78, stringFormat02)
            g.DrawString("ＺL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 100, stringFormat02)
            g.DrawString("：土留め構造断面係数 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 100)
            dx = g.MeasureString("：土留め構造断面係数 (mm  )", FONTAP).Width : LINE8 = dx
            g.DrawString("3", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 98, stringFormat02)

            ' The ring block reuses the same LINE and DAT fields, so every width is measured again
            ' here before drawing.
            Y5 = Y5 + 148
            g.DrawString("2)　補強リング", FONTAP, Brushes.Black, TABSET(4), Y5)

            '計算フォーマット
            dx = g.MeasureString("σH ", FONTAP).Width : LINE1 = dx
            dx = g.MeasureString("σH ＝ ", FONTAP).Width : LINE2 = dx
            dx = g.MeasureString(" φH・Ｎ ", FONTAP).Width : LINE3 = dx
            dx = g.MeasureString(" φH・Ｎ　＋　", FONTAP).Width : LINE4 = dx
            DAT1 = PR(J16 + 1) & " × " & PR(J8)
            DAT2 = PR(J16 + 3) & " × " & PR(J8 + 1)
            DAT3 = "＝ " & PR(J15) & " ＋ " & PR(J15 + 1)
            ' The ring verdict uses SL(I,10) against D(23) and shows the allowable from PR(J9+1);
            ' the terms and sum come from PR(J15)..PR(J15+2).
            If Math.Abs(SL(I, 10)) > D(23) Then
                DAT4 = "＝ " & PR(J15 + 2) & " N/mm    >  σHa ＝ " & PR(J9 + 1) & " N/mm    ------ NG "
            Else
                DAT4 = "＝ " & PR(J15 + 2) & " N/mm    <  σHa ＝ " & PR(J9 + 1) & " N/mm    ------ OK "
            End If
            ' Ring denominators are divided by H(I, 4) as well as 1000, so H(I, 4) must be nonzero
            ' for a finite value.
            DAT5 = Format(AIZ(I, 6) / (H(I, 4) * 1000.0#), "0.00000e+00")
            DAT6 = Format(AIZ(I, 8) / (H(I, 4) * 1000.0#), "0.00000e+00")
            dx = g.MeasureString(DAT1, FONTAP).Width : LINE5 = dx
            dx = g.MeasureString(DAT2, FONTAP).Width : LINE6 = dx
            dx = g.MeasureString(DAT5, FONTAP).Width : LINE10 = dx
            dx = g.MeasureString(DAT6, FONTAP).Width : LINE11 = dx

            If LINE5 < LINE10 Then LINE5 = LINE10
            If LINE6 < LINE11 Then LINE6 = LINE11

            dx = LINE5 + g.MeasureString(" ＋ ", FONTAP).Width : LINE7 = dx
            dx = g.MeasureString("＝ " & PR(J15 + 2) & " N/mm ", FONTAP).Width : LINE8 = dx
            dx = g.MeasureString("＝ " & PR(J15 + 2) & " N/mm    <  σHa ＝ " & PR(J9 + 1) & " N/mm ", FONTAP).Width : LINE9 = dx

            ' The ring formula starts 32 below its heading; all offsets after this match the liner
            ' block.
            Y5 = Y5 + 32
            g.DrawString(" φH・Ｎ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 / 2.0#), Y5, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3 + 2, Y5 + 18)

            g.DrawString(" ΨH・Ｍ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + (LINE3 / 2.0#), Y5, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE4 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE4 + LINE3 + 2, Y5 + 18)

            g.DrawString("σH ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
            g.DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
            g.DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 + LINE4) / 2.0#, Y5 + 10, stringFormat01)

            g.DrawString(" ＡH ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 / 2.0#), Y5 + 20, stringFormat01)
            g.DrawString(" ＺH ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + (LINE3 / 2.0#), Y5 + 20, stringFormat01)

            g.DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE5 / 2.0#), Y5 + 44, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE5 + 2, Y5 + 62)

            g.DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + (LINE6 / 2.0#), Y5 + 44, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE7 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE7 + LINE6 + 2, Y5 + 62)

            g.DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
            g.DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE5 + LINE7) / 2.0#, Y5 + 54, stringFormat01)

            g.DrawString(DAT5, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE5 / 2.0#, Y5 + 64, stringFormat01)
            g.DrawString(DAT6, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + LINE6 / 2.0#, Y5 + 64, stringFormat01)

            g.DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)
            g.DrawString(DAT4, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 112)

            g.DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE8 + 4, Y5 + 110, stringFormat02)
            g.DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE9 + 0, Y5 + 110, stringFormat02)

            '記号説明文
            Y5 = Y5 + 144

            g.DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5)
            g.DrawString("φH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
            g.DrawString("：補強リング軸力分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5)
            g.DrawString("ΨH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
            g.DrawString("：補強リング曲げモーメント分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 20)
            g.DrawString("Ｎ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
            g.DrawString("：軸力 (N/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 40)
            g.DrawString("Ｍ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
            g.DrawString("：曲げモーメント (N・mm/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 60)
            g.DrawString("ＡH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 80, stringFormat02)
            g.DrawString("：補強リング断面積 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 80)
            dx = g.MeasureString("：補強リング断面積 (mm  )", FONTAP).Width : LINE8 = dx
            g.DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 78, stringFormat02)
            g.DrawString("ＺH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 100, stringFormat02)
            g.DrawString("：補強リング断面係数 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 100)
            dx = g.MeasureString("：補強リング断面係数 (mm  )", FONTAP).Width : LINE8 = dx
            g.DrawString("3", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 98, stringFormat02)
        Else

            'タイトル
            g.DrawString("5. 応力度の算定", FONTAP, Brushes.Black, TABSET(2), 100)

            ' Single layout: the section title sits at y = 100, so the heading moves to 132, the
            ' subheading to 164 and the formula to 196.
            Y5 = Y5 + 32

            g.DrawString("(1)　応力度", FONTAP, Brushes.Black, TABSET(3), Y5)
            g.DrawString("　土留め構造（ライナープレート）", FONTAP, Brushes.Black, TABSET(4), Y5 + 32)

            '計算フォーマット
            dx = g.MeasureString("σL ", FONTAP).Width : LINE1 = dx
            dx = g.MeasureString("σL ＝ ", FONTAP).Width : LINE2 = dx
            ' Here the numerators are bare N and M, so LINE3 and LINE4 are measured from the
            ' denominator label instead.
            dx = g.MeasureString(" ＡL ", FONTAP).Width : LINE3 = dx
            dx = g.MeasureString(" ＡL　＋　", FONTAP).Width : LINE4 = dx
            ' Numerators are the raw loads, with no distribution factor.
            DAT1 = PR(J8)
            DAT2 = PR(J8 + 1)
            DAT3 = "＝ " & PR(J14) & " ＋ " & PR(J14 + 1)
            If Math.Abs(SL(I, 7)) > D(22) Then
                DAT4 = "＝ " & PR(J14 + 2) & " N/mm    >  σLa ＝ " & PR(J9) & " N/mm    ------ NG "
            Else
                DAT4 = "＝ " & PR(J14 + 2) & " N/mm    <  σLa ＝ " & PR(J9) & " N/mm    ------ OK "
            End If
            DAT5 = Format(AIZ(I, 0) / 1000.0#, "0.00000e+00")
            DAT6 = Format(AIZ(I, 2) / 1000.0#, "0.00000e+00")
            dx = g.MeasureString(DAT1, FONTAP).Width : LINE5 = dx
            dx = g.MeasureString(DAT2, FONTAP).Width : LINE6 = dx
            dx = g.MeasureString(DAT5, FONTAP).Width : LINE10 = dx
            dx = g.MeasureString(DAT6, FONTAP).Width : LINE11 = dx

            If LINE5 < LINE10 Then LINE5 = LINE10
            If LINE6 < LINE11 Then LINE6 = LINE11

            dx = LINE5 + g.MeasureString(" ＋ ", FONTAP).Width : LINE7 = dx
            dx = g.MeasureString("＝ " & PR(J14 + 2) & " N/mm ", FONTAP).Width : LINE8 = dx
            dx = g.MeasureString("＝ " & PR(J14 + 2) & " N/mm    >  σLa ＝ " & PR(J9) & " N/mm ", FONTAP).Width : LINE9 = dx

            '計算書２段目印刷
            Y5 = Y5 + 64
            g.DrawString(" Ｎ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 / 2.0#), Y5, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3 + 2, Y5 + 18)

            g.DrawString(" Ｍ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + (LINE3 / 2.0#), Y5, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE4 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE4 + LINE3 + 2, Y5 + 18)

            g.DrawString("σL ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
            g.DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
            g.DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 + LINE4) / 2.0#, Y5 + 10, stringFormat01)

            g.DrawString(" ＡL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 / 2.0#), Y5 + 20, stringFormat01)
            g.DrawString(" ＺL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + (LINE3 / 2.0#), Y5 + 20, stringFormat01)

            g.DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE5 / 2.0#), Y5 + 44, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE5 + 2, Y5 + 62)

            g.DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + (LINE6 / 2.0#), Y5 + 44, stringFormat01)
            g.DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE7 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE7 + LINE6 + 2, Y5 + 62)

            g.DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
            g.DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE5 + LINE7) / 2.0#, Y5 + 54, stringFormat01)

            g.DrawString(DAT5, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE5 / 2.0#, Y5 + 64, stringFormat01)
            g.DrawString(DAT6, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + LINE6 / 2.0#, Y5 + 64, stringFormat01)

            g.DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)
            g.DrawString(DAT4, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 112)

            g.DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE8 + 4, Y5 + 110, stringFormat02)
            ' The second superscript uses an offset of −2 here instead of 0.
            g.DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE9 - 2, Y5 + 110, stringFormat02)

            '記号説明文
            Y5 = Y5 + 144

            ' This legend has four rows without the distribution factors, and its superscripts sit
            ' 6 units left of the text start (52 vs 58).
            g.DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5)
            g.DrawString("Ｎ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
            g.DrawString("：軸力 (N/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5)
            g.DrawString("Ｍ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
            g.DrawString("：曲げモーメント (N・mm/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 20)
            g.DrawString("ＡL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
            g.DrawString("：土留め構造断面積 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 40)
            dx = g.MeasureString("：土留め構造断面積 (mm  )", FONTAP).Width : LINE8 = dx
            g.DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 52 + LINE8, Y5 + 38, stringFormat02)
            g.DrawString("ＺL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
            g.DrawString("：土留め構造断面係数 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 60)
            dx = g.MeasureString("：土留め構造断面係数 (mm  )", FONTAP).Width : LINE8 = dx
            g.DrawString("3", FONTMP, Brushes.Black, TABSET(5) + 52 + LINE8, Y5 + 58, stringFormat02)

        End If

        ' Releases only the local reference; the Graphics object belongs to the event args.
        g = Nothing
	End Sub
End Class
