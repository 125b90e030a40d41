' Prints one page of a stress-check report for the section chosen by SECNO. For each check it
' draws the formula, the formula with figures substituted, the result, and an OK/NG verdict
' against an allowable value. The handler bumps PNO and calls the common page helpers. It then
' derives offsets into the PR string table from the zero-based section index and draws one of four
' layouts. H(I,2) = 1 selects the layout with distribution factors φL/ΨL followed by a
' reinforcing-ring check; any other value prints a numbered heading and plain N/M formulas. Within
' each, H(I,6) picks the unreinforced fraction layout (0) or the reinforced layout with rebar and
' steel stress. Text positions come from MeasureString widths, so columns line up whatever the
' number lengths. Verdicts compare the numeric SL against D, while every printed figure is a PR
' string.
Imports System.Math
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once per printed page of PrintDocument9 and draws everything through e.Graphics. It
    ''' reads SECNO, H, D, SL, PR, AIZ and DBAR and overwrites the shared layout variables (TABSET,
    ''' J7–J18, LINE1–LINE13, DAT1–DAT9, Y5). No value from a previous page is reused except PNO.
    ''' </summary>
    Private Sub PrintDocument9_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument9.PrintPage
        ' PNO advances before the header, date, page number and footer helpers run, so they all
        ' see this page's count.
        PNO = PNO + 1
        PrintArea(e.Graphics)
        PageDate(e.Graphics)
        PageNumber(e.Graphics)
        PageFooter(e.Graphics)

        With e.Graphics

            ' TABSET holds the left x positions of the indent levels. The numbered heading uses
            ' TABSET(2), the "(n)" heading TABSET(3), the "1)"/"2)" subheadings TABSET(4), and
            ' every formula and legend TABSET(5) = 188.
            TABSET(0) = 100 : TABSET(1) = 116 : TABSET(2) = 132 : TABSET(3) = 148
            TABSET(4) = 164 : TABSET(5) = 188

            I = SECNO - 1
            J7 = 244 + I * 20
            J8 = 453 + I * 20
            ' J9 does not depend on the section. The allowable values on this page are read from
            ' PR(J9-2), PR(J9), PR(J9+2) and PR(J9+4).
            J9 = 28
            J12 = 766 + I * 20
            J11 = 970 + I * 10
            J13 = 972 + I * 10
            ' D(0) = 1 moves the stress-result block J14 to base 455, and any other value to 461.
            ' With I = 2 the results come from PR(495..498) in the first case and PR(501..504) in
            ' the second.
            If D(0) = 1 Then
                J10 = 760 + I * 20
                J14 = 455 + I * 20
            Else
                J10 = 763 + I * 20
                J14 = 461 + I * 20
            End If
            J15 = 458 + I * 20
            ' J16 indexes DBAR for the rebar designation text. CInt rounds a fractional H(I,7) to
            ' the nearest integer, with halves going to the even neighbour.
            J16 = CInt(H(I, 7))
            J17 = 245 + I * 20
            J18 = 772 + I * 20
            ' This is drawn at a fixed page position, independent of the Y5 cursor. Str puts a
            ' leading space in front of non-negative numbers.
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)


            ' Y5 is the running vertical cursor: each block draws at offsets from it and then
            ' advances it by the block height. Traced for H(I,2) = 1 unreinforced: 100 (headings),
            ' 164 (formula), 332 (legend), 464 (ring heading), 496 (ring formula), 640 (ring
            ' legend).
            Y5 = 100
            ' With H(I,2) = 1 the page starts at "(2)" with no main heading and ends with the
            ' reinforcing-ring check. Any other value prints the "5." heading and "(1)" and omits
            ' the ring check.
            If H(I, 2) = 1 Then

                .DrawString("(2)　応力度", FONTAP, Brushes.Black, TABSET(3), Y5)
                ' D(0) = 2 titles the lining as mortar lining; every other value titles it as
                ' shotcrete.
                If D(0) = 2 Then
                    .DrawString("1)　土留め構造（モルタルライニング）", FONTAP, Brushes.Black, TABSET(4), Y5 + 32)
                Else
                    .DrawString("1)　土留め構造（吹付けコンクリート）", FONTAP, Brushes.Black, TABSET(4), Y5 + 32)
                End If

                ' H(I,6) = 0 lays out σc = φL·N/AL ± ΨL·M/ZL as stacked fractions and checks two
                ' results against σca and σta. A nonzero value switches to the reinforced layout
                ' with the steel stress σs.
                If H(I, 6) = 0 Then
                    Dim sz As New SizeF()

                    ' LINE1 is the x offset of the "＝" after "σc". LINE2 is where the fractions
                    ' start. LINE3 is the width of one symbolic fraction. LINE4 is that width plus
                    ' the full-width "＋" gap, which is the start of the second fraction.
                    sz = .MeasureString("σc ", FONTAP)
                    LINE1 = CInt(sz.Width)
                    sz = .MeasureString("σc ＝ ", FONTAP)
                    LINE2 = CInt(sz.Width)
                    sz = .MeasureString(" φL・Ｎ ", FONTAP)
                    LINE3 = CInt(sz.Width)
                    sz = .MeasureString(" φL・Ｎ　＋　", FONTAP)
                    LINE4 = CInt(sz.Width)

                    ' The substituted numerators are factor × force and factor × moment. DAT3
                    ' joins the two term results with "±".
                    DAT1 = PR(J18) & " × " & PR(J8)
                    DAT2 = PR(J18 + 2) & " × " & PR(J8 + 1)
                    DAT3 = "＝ " & PR(J14) & " ± " & PR(J14 + 1)

                    ' The absolute value of SL(I,13) is checked against D(25): only a strictly
                    ' greater value is NG, so equality prints "<" and OK. The tensile check is the
                    ' reverse, because only Abs(SL(I,14)) strictly below D(29) is OK. For example,
                    ' with SL(I,14) = 1.2 and D(29) = 1.2 the row prints ">" and NG.
                    If Abs(SL(I, 13)) > D(25) Then
                        DAT4 = " N/mm    >  σca ＝ "
                        DAT8 = " N/mm     ------ NG "
                    Else
                        DAT4 = " N/mm    <  σca ＝ "
                        DAT8 = " N/mm     ------ OK "
                    End If
                    If Abs(SL(I, 14)) < D(29) Then
                        DAT7 = " N/mm    <  σta ＝ "
                        DAT9 = " N/mm     ------ OK "
                    Else
                        DAT7 = " N/mm    >  σta ＝ "
                        DAT9 = " N/mm     ------ NG "
                    End If

                    ' LINE8 is the wider of the two "＝ result" strings. Both result values end at
                    ' this column, and the comparison text starts from it.
                    sz = .MeasureString("＝ " & PR(J14 + 2), FONTAP) : LINE8 = CInt(sz.Width)
                    sz = .MeasureString("＝ " & PR(J14 + 3), FONTAP) : LINE12 = CInt(sz.Width)
                    If LINE12 > LINE8 Then LINE8 = LINE12

                    ' LINE9 is the wider of the two full "result > allowable" strings. It is the
                    ' column where the allowable values end and the verdict begins. Both are
                    ' measured with the ">" text whatever the verdict, so the column is computed
                    ' the same way for OK and NG rows.
                    sz = .MeasureString("＝ " & PR(J14 + 2) & " N/mm    >  σca ＝ " & PR(J9), FONTAP) : LINE9 = CInt(sz.Width)
                    sz = .MeasureString("＝ " & PR(J14 + 3) & " N/mm    >  σta ＝ " & PR(J9 + 4), FONTAP) : LINE13 = CInt(sz.Width)
                    If LINE13 > LINE9 Then LINE9 = LINE13
                    ' LINE13 is reused here as the width of " N/mm ", which places each
                    ' superscript "2" just after its unit.
                    sz = .MeasureString(" N/mm ", FONTAP) : LINE13 = CInt(sz.Width)


                    ' The denominators are AIZ(I,3) and AIZ(I,5) divided by 1000, printed in
                    ' exponent form with five decimals. For example, 1.5e6 becomes 1500 and prints
                    ' as "1.50000e+03".
                    DAT5 = Format(AIZ(I, 3) / 1000, "0.00000e+00")
                    DAT6 = Format(AIZ(I, 5) / 1000, "0.00000e+00")

                    ' Each substituted fraction is as wide as the wider of its numerator and
                    ' denominator (LINE5 for the first, LINE6 for the second), so its bar covers
                    ' both. LINE7 = LINE5 + the width of " ＋ " is where the second fraction
                    ' starts. For example, LINE5 = 80 with a 20-wide plus gives LINE7 = 100.
                    sz = .MeasureString(DAT1, FONTAP) : LINE5 = CInt(sz.Width)
                    sz = .MeasureString(DAT2, FONTAP) : LINE6 = CInt(sz.Width)
                    sz = .MeasureString(DAT5, FONTAP) : LINE10 = CInt(sz.Width)
                    sz = .MeasureString(DAT6, FONTAP) : LINE11 = CInt(sz.Width)
                    If LINE5 < LINE10 Then LINE5 = LINE10
                    If LINE6 < LINE11 Then LINE6 = LINE11
                    sz = .MeasureString(" ＋ ", FONTAP) : LINE7 = CInt(LINE5 + sz.Width)

                    ' In each fraction row the numerators sit at Y5, the bars at Y5+18 and the
                    ' denominators at Y5+20. The left-hand side and the operator at Y5+10 fall
                    ' between them. Strings drawn with stringFormat01 are anchored at the fraction
                    ' midpoint, LINE2 + width/2.
                    Y5 = Y5 + 64
                    .DrawString(" φL・Ｎ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
                    .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3 + 2, Y5 + 18)
                    .DrawString(" ΨL・Ｍ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + LINE3 / 2, Y5, stringFormat01)
                    .DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE4 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE4 + LINE3 + 2, Y5 + 18)

                    .DrawString("σc ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
                    .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
                    ' The operator is anchored at LINE2 + (LINE3+LINE4)/2, halfway between the end
                    ' of the first fraction (LINE3) and the start of the second (LINE4).
                    .DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 + LINE4) / 2, Y5 + 10, stringFormat01)
                    .DrawString(" ＡL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                    .DrawString(" ＺL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + LINE3 / 2, Y5 + 20, stringFormat01)

                    ' The substituted fraction row is 44 below the symbolic one, with its bars at
                    ' Y5+62. The bars are one unit wider on the left and two on the right than the
                    ' text width.
                    .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE5 / 2, Y5 + 44, stringFormat01)
                    .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE5 + 2, Y5 + 62)
                    .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + LINE6 / 2, Y5 + 44, stringFormat01)
                    .DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE7 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE7 + LINE6 + 2, Y5 + 62)

                    .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
                    ' The "±" is anchored halfway across the gap between the fractions: with LINE5
                    ' = 80 and LINE7 = 100 it sits at LINE2 + 90.
                    .DrawString(" ± ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE5 + LINE7) / 2, Y5 + 54, stringFormat01)
                    .DrawString(DAT5, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE5 / 2, Y5 + 64, stringFormat01)
                    .DrawString(DAT6, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + LINE6 / 2, Y5 + 64, stringFormat01)

                    ' Below the fractions, rows follow every 24 units: the term results at +88,
                    ' then the σc result and verdict at +112 and the tensile result and verdict at
                    ' +136.
                    .DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)
                    .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 112)
                    ' The value drawn with stringFormat02 and the unit text that follows share the
                    ' x position LINE1+LINE8, so the two meet at that column.
                    .DrawString(PR(J14 + 2), FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE8, Y5 + 112, stringFormat02)
                    .DrawString(DAT4, FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE8, Y5 + 112)
                    ' The exponent is drawn in the smaller FONTMP, 2 units higher, past the " N/mm
                    ' " width plus 6, turning the unit into N/mm². The same is repeated at the
                    ' LINE9 column for the allowable value.
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE8 + LINE13 + 6, Y5 + 110, stringFormat02)
                    .DrawString(PR(J9), FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE9, Y5 + 112, stringFormat02)
                    .DrawString(DAT8, FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE9, Y5 + 112)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE9 + LINE13 + 6, Y5 + 110, stringFormat02)
                    .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 136)
                    .DrawString(PR(J14 + 3), FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE8, Y5 + 136, stringFormat02)
                    .DrawString(DAT7, FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE8, Y5 + 136)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE8 + LINE13 + 6, Y5 + 134, stringFormat02)
                    .DrawString(PR(J9 + 4), FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE9, Y5 + 136, stringFormat02)
                    .DrawString(DAT9, FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE9, Y5 + 136)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE9 + LINE13 + 6, Y5 + 134, stringFormat02)

                    ' In the legend each symbol is anchored at +55 with stringFormat02 and its
                    ' description starts at +58, one row every 20 units.
                    Y5 = Y5 + 168
                    .DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5)
                    .DrawString("φL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
                    .DrawString("：土留め構造軸力分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5)
                    .DrawString("ΨL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
                    .DrawString("：土留め構造曲げモーメント分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 20)
                    .DrawString("Ｎ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
                    .DrawString("：軸力 (N/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 40)
                    .DrawString("Ｍ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
                    .DrawString("：曲げモーメント (N・mm/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 60)
                    .DrawString("ＡL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 80, stringFormat02)
                    ' The description leaves two spaces after "mm" for the exponent. The text is
                    ' measured up to ")" and the digit is drawn at +48 instead of +58, which pulls
                    ' it back into that gap. The "3" for the section modulus is placed the same
                    ' way.
                    .DrawString("：土留め構造断面積 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 80)
                    sz = .MeasureString("：土留め構造断面積 (mm  )", FONTAP) : LINE8 = CInt(sz.Width)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 78, stringFormat02)
                    .DrawString("ＺL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 100, stringFormat02)
                    .DrawString("：土留め構造断面係数 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 100)
                    sz = .MeasureString("：土留め構造断面係数 (mm  )", FONTAP) : LINE8 = CInt(sz.Width)
                    .DrawString("3", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 98, stringFormat02)
                    ' This skips past the six legend rows to the y position of the
                    ' reinforcing-ring subheading.
                    Y5 = Y5 + 132
                Else
                    Dim sz As New SizeF()

                    sz = .MeasureString("軸　　　　　 力：Ｎ ＝ " & PR(J11), FONTAP)
                    LINE1 = CInt(sz.Width)
                    sz = .MeasureString("曲げモーメント：Ｍ ＝ " & PR(J11 + 1), FONTAP)
                    LINE2 = CInt(sz.Width)
                    If LINE2 > LINE1 Then LINE1 = LINE2

                    ' LINE2 is the wider of the "σc ＝ value" and "σs ＝ value" strings and ends the
                    ' result column. LINE3 is the wider of the full comparison strings and ends
                    ' the allowable column.
                    sz = .MeasureString("σc ＝ " & PR(J14 + 2), FONTAP)
                    LINE2 = CInt(sz.Width)
                    sz = .MeasureString("σs ＝ " & PR(J14 + 3), FONTAP)
                    LINE3 = CInt(sz.Width)
                    If LINE3 > LINE2 Then LINE2 = LINE3

                    sz = .MeasureString("σc ＝ " & PR(J14 + 2) & " N/mm    >  σca ＝ " & PR(J9), FONTAP)
                    LINE3 = CInt(sz.Width)
                    sz = .MeasureString("σs ＝ " & PR(J14 + 3) & " N/mm    <  σsa ＝ " & PR(J9 + 2), FONTAP)
                    LINE4 = CInt(sz.Width)
                    If LINE4 > LINE3 Then LINE3 = LINE4

                    ' The rebar line shows the bar designation DBAR(J16), the count PR(J17+5), the
                    ' area PR(J17+6) and the pitch PR(J17+4). LINE5 measures through the two
                    ' spaces after the area's "mm", where the superscript "2" goes. DAT6 gives the
                    ' cover from PR(J17+3).
                    DAT3 = "Ａs ＝ " & DBAR(J16) & " － " & PR(J17 + 5) & " 本 ＝ " & PR(J17 + 6) & " mm      ＠ " & PR(J17 + 4) & " mmピッチ"
                    DAT6 = "かぶり（図心位置）d' ＝ " & PR(J17 + 3) & " mm "
                    ' Here both checks use signed values with no Abs. σc is NG only when strictly
                    ' above D(25), while σs is OK only when strictly below D(27), so a value equal
                    ' to its limit passes for concrete and fails for steel.
                    If SL(I, 13) > D(25) Then
                        DAT4 = " N/mm    >  σca ＝ "
                        DAT1 = " N/mm     ------ NG "
                    Else
                        DAT4 = " N/mm    <  σca ＝ "
                        DAT1 = " N/mm     ------ OK "
                    End If
                    If SL(I, 14) < D(27) Then
                        DAT5 = " N/mm    <  σsa ＝ "
                        DAT2 = " N/mm     ------ OK "
                    Else
                        DAT5 = " N/mm    >  σsa ＝ "
                        DAT2 = " N/mm     ------ NG "
                    End If

                    sz = .MeasureString("Ａs ＝ " & DBAR(J16) & " － " & PR(J17 + 5) & " 本 ＝ " & PR(J17 + 6) & " mm  ", FONTAP)
                    LINE5 = CInt(sz.Width)

                    ' LINE8 and LINE9 are the label widths up to "Ｎ " and "Ｍ ". The continuation
                    ' lines start there, so their "＝" sits under the one in the label line.
                    sz = .MeasureString("軸　　　　　 力：Ｎ ", FONTAP) : LINE8 = CInt(sz.Width)
                    sz = .MeasureString("曲げモーメント：Ｍ ", FONTAP) : LINE9 = CInt(sz.Width)
                    sz = .MeasureString("σs ＝ " & PR(J14 + 3) & " N/mm ", FONTAP) : LINE10 = CInt(sz.Width)
                    sz = .MeasureString("σs ＝ " & PR(J14 + 3) & " N/mm    >  σsa ＝ " & PR(J9 + 2) & " N/mm ", FONTAP) : LINE11 = CInt(sz.Width)

                    Y5 = Y5 + 64
                    ' The member width is printed as a fixed 1000 mm; only the height comes from
                    ' PR(J17).
                    .DrawString("部材幅：Ｂ ＝ 1000 mm    部材高：ｈ ＝ " & PR(J17) & " mm", FONTAP, Brushes.Black, TABSET(5), Y5)

                    ' N and M each take three rows 24 apart: the symbolic product, the substituted
                    ' product (for example PR(J18) × PR(J8)), and the result PR(J11).
                    .DrawString("軸　　　　　 力：Ｎ ＝ φL・Ｎ ", FONTAP, Brushes.Black, TABSET(5), Y5 + 32)
                    .DrawString("＝ " & PR(J18) & " × " & PR(J8), FONTAP, Brushes.Black, TABSET(5) + LINE8, Y5 + 56)
                    .DrawString("＝ " & PR(J11) & " N/mm ", FONTAP, Brushes.Black, TABSET(5) + LINE8, Y5 + 80)

                    .DrawString("曲げモーメント：Ｍ ＝  ΨL・Ｍ ", FONTAP, Brushes.Black, TABSET(5), Y5 + 112)
                    .DrawString("＝ " & PR(J18 + 2) & " × " & PR(J8 + 1), FONTAP, Brushes.Black, TABSET(5) + LINE9, Y5 + 136)
                    .DrawString("＝ " & PR(J11 + 1) & " N・mm/mm ", FONTAP, Brushes.Black, TABSET(5) + LINE9, Y5 + 160)

                    ' Y5 moves down by 96 in the middle of the block, so the later offsets land
                    ' below the three-row N and M groups. Starting from Y5 = 164, the rebar
                    ' heading is at 356 and the stress rows are at 460 and 484.
                    Y5 = Y5 + 96
                    .DrawString("配　筋：Ａs ", FONTAP, Brushes.Black, TABSET(5), Y5 + 96)
                    .DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + 20, Y5 + 120)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE5 + 6, Y5 + 118, stringFormat02)
                    .DrawString(DAT6, FONTAP, Brushes.Black, TABSET(5) + 20, Y5 + 144)

                    .DrawString("応力度： ", FONTAP, Brushes.Black, TABSET(5), Y5 + 176)
                    .DrawString("σc ＝ ", FONTAP, Brushes.Black, TABSET(5) + 20, Y5 + 200)
                    .DrawString(PR(J14 + 2), FONTAP, Brushes.Black, TABSET(5) + 20 + LINE2, Y5 + 200, stringFormat02)
                    .DrawString(DAT4, FONTAP, Brushes.Black, TABSET(5) + 20 + LINE2, Y5 + 200)
                    .DrawString(PR(J9), FONTAP, Brushes.Black, TABSET(5) + 20 + LINE3, Y5 + 200, stringFormat02)
                    .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + 20 + LINE3, Y5 + 200)
                    ' In this layout the exponents sit a fixed 56 units past the value and
                    ' allowable columns, instead of at a measured unit width.
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE2 + 56, Y5 + 198, stringFormat02)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE3 + 56, Y5 + 198, stringFormat02)
                    .DrawString("σs ＝ ", FONTAP, Brushes.Black, TABSET(5) + 20, Y5 + 224)
                    .DrawString(PR(J14 + 3), FONTAP, Brushes.Black, TABSET(5) + 20 + LINE2, Y5 + 224, stringFormat02)
                    .DrawString(DAT5, FONTAP, Brushes.Black, TABSET(5) + 20 + LINE2, Y5 + 224)
                    .DrawString(PR(J9 + 2), FONTAP, Brushes.Black, TABSET(5) + 20 + LINE3, Y5 + 224, stringFormat02)
                    .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + 20 + LINE3, Y5 + 224)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE2 + 56, Y5 + 222, stringFormat02)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE3 + 56, Y5 + 222, stringFormat02)

                    ' This moves past the two stress rows to the four-row legend, then down to the
                    ' y position of the ring subheading.
                    Y5 = Y5 + 256
                    .DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5)
                    .DrawString("φL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
                    .DrawString("：土留め構造軸力分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5)
                    .DrawString("ΨL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
                    .DrawString("：土留め構造曲げモーメント分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 20)
                    .DrawString("Ｎ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
                    .DrawString("：軸力 (N/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 40)
                    .DrawString("Ｍ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
                    .DrawString("：曲げモーメント (N・mm/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 60)
                    Y5 = Y5 + 92
                End If

                ' The reinforcing-ring check is drawn only in the H(I,2) = 1 layout, after either
                ' lining variant. It reuses the fraction construction with H symbols, overwriting
                ' LINE1–LINE11 and DAT1–DAT6.
                .DrawString("2)　補強リング", FONTAP, Brushes.Black, TABSET(4), Y5)
                Dim sz2 As New SizeF()
                sz2 = .MeasureString("σH ", FONTAP)
                LINE1 = CInt(sz2.Width)
                sz2 = .MeasureString("σH ＝ ", FONTAP)
                LINE2 = CInt(sz2.Width)
                sz2 = .MeasureString(" φH・Ｎ ", FONTAP)
                LINE3 = CInt(sz2.Width)
                sz2 = .MeasureString(" φH・Ｎ　＋　", FONTAP)
                LINE4 = CInt(sz2.Width)
                ' The ring numerators use the next factor slots, PR(J18+1) and PR(J18+3), with the
                ' same force PR(J8) and moment PR(J8+1) as the lining. DAT3 joins the two terms
                ' with "＋", and there is one result row.
                DAT1 = PR(J18 + 1) & " × " & PR(J8)
                DAT2 = PR(J18 + 3) & " × " & PR(J8 + 1)
                DAT3 = "＝ " & PR(J15) & " ＋ " & PR(J15 + 1)
                ' A single verdict: NG only when Abs(SL(I,10)) strictly exceeds D(23). The
                ' allowable value printed is PR(J9-2).
                If Abs(SL(I, 10)) > D(23) Then
                    DAT4 = "＝ " & PR(J15 + 2) & " N/mm    >  σHa ＝ " & PR(J9 - 2) & " N/mm    ------ NG "
                Else
                    DAT4 = "＝ " & PR(J15 + 2) & " N/mm    <  σHa ＝ " & PR(J9 - 2) & " N/mm    ------ OK "
                End If
                ' The ring denominators divide AIZ(I,6) and AIZ(I,8) by H(I,4)*1000. For example,
                ' AIZ = 2.4e6 with H(I,4) = 2 gives 1200, printed as "1.50000e+03"-style exponent
                ' form, here "1.20000e+03".
                DAT5 = Format(AIZ(I, 6) / (H(I, 4) * 1000), "0.00000e+00")
                DAT6 = Format(AIZ(I, 8) / (H(I, 4) * 1000), "0.00000e+00")
                sz2 = .MeasureString(DAT1, FONTAP) : LINE5 = CInt(sz2.Width)
                sz2 = .MeasureString(DAT2, FONTAP) : LINE6 = CInt(sz2.Width)
                sz2 = .MeasureString(DAT5, FONTAP) : LINE10 = CInt(sz2.Width)
                sz2 = .MeasureString(DAT6, FONTAP) : LINE11 = CInt(sz2.Width)
                If LINE5 < LINE10 Then LINE5 = LINE10
                If LINE6 < LINE11 Then LINE6 = LINE11
                sz2 = .MeasureString(" ＋ ", FONTAP) : LINE7 = CInt(LINE5 + sz2.Width)

                ' LINE8 ends just after the result's unit and LINE9 just after the allowable's
                ' unit (measured with the "<" text). These give the x positions of the two
                ' exponents drawn after DAT4.
                sz2 = .MeasureString("＝ " & PR(J15 + 2) & " N/mm ", FONTAP) : LINE8 = CInt(sz2.Width)
                sz2 = .MeasureString("＝ " & PR(J15 + 2) & " N/mm    <  σHa ＝ " & PR(J9 - 2) & " N/mm ", FONTAP) : LINE9 = CInt(sz2.Width)

                Y5 = Y5 + 32
                .DrawString(" φH・Ｎ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3 + 2, Y5 + 18)
                .DrawString(" ΨH・Ｍ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + LINE3 / 2, Y5, stringFormat01)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE4 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE4 + LINE3 + 2, Y5 + 18)

                .DrawString("σH ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
                .DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 + LINE4) / 2, Y5 + 10, stringFormat01)
                .DrawString(" ＡH ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                .DrawString(" ＺH ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + LINE3 / 2, Y5 + 20, stringFormat01)

                .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE5 / 2, Y5 + 44, stringFormat01)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE5 + 2, Y5 + 62)
                .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + LINE6 / 2, Y5 + 44, stringFormat01)
                .DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE7 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE7 + LINE6 + 2, Y5 + 62)

                .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
                .DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE5 + LINE7) / 2, Y5 + 54, stringFormat01)
                .DrawString(DAT5, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE5 / 2, Y5 + 64, stringFormat01)
                .DrawString(DAT6, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + LINE6 / 2, Y5 + 64, stringFormat01)

                .DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)
                .DrawString(DAT4, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 112)
                .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE8 + 4, Y5 + 110, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE9 + 0, Y5 + 110, stringFormat02)

                ' This skips the one-row result area to the ring legend, whose area and modulus
                ' exponents use the same pull-back into the two-space gap as the lining legend.
                Y5 = Y5 + 144
                .DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5)
                .DrawString("φH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
                .DrawString("：補強リング軸力分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5)
                .DrawString("ΨH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
                .DrawString("：補強リング曲げモーメント分配率", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 20)
                .DrawString("Ｎ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
                .DrawString("：軸力 (N/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 40)
                .DrawString("Ｍ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
                .DrawString("：曲げモーメント (N・mm/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 60)
                .DrawString("ＡH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 80, stringFormat02)
                .DrawString("：補強リング断面積 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 80)
                sz2 = .MeasureString("：補強リング断面積 (mm  )", FONTAP) : LINE8 = CInt(sz2.Width)
                .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 78, stringFormat02)
                .DrawString("ＺH", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 100, stringFormat02)
                .DrawString("：補強リング断面係数 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 100)
                sz2 = .MeasureString("：補強リング断面係数 (mm  )", FONTAP) : LINE8 = CInt(sz2.Width)
                .DrawString("3", FONTMP, Brushes.Black, TABSET(5) + 48 + LINE8, Y5 + 98, stringFormat02)

            Else
                ' The main heading is drawn at a fixed y of 100 rather than at Y5. The cursor then
                ' moves to 132 for "(1)", and the lining subheading goes 32 below that.
                .DrawString("5. 応力度の算定", FONTAP, Brushes.Black, TABSET(2), 100)

                Y5 = Y5 + 32

                .DrawString("(1)　応力度", FONTAP, Brushes.Black, TABSET(3), Y5)
                If D(0) = 2 Then
                    .DrawString("1)　土留め構造（モルタルライニング）", FONTAP, Brushes.Black, TABSET(4), Y5 + 32)
                Else
                    .DrawString("1)　土留め構造（吹付けコンクリート）", FONTAP, Brushes.Black, TABSET(4), Y5 + 32)
                End If

                ' This is the same fraction layout without distribution factors. The symbolic
                ' numerators are plain Ｎ and Ｍ, so LINE3 is measured from the denominator " ＡL ".
                ' The substituted numerators are PR(J8) and PR(J8+1) directly.
                If H(I, 6) = 0 Then
                    Dim sz As New SizeF()

                    sz = .MeasureString("σc ", FONTAP)
                    LINE1 = CInt(sz.Width)
                    sz = .MeasureString("σc ＝ ", FONTAP)
                    LINE2 = CInt(sz.Width)
                    sz = .MeasureString(" ＡL ", FONTAP)
                    LINE3 = CInt(sz.Width)
                    sz = .MeasureString(" ＡL　＋　", FONTAP)
                    LINE4 = CInt(sz.Width)

                    DAT1 = PR(J8)
                    DAT2 = PR(J8 + 1)
                    DAT3 = "＝ " & PR(J14) & " ± " & PR(J14 + 1)

                    If Abs(SL(I, 13)) > D(25) Then
                        DAT4 = " N/mm    >  σca ＝ "
                        DAT8 = " N/mm     ------ NG "
                    Else
                        DAT4 = " N/mm    <  σca ＝ "
                        DAT8 = " N/mm     ------ OK "
                    End If
                    If Abs(SL(I, 14)) < D(29) Then
                        DAT7 = " N/mm    <  σta ＝ "
                        DAT9 = " N/mm     ------ OK "
                    Else
                        DAT7 = " N/mm    >  σta ＝ "
                        DAT9 = " N/mm     ------ NG "
                    End If

                    sz = .MeasureString("＝ " & PR(J14 + 2), FONTAP) : LINE8 = CInt(sz.Width)
                    sz = .MeasureString("＝ " & PR(J14 + 3), FONTAP) : LINE12 = CInt(sz.Width)
                    If LINE12 > LINE8 Then LINE8 = LINE12

                    sz = .MeasureString("＝ " & PR(J14 + 2) & " N/mm    >  σca ＝ " & PR(J9), FONTAP) : LINE9 = CInt(sz.Width)
                    sz = .MeasureString("＝ " & PR(J14 + 3) & " N/mm    >  σta ＝ " & PR(J9 + 4), FONTAP) : LINE13 = CInt(sz.Width)
                    If LINE13 > LINE9 Then LINE9 = LINE13
                    sz = .MeasureString(" N/mm ", FONTAP) : LINE13 = CInt(sz.Width)


                    DAT5 = Format(AIZ(I, 3) / 1000, "0.00000e+00")
                    DAT6 = Format(AIZ(I, 5) / 1000, "0.00000e+00")

                    sz = .MeasureString(DAT1, FONTAP) : LINE5 = CInt(sz.Width)
                    sz = .MeasureString(DAT2, FONTAP) : LINE6 = CInt(sz.Width)
                    sz = .MeasureString(DAT5, FONTAP) : LINE10 = CInt(sz.Width)
                    sz = .MeasureString(DAT6, FONTAP) : LINE11 = CInt(sz.Width)
                    If LINE5 < LINE10 Then LINE5 = LINE10
                    If LINE6 < LINE11 Then LINE6 = LINE11
                    sz = .MeasureString(" ＋ ", FONTAP) : LINE7 = CInt(LINE5 + sz.Width)

                    ' With Y5 = 132 from the heading, this fraction block starts at 196. The rows
                    ' below keep the same relative offsets as the factor layout.
                    Y5 = Y5 + 64
                    .DrawString(" Ｎ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5, stringFormat01)
                    .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE3 + 2, Y5 + 18)
                    .DrawString(" Ｍ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + LINE3 / 2, Y5, stringFormat01)
                    .DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE4 - 1, Y5 + 18, TABSET(5) + LINE2 + LINE4 + LINE3 + 2, Y5 + 18)

                    .DrawString("σc ", FONTAP, Brushes.Black, TABSET(5), Y5 + 10)
                    .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 10)
                    .DrawString(" ＋ ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE3 + LINE4) / 2, Y5 + 10, stringFormat01)
                    .DrawString(" ＡL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE3 / 2, Y5 + 20, stringFormat01)
                    .DrawString(" ＺL ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE4 + LINE3 / 2, Y5 + 20, stringFormat01)

                    .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE5 / 2, Y5 + 44, stringFormat01)
                    .DrawLine(Pens.Black, TABSET(5) + LINE2 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE5 + 2, Y5 + 62)
                    .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + LINE6 / 2, Y5 + 44, stringFormat01)
                    .DrawLine(Pens.Black, TABSET(5) + LINE2 + LINE7 - 1, Y5 + 62, TABSET(5) + LINE2 + LINE7 + LINE6 + 2, Y5 + 62)

                    .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 54)
                    .DrawString(" ± ", FONTAP, Brushes.Black, TABSET(5) + LINE2 + (LINE5 + LINE7) / 2, Y5 + 54, stringFormat01)
                    .DrawString(DAT5, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE5 / 2, Y5 + 64, stringFormat01)
                    .DrawString(DAT6, FONTAP, Brushes.Black, TABSET(5) + LINE2 + LINE7 + LINE6 / 2, Y5 + 64, stringFormat01)

                    .DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 88)
                    .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 112)
                    .DrawString(PR(J14 + 2), FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE8, Y5 + 112, stringFormat02)
                    .DrawString(DAT4, FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE8, Y5 + 112)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE8 + LINE13 + 6, Y5 + 110, stringFormat02)
                    .DrawString(PR(J9), FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE9, Y5 + 112, stringFormat02)
                    .DrawString(DAT8, FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE9, Y5 + 112)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE9 + LINE13 + 6, Y5 + 110, stringFormat02)
                    .DrawString("＝ ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 136)
                    .DrawString(PR(J14 + 3), FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE8, Y5 + 136, stringFormat02)
                    .DrawString(DAT7, FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE8, Y5 + 136)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE8 + LINE13 + 6, Y5 + 134, stringFormat02)
                    .DrawString(PR(J9 + 4), FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE9, Y5 + 136, stringFormat02)
                    .DrawString(DAT9, FONTAP, Brushes.Black, TABSET(5) + LINE1 + LINE9, Y5 + 136)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + LINE1 + LINE9 + LINE13 + 6, Y5 + 134, stringFormat02)

                    Y5 = Y5 + 168
                    .DrawString("ここに、", FONTAP, Brushes.Black, TABSET(5) - 16, Y5)
                    .DrawString("Ｎ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5, stringFormat02)
                    .DrawString("：軸力 (N/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5)
                    .DrawString("Ｍ", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 20, stringFormat02)
                    .DrawString("：曲げモーメント (N・mm/mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 20)
                    .DrawString("ＡL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 40, stringFormat02)
                    .DrawString("：土留め構造断面積 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 40)
                    sz = .MeasureString("：土留め構造断面積 (mm  )", FONTAP) : LINE8 = CInt(sz.Width)
                    ' This legend has four rows, so the area and modulus lines sit at +40 and +60,
                    ' with their exponents drawn at +52 past the measured text.
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 52 + LINE8, Y5 + 38, stringFormat02)
                    .DrawString("ＺL", FONTAP, Brushes.Black, TABSET(5) + 55, Y5 + 60, stringFormat02)
                    .DrawString("：土留め構造断面係数 (mm  /mm)", FONTAP, Brushes.Black, TABSET(5) + 58, Y5 + 60)
                    sz = .MeasureString("：土留め構造断面係数 (mm  )", FONTAP) : LINE8 = CInt(sz.Width)
                    .DrawString("3", FONTMP, Brushes.Black, TABSET(5) + 52 + LINE8, Y5 + 58, stringFormat02)
                    Y5 = Y5 + 132
                Else
                    ' LINE1 is the wider of the N and M label-plus-value strings. Both values are
                    ' anchored at that column, with their units starting there.
                    Dim sz As New SizeF()

                    sz = .MeasureString("軸　　　　　 力：Ｎ ＝ " & PR(J11), FONTAP)
                    LINE1 = CInt(sz.Width)
                    sz = .MeasureString("曲げモーメント：Ｍ ＝ " & PR(J11 + 1), FONTAP)
                    LINE2 = CInt(sz.Width)
                    If LINE2 > LINE1 Then LINE1 = LINE2

                    sz = .MeasureString("σc ＝ " & PR(J14 + 2), FONTAP)
                    LINE2 = CInt(sz.Width)
                    sz = .MeasureString("σs ＝ " & PR(J14 + 3), FONTAP)
                    LINE3 = CInt(sz.Width)
                    If LINE3 > LINE2 Then LINE2 = LINE3

                    sz = .MeasureString("σc ＝ " & PR(J14 + 2) & " N/mm    >  σca ＝ " & PR(J9), FONTAP)
                    LINE3 = CInt(sz.Width)
                    sz = .MeasureString("σs ＝ " & PR(J14 + 3) & " N/mm    <  σsa ＝ " & PR(J9 + 2), FONTAP)
                    LINE4 = CInt(sz.Width)
                    If LINE4 > LINE3 Then LINE3 = LINE4

                    ' The rebar and cover text, and the signed verdict rules with their equality
                    ' cases, match the factor layout.
                    DAT3 = "Ａs ＝ " & DBAR(J16) & " － " & PR(J17 + 5) & " 本 ＝ " & PR(J17 + 6) & " mm      ＠ " & PR(J17 + 4) & " mmピッチ"
                    DAT6 = "かぶり（図心位置）d' ＝ " & PR(J17 + 3) & " mm "
                    If SL(I, 13) > D(25) Then
                        DAT4 = " N/mm    >  σca ＝ "
                        DAT1 = " N/mm     ------ NG "
                    Else
                        DAT4 = " N/mm    <  σca ＝ "
                        DAT1 = " N/mm     ------ OK "
                    End If
                    If SL(I, 14) < D(27) Then
                        DAT5 = " N/mm    <  σsa ＝ "
                        DAT2 = " N/mm     ------ OK "
                    Else
                        DAT5 = " N/mm    >  σsa ＝ "
                        DAT2 = " N/mm     ------ NG "
                    End If

                    sz = .MeasureString("Ａs ＝ " & DBAR(J16) & " － " & PR(J17 + 5) & " 本 ＝ " & PR(J17 + 6) & " mm  ", FONTAP)
                    LINE5 = CInt(sz.Width)
                    sz = .MeasureString("σc ＝ " & PR(J14 + 2) & " N/mm ", FONTAP) : LINE8 = CInt(sz.Width)
                    sz = .MeasureString("σc ＝ " & PR(J14 + 2) & " N/mm    >  σca ＝ " & PR(J9) & " N/mm ", FONTAP) : LINE9 = CInt(sz.Width)
                    sz = .MeasureString("σs ＝ " & PR(J14 + 3) & " N/mm ", FONTAP) : LINE10 = CInt(sz.Width)
                    sz = .MeasureString("σs ＝ " & PR(J14 + 3) & " N/mm    >  σsa ＝ " & PR(J9 + 2) & " N/mm ", FONTAP) : LINE11 = CInt(sz.Width)

                    Y5 = Y5 + 64
                    .DrawString("部材幅：Ｂ ＝ 1000 mm    部材高：ｈ ＝ " & PR(J17) & " mm", FONTAP, Brushes.Black, TABSET(5), Y5)

                    ' With no factor product, N and M each take one row (at +32 and +64), and the
                    ' rebar heading follows directly at +96 with no mid-block cursor shift.
                    .DrawString("軸　　　　　 力：Ｎ ＝ ", FONTAP, Brushes.Black, TABSET(5), Y5 + 32)
                    .DrawString(PR(J11), FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 32, stringFormat02)
                    .DrawString(" N/mm ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 32)

                    .DrawString("曲げモーメント：Ｍ ＝ ", FONTAP, Brushes.Black, TABSET(5), Y5 + 64)
                    .DrawString(PR(J11 + 1), FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 64, stringFormat02)
                    .DrawString(" N・mm/mm ", FONTAP, Brushes.Black, TABSET(5) + LINE1, Y5 + 64)

                    .DrawString("配　筋：Ａs ", FONTAP, Brushes.Black, TABSET(5), Y5 + 96)
                    .DrawString(DAT3, FONTAP, Brushes.Black, TABSET(5) + 20, Y5 + 120)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE5 + 6, Y5 + 118, stringFormat02)
                    .DrawString(DAT6, FONTAP, Brushes.Black, TABSET(5) + 20, Y5 + 144)

                    .DrawString("応力度： ", FONTAP, Brushes.Black, TABSET(5), Y5 + 176)
                    .DrawString("σc ＝ ", FONTAP, Brushes.Black, TABSET(5) + 20, Y5 + 200)
                    ' The stress rows use the same columns as the factor layout: values end at
                    ' LINE2, allowable values end at LINE3, and exponents sit a fixed 56 units
                    ' past each column.
                    .DrawString(PR(J14 + 2), FONTAP, Brushes.Black, TABSET(5) + 20 + LINE2, Y5 + 200, stringFormat02)
                    .DrawString(DAT4, FONTAP, Brushes.Black, TABSET(5) + 20 + LINE2, Y5 + 200)
                    .DrawString(PR(J9), FONTAP, Brushes.Black, TABSET(5) + 20 + LINE3, Y5 + 200, stringFormat02)
                    .DrawString(DAT1, FONTAP, Brushes.Black, TABSET(5) + 20 + LINE3, Y5 + 200)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE2 + 56, Y5 + 198, stringFormat02)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE3 + 56, Y5 + 198, stringFormat02)
                    .DrawString("σs ＝ ", FONTAP, Brushes.Black, TABSET(5) + 20, Y5 + 224)
                    .DrawString(PR(J14 + 3), FONTAP, Brushes.Black, TABSET(5) + 20 + LINE2, Y5 + 224, stringFormat02)
                    .DrawString(DAT5, FONTAP, Brushes.Black, TABSET(5) + 20 + LINE2, Y5 + 224)
                    .DrawString(PR(J9 + 2), FONTAP, Brushes.Black, TABSET(5) + 20 + LINE3, Y5 + 224, stringFormat02)
                    .DrawString(DAT2, FONTAP, Brushes.Black, TABSET(5) + 20 + LINE3, Y5 + 224)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE2 + 56, Y5 + 222, stringFormat02)
                    .DrawString("2", FONTMP, Brushes.Black, TABSET(5) + 20 + LINE3 + 56, Y5 + 222, stringFormat02)


                End If
            End If

        End With
    End Sub

End Class
