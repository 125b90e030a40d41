' Prints one page of a design report for the earth-retaining structure of a deep shaft foundation
' (深礎). Each PrintPage event reloads the text alignments and fonts, derives the printable area and
' margins from the event's page settings, and then calls the shared routines for the frame, date,
' page number and footer. It lays out eight numbered design-condition sections down the page with
' a running vertical cursor. The printed texts depend on the values in D(...), and the printed
' numbers come from PR(...). It ends by setting the schematic's origin, calling VIEW1, and
' captioning the figure below it.
Option Strict Off
Option Explicit On

Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' These are set on every page from the event's MarginBounds, pushed 20 units outward on each
	''' side. For example, a left margin of 100 gives XXTOP 80, and a margin width of 627 gives
	''' XXWIDTH 667.
	''' </summary>
	Dim XXTOP As Integer 'プリント物理ポジションX
	Dim YYTOP As Integer 'プリント物理ポジションY
	Dim XXWIDTH As Integer 'プリンタブル領域幅
	Dim YYHEIGHT As Integer 'プリンタブル領域の高さ
	''' <summary>
	''' These hold the right and bottom margin widths. With a paper width of 827, a left margin of
	''' 100 and a margin width of 627, XXBOTTOM is 827 - 100 - 627 = 100.
	''' </summary>
	Dim XXBOTTOM As Integer '右マージン(GRAPHOUTのみ)
	Dim YYBOTTOM As Integer '下マージン(GRAPHOUTのみ)
	Dim PAPERSIZEWIDTH As Integer '用紙幅
	Dim PAPERSIZEHEIGHT As Integer '用紙高さ

	''' <summary>
	''' The alignments are reassigned on each page. 01 centres text on the given x, 02 right-aligns
	''' it so that x is the text's right edge, and 03 left-aligns it.
	''' </summary>
	Dim stringFormat01 As System.Drawing.StringFormat
	Dim stringFormat02 As System.Drawing.StringFormat
	Dim stringFormat03 As System.Drawing.StringFormat
	
	''' <summary>
	''' FONTST, FONTA, FONTB and FONTC are refreshed from their dialogs on every page. FONTAP
	''' carries the body text, FONTSP the title, and FONTMP the small raised "2" of unit exponents.
	''' </summary>
	Dim FONTST As Font
    Dim FONTAP, FONTMP, FONTSP As Font
    Dim FONTA As Font
    Dim FONTB As Font
    Dim FONTC As Font

	Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog

    ''' <summary>
    ''' Text is drawn at fixed coordinates. Y5 acts as a running cursor: a section heading sits at
    ''' Y5, its rows at Y5 + 24 and Y5 + 48, and the cursor then moves 80 (two 24-unit rows plus a
    ''' 32-unit gap).
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		
        ' PNO is reset to 1 before PageNumber is called.
        PNO = 1

        stringFormat01.Alignment = StringAlignment.Center
        stringFormat02.Alignment = StringAlignment.Far
        stringFormat03.Alignment = StringAlignment.Near

        ' Because the dialog fonts are read here, a font chosen since the last print is used on
        ' this page.
        FONTST = FontDialog1.Font
        FONTA = FontDialogA.Font
        FONTB = FontDialogB.Font
        FONTC = FontDialogC.Font

        '******************************************************************************

        XXTOP = e.MarginBounds.Left - 20
        YYTOP = e.MarginBounds.Top - 20
        XXWIDTH = e.MarginBounds.Width + 40
        YYHEIGHT = e.MarginBounds.Height + 40

        PAPERSIZEWIDTH = e.PageSettings.PaperSize.Width
        PAPERSIZEHEIGHT = e.PageSettings.PaperSize.Height

        XXBOTTOM = (e.PageSettings.PaperSize.Width - e.MarginBounds.Left) - e.MarginBounds.Width
        YYBOTTOM = (e.PageSettings.PaperSize.Height - e.MarginBounds.Top) - e.MarginBounds.Height

        '******************************************************************************

        With e.Graphics

            ' The common page parts are drawn first. BPNON is then printed at the lower left, at
            ' (20, 1100).
            Call PrintArea(e.Graphics) 'プリンタブル領域
            Call PageDate(e.Graphics) '日付

            Call PageNumber(e.Graphics) 'ページNo
            Call PageFooter(e.Graphics)

            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)

            '************************************************

            TABSET(0) = 100
            ' The first four tab positions are used as follows: TABSET(0) for the title, TABSET(1)
            ' for the § heading, TABSET(2) for numbered items and TABSET(3) for row labels.
            TABSET(1) = 116
            TABSET(2) = 132
            TABSET(3) = 156
            TABSET(4) = 172

            '----------------------------------------------------------------------------------

            .DrawString("***　深礎の土留め構造の設計　***", FONTSP, Brushes.Black, TABSET(0), 100)
            .DrawString(" **　工事名：" & TITLE & " **", FONTAP, Brushes.Black, TABSET(0), 140)

            .DrawString("§1.　設計条件", FONTAP, Brushes.Black, TABSET(1), 172)

            ' D(0) values 1 and 2 select liner plate and mortar lining, and any other value falls
            ' through to shotcrete. The same three-way split repeats in sections 6 and 7.
            If D(0) = 1 Then ' ライナープレート
                .DrawString("1.　土留め構造形式：ライナープレート構造", FONTAP, Brushes.Black, TABSET(2), 204)
            ElseIf D(0) = 2 Then ' モルタルライニング
                .DrawString("1.　土留め構造形式：モルタルライニング構造", FONTAP, Brushes.Black, TABSET(2), 204)
            Else ' 吹付けコンクリート
                .DrawString("1.　土留め構造形式：吹付けコンクリート構造", FONTAP, Brushes.Black, TABSET(2), 204)
            End If

            ' J1 is placed just past the width of this long label, so the symbol column ("φ = ",
            ' "σca = ") clears labels up to that length. J adds the width of the measured modulus
            ' string plus 16, giving the right edge for right-aligned values.
            LINE1 = CInt(.MeasureString("吹付けコンクリートの許容曲げ引張応力度　", FONTAP).Width)
            LINE2 = CInt(.MeasureString(" " & PR(23) & " N/mm2" & BSE2, FONTAP).Width + 16)
            J = TABSET(3) + LINE1 + LINE2
            J1 = TABSET(3) + LINE1

            Y5 = 236
            .DrawString("2.　杭 寸 法", FONTAP, Brushes.Black, TABSET(2), Y5)
            .DrawString("杭　　径", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
            .DrawString("φ = ", FONTAP, Brushes.Black, J1, Y5 + 24)
            ' With right alignment, J - 32 is the right edge of the values in metres. Values that
            ' carry a raised exponent end at J instead.
            .DrawString(PR(6) & " m", FONTAP, Brushes.Black, J - 32, Y5 + 24, stringFormat02)
            .DrawString("杭　　長", FONTAP, Brushes.Black, TABSET(3), Y5 + 24 + 24)
            .DrawString("Ｌ  = ", FONTAP, Brushes.Black, J1, Y5 + 24 + 24)
            .DrawString(PR(7) & " m", FONTAP, Brushes.Black, J - 32, Y5 + 24 + 24, stringFormat02)

            '----------------------------------------------------------------------------------

            Y5 += 24 + 24 + 32

            .DrawString("3.　標　　高", FONTAP, Brushes.Black, TABSET(2), Y5)
            .DrawString("地盤標高", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
            .DrawString("GH = ", FONTAP, Brushes.Black, J1, Y5 + 24)
            .DrawString(PR(10) & " m", FONTAP, Brushes.Black, J - 32, Y5 + 24, stringFormat02)
            .DrawString("深礎土留め工天端計画高", FONTAP, Brushes.Black, TABSET(3), Y5 + 24 + 24)
            .DrawString("PH = ", FONTAP, Brushes.Black, J1, Y5 + 24 + 24)
            .DrawString(PR(11) & " m", FONTAP, Brushes.Black, J - 32, Y5 + 24 + 24, stringFormat02)

            '----------------------------------------------------------------------------------

            Y5 += 24 + 24 + 32

            .DrawString("4.　土質条件", FONTAP, Brushes.Black, TABSET(2), Y5)

            ' The colon texts start after the width of "土圧強度", so the descriptions in both rows
            ' line up even though the first label is padded with spaces.
            LINE3 = .MeasureString("土圧強度", FONTAP).Width
            .DrawString("土　　  圧", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
            If D(1) = 1 Then
                .DrawString("：静止土圧を用いる。", FONTAP, Brushes.Black, TABSET(3) + LINE3, Y5 + 24)
            Else
                .DrawString("：主動土圧を用いる。", FONTAP, Brushes.Black, TABSET(3) + LINE3, Y5 + 24)
            End If
            .DrawString("土圧強度", FONTAP, Brushes.Black, TABSET(3), Y5 + 24 + 24)
            If D(2) = 1 Then
                ' D(2) = 1 prints that pressure stays constant below 15.00 m. Any other value
                ' prints that it keeps increasing.
                .DrawString("：15.00ｍ以深で一定とする。", FONTAP, Brushes.Black, TABSET(3) + LINE3, Y5 + 24 + 24)
            Else
                .DrawString("：15.00ｍ以降も増加するとする。", FONTAP, Brushes.Black, TABSET(3) + LINE3, Y5 + 24 + 24)
            End If

            '----------------------------------------------------------------------------------

            Y5 += 24 + 24 + 32

            .DrawString("5.　荷　　重", FONTAP, Brushes.Black, TABSET(2), Y5)
            .DrawString("上載荷重", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
            .DrawString("ｑ = ", FONTAP, Brushes.Black, J1, Y5 + 24)
            .DrawString(PR(8) & " kN/m", FONTAP, Brushes.Black, J, Y5 + 24, stringFormat02)
            ' The exponent "2" is drawn in the smaller FONTMP, 2 units above the value row and
            ' centred at J + 4, which turns "kN/m" into kN/m².
            .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 22, stringFormat01)
            .DrawString("その他の荷重", FONTAP, Brushes.Black, TABSET(3), Y5 + 24 + 24)
            .DrawString("ｗ = ", FONTAP, Brushes.Black, J1, Y5 + 24 + 24)
            .DrawString(PR(9) & " kN/m", FONTAP, Brushes.Black, J, Y5 + 24 + 24, stringFormat02)
            .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 24 + 22, stringFormat01)

            '----------------------------------------------------------------------------------

            Y5 += 24 + 24 + 32

            .DrawString("6.　許容応力度", FONTAP, Brushes.Black, TABSET(2), Y5)

            ' Section 6 starts at Y5 = 556, because Y5 begins at 236 and advances 80 after each of
            ' sections 2 to 5.
            If D(0) = 1 Then ' ライナープレートの場合
                ' D(21) = 0 labels the plate SS330, and any other value labels it SPHC.
                If D(21) = 0 Then
                    .DrawString("ライナープレート(SS330)", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
                Else
                    .DrawString("ライナープレート(SPHC)", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
                End If
                .DrawString("σLa = ", FONTAP, Brushes.Black, J1, Y5 + 24)
                .DrawString(PR(25) & " N/mm", FONTAP, Brushes.Black, J, Y5 + 24, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 22, stringFormat01)

            ElseIf D(0) = 2 Then ' モルタルライニングの場合

                .DrawString("モルタルライニングの許容曲げ圧縮応力度", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
                .DrawString("σca = ", FONTAP, Brushes.Black, J1, Y5 + 24)
                .DrawString(PR(28) & " N/mm", FONTAP, Brushes.Black, J, Y5 + 24, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 22, stringFormat01)

                .DrawString("モルタルライニングの許容曲げ引張応力度", FONTAP, Brushes.Black, TABSET(3), Y5 + 24 + 24)
                .DrawString("σta = ", FONTAP, Brushes.Black, J1, Y5 + 24 + 24)
                .DrawString(PR(32) & " N/mm", FONTAP, Brushes.Black, J, Y5 + 24 + 24, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 46, stringFormat01)
                ' Mortar lining and shotcrete print a second stress row, so the cursor moves one
                ' extra row. Y5 becomes 580 here, compared with 556 for liner plate.
                Y5 += 24

            Else ' 吹付けコンクリートの場合

                .DrawString("吹付けコンクリートの許容曲げ圧縮応力度", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
                .DrawString("σca = ", FONTAP, Brushes.Black, J1, Y5 + 24)
                .DrawString(PR(28) & " N/mm", FONTAP, Brushes.Black, J, Y5 + 24, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 22, stringFormat01)

                .DrawString("吹付けコンクリートの許容曲げ引張応力度", FONTAP, Brushes.Black, TABSET(3), Y5 + 24 + 24)
                .DrawString("σta = ", FONTAP, Brushes.Black, J1, Y5 + 24 + 24)
                .DrawString(PR(32) & " N/mm", FONTAP, Brushes.Black, J, Y5 + 24 + 24, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 46, stringFormat01)
                Y5 += 24

            End If

            '----------------------------------------------------------------------------------

            Y5 += 24 + 24

            If D(0) = 1 Then
                ' For liner plate only the ring row is printed, at 604. The cursor then moves 32,
                ' so section 7 starts at 636.
                .DrawString("補強リング(H型鋼：SS400)", FONTAP, Brushes.Black, TABSET(3), Y5)
                .DrawString("σHa = ", FONTAP, Brushes.Black, J1, Y5)
                .DrawString(PR(26) & " N/mm", FONTAP, Brushes.Black, J, Y5, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 - 2, stringFormat01)
                Y5 += 32
            Else

                ' D(26) values 0 and 1 give SD295A and SD295B, and anything else gives SD345. In
                ' this branch the rebar row is at 628 and the ring row at 652, so section 7 starts
                ' at 684.
                If D(26) = 0 Then
                    .DrawString("補強鉄筋(異形棒鋼：SD295A)", FONTAP, Brushes.Black, TABSET(3), Y5)
                ElseIf D(26) = 1 Then
                    .DrawString("補強鉄筋(異形棒鋼：SD295B)", FONTAP, Brushes.Black, TABSET(3), Y5)
                Else
                    .DrawString("補強鉄筋(異形棒鋼：SD345)", FONTAP, Brushes.Black, TABSET(3), Y5)
                End If

                .DrawString("σsa = ", FONTAP, Brushes.Black, J1, Y5)
                .DrawString(PR(30) & " N/mm", FONTAP, Brushes.Black, J, Y5, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 - 2, stringFormat01)

                .DrawString("補強リング(H型鋼：SS400)", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
                .DrawString("σHa = ", FONTAP, Brushes.Black, J1, Y5 + 24)
                .DrawString(PR(26) & " N/mm", FONTAP, Brushes.Black, J, Y5 + 24, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 22, stringFormat01)
                Y5 += 24 + 32

            End If


            '----------------------------------------------------------------------------------

            .DrawString("7.　係　　数", FONTAP, Brushes.Black, TABSET(2), Y5)

            ' The wall modulus is printed at Y5 + 24, and then the cursor advances 48 to the ring
            ' modulus row.
            If D(0) = 1 Then ' ライナープレート

                .DrawString("ライナープレートの弾性係数", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
                .DrawString("Ｅs = ", FONTAP, Brushes.Black, J1, Y5 + 24)
                .DrawString(PR(23) & " N/mm", FONTAP, Brushes.Black, J, Y5 + 24, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 22, stringFormat01)

            ElseIf D(0) = 2 Then ' モルタルライニング

                .DrawString("モルタルライニングの弾性係数", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
                .DrawString("Ｅc = ", FONTAP, Brushes.Black, J1, Y5 + 24)
                .DrawString(PR(27) & " N/mm", FONTAP, Brushes.Black, J, Y5 + 24, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 22, stringFormat01)

            Else ' 吹付けコンクリート

                .DrawString("吹付けコンクリートの弾性係数", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)
                .DrawString("Ｅc = ", FONTAP, Brushes.Black, J1, Y5 + 24)
                .DrawString(PR(27) & " N/mm", FONTAP, Brushes.Black, J, Y5 + 24, stringFormat02)
                .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 + 22, stringFormat01)
            End If

            Y5 += 24 + 24
            .DrawString("補強リングの弾性係数", FONTAP, Brushes.Black, TABSET(3), Y5)
            .DrawString("Ｅs = ", FONTAP, Brushes.Black, J1, Y5)
            ' The ring modulus row prints PR(23), the same value shown as the liner plate modulus
            ' in section 7.
            .DrawString(PR(23) & " N/mm", FONTAP, Brushes.Black, J, Y5, stringFormat02)
            .DrawString("2", FONTMP, Brushes.Black, J + 4, Y5 - 2, stringFormat01)

            '----------------------------------------------------------------------------------

            Y5 += 32

            ' Section 8 starts 32 below the ring modulus row: at 716 for liner plate and 764
            ' otherwise. Its fixed note is one row lower.
            .DrawString("8.　水　　圧", FONTAP, Brushes.Black, TABSET(2), Y5)
            .DrawString("水圧は考慮しない。", FONTAP, Brushes.Black, TABSET(3), Y5 + 24)

            '--------------------------------------------------------------------------------------------------------

            PLANX = 280
            ' The schematic's origin is 56 below the section 8 heading, so PLANY is 772 for liner
            ' plate and 820 for the other two types.
            PLANY = Y5 + 56
            GRAPPATH = GRAPPATH1

            Call VIEW1(e.Graphics)

            ' The caption is centred at x = 380, 232 below PLANY, so it moves down together with
            ' the variable-height sections above it.
            .DrawString("図－1.1　模　式　図", FONTAP, Brushes.Black, 380, PLANY + 232, stringFormat01)

        End With
		
	End Sub

End Class
