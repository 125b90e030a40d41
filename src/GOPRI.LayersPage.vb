' Draws one printed report page of soil-layer data: a layer table and a scaled cross-section. The
' handler bumps the PNO counter and calls the shared page-frame routines before drawing its own
' content. The number of layers comes from D(9), each layer's thickness and soil index from DT,
' and the printed values from PR in blocks of ten starting at index 110. D(1) picks the layout:
' when it is 1, a five-column table ending in Ks is drawn; otherwise a seven-column table with φ,
' c and KA is drawn, followed by the Coulomb active-pressure formula. All positions are fixed page
' units, except the formula pieces, whose offsets come from MeasureString widths so they line up.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class GOPRI
	Inherits System.Windows.Forms.Form
	
	Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
		PNO = PNO + 1
		PrintArea(e.Graphics)
		PageDate(e.Graphics)
		PageNumber(e.Graphics)
		PageFooter(e.Graphics)
		With e.Graphics
			' The tab stops are 16 units apart starting at 100; here only TABSET(2)=132 is used,
			' as the heading's x.
			TABSET(0) = 100
			TABSET(1) = 116
			TABSET(2) = 132
			TABSET(3) = 148
			TABSET(4) = 164
			' ページ番号入力
			.DrawString(Str(BPNON), FONTAP, System.Drawing.Brushes.Black, 20, 1100)
			' 文章入力
			.DrawString("9.  各地層別地質データ", FONTAP, System.Drawing.Brushes.Black, TABSET(2), 100)
			J2 = D(9)
			J3 = 221
			Y5 = 140
			If D(1) = 1 Then
				' The table spans x 196–628, with a 40-unit header band from Y5 and one 24-unit
				' row per layer. The loop draws D(9)+1 rules, so J4 ends at the bottom edge, which
				' the vertical borders below reuse; e.g. D(9)=3 gives J4 = 140+40+72 = 252.
				.DrawLine(Pens.Black, 196, Y5, 628, Y5)
				J3 = Y5 + 40
				J2 = D(9)
				For I = 0 To J2
					J4 = J3 + I * 24
					.DrawLine(Pens.Black, 196, J4, 628, J4)
				Next I
				.DrawLine(Pens.Black, 196, Y5, 196, J4)
				.DrawLine(Pens.Black, 260, Y5, 260, J4)
				.DrawLine(Pens.Black, 348, Y5, 348, J4)
				.DrawLine(Pens.Black, 436, Y5, 436, J4)
				.DrawLine(Pens.Black, 532, Y5, 532, J4)
				.DrawLine(Pens.Black, 628, Y5, 628, J4)
				' Header labels sit at column midpoints (228 is midway between 196 and 260).
				' Two-line headers put the name at Y5+3 and the unit at Y5+23; single-line headers
				' sit at Y5+13.
				.DrawString("層番号", FONTAP, System.Drawing.Brushes.Black, 228, Y5 + 13, stringFormat01)
				.DrawString("層厚", FONTAP, System.Drawing.Brushes.Black, 304, Y5 + 3, stringFormat01)
				.DrawString("土質名称", FONTAP, System.Drawing.Brushes.Black, 392, Y5 + 13, stringFormat01)
				.DrawString("単位重量", FONTAP, System.Drawing.Brushes.Black, 484, Y5 + 3, stringFormat01)
				.DrawString("土圧係数", FONTAP, System.Drawing.Brushes.Black, 580, Y5 + 3, stringFormat01)
				.DrawString("hi(ｍ)", FONTAP, System.Drawing.Brushes.Black, 304, Y5 + 23, stringFormat01)
				.DrawString("γi(kN/m  )", FONTAP, System.Drawing.Brushes.Black, 484, Y5 + 23, stringFormat01)
				' The cubic exponent is a separate small-font "3" placed over the blank gap left
				' inside "kN/m  ".
				.DrawString("3", FONTMP, System.Drawing.Brushes.Black, 512, Y5 + 21, stringFormat01)
				.DrawString("Ks", FONTAP, System.Drawing.Brushes.Black, 580, Y5 + 23, stringFormat01)
				J5 = Y5 + 43
				J6 = 110
				' Each layer reads a block of ten PR entries from 110: offset 0 is thickness, +2
				' unit weight, +3 the pressure coefficient. Numbers go 4 units left of each
				' column's right border with stringFormat02, and the soil name comes from SOIL
				' indexed by DT(I,1).
				For I = 0 To J2 - 1
					J9 = DT(I, 1)
					.DrawString("第" & I + 1 & "層", FONTAP, System.Drawing.Brushes.Black, 228, J5, stringFormat01)
					.DrawString(PR(J6), FONTAP, System.Drawing.Brushes.Black, 344, J5, stringFormat02)
					.DrawString(SOIL(J9), FONTAP, System.Drawing.Brushes.Black, 392, J5, stringFormat01)
					.DrawString(PR(J6 + 2), FONTAP, System.Drawing.Brushes.Black, 528, J5, stringFormat02)
					.DrawString(PR(J6 + 3), FONTAP, System.Drawing.Brushes.Black, 624, J5, stringFormat02)
					J6 = J6 + 10
					J5 = J5 + 24
				Next I
			Else
				' This is the wider table, x 100–724 with 20-unit rows. It adds friction angle (PR
				' offset +4) and cohesion (+5) columns before the coefficient column, which still
				' reads offset +3.
				.DrawLine(Pens.Black, 100, Y5, 724, Y5)
				J3 = Y5 + 40
				J2 = D(9)
				For I = 0 To J2
					J4 = J3 + I * 20
					.DrawLine(Pens.Black, 100, J4, 724, J4)
				Next I
				.DrawLine(Pens.Black, 100, Y5, 100, J4)
				.DrawLine(Pens.Black, 164, Y5, 164, J4)
				.DrawLine(Pens.Black, 252, Y5, 252, J4)
				.DrawLine(Pens.Black, 340, Y5, 340, J4)
				.DrawLine(Pens.Black, 436, Y5, 436, J4)
				.DrawLine(Pens.Black, 532, Y5, 532, J4)
				.DrawLine(Pens.Black, 628, Y5, 628, J4)
				.DrawLine(Pens.Black, 724, Y5, 724, J4)
				.DrawString("層番号", FONTAP, System.Drawing.Brushes.Black, 132, Y5 + 13, stringFormat01)
				.DrawString("層厚", FONTAP, System.Drawing.Brushes.Black, 208, Y5 + 3, stringFormat01)
				.DrawString("土質名称", FONTAP, System.Drawing.Brushes.Black, 296, Y5 + 13, stringFormat01)
				.DrawString("単位重量", FONTAP, System.Drawing.Brushes.Black, 388, Y5 + 3, stringFormat01)
				.DrawString("内部摩擦角", FONTAP, System.Drawing.Brushes.Black, 484, Y5 + 3, stringFormat01)
				.DrawString("粘着力", FONTAP, System.Drawing.Brushes.Black, 580, Y5 + 3, stringFormat01)
				.DrawString("土圧係数", FONTAP, System.Drawing.Brushes.Black, 676, Y5 + 3, stringFormat01)
				.DrawString("hi(ｍ)", FONTAP, System.Drawing.Brushes.Black, 208, Y5 + 23, stringFormat01)
				.DrawString("γi(kN/m  )", FONTAP, System.Drawing.Brushes.Black, 388, Y5 + 23, stringFormat01)
				.DrawString("3", FONTMP, System.Drawing.Brushes.Black, 416, Y5 + 21, stringFormat01)
				.DrawString("φi(度)", FONTAP, System.Drawing.Brushes.Black, 484, Y5 + 23, stringFormat01)
				.DrawString("Ｃi(kN/m  )", FONTAP, System.Drawing.Brushes.Black, 580, Y5 + 23, stringFormat01)
				.DrawString("2", FONTMP, System.Drawing.Brushes.Black, 604, Y5 + 21, stringFormat01)
				.DrawString("KA", FONTAP, System.Drawing.Brushes.Black, 676, Y5 + 23, stringFormat01)
				J5 = Y5 + 43
				J6 = 110
				For I = 0 To J2 - 1
					J9 = DT(I, 1)
					.DrawString("第" & I + 1 & "層", FONTAP, System.Drawing.Brushes.Black, 132, J5, stringFormat01)
					.DrawString(PR(J6), FONTAP, System.Drawing.Brushes.Black, 248, J5, stringFormat02)
					.DrawString(SOIL(J9), FONTAP, System.Drawing.Brushes.Black, 296, J5, stringFormat01)
					.DrawString(PR(J6 + 2), FONTAP, System.Drawing.Brushes.Black, 432, J5, stringFormat02)
					.DrawString(PR(J6 + 4), FONTAP, System.Drawing.Brushes.Black, 528, J5, stringFormat02)
					.DrawString(PR(J6 + 5), FONTAP, System.Drawing.Brushes.Black, 624, J5, stringFormat02)
					.DrawString(PR(J6 + 3), FONTAP, System.Drawing.Brushes.Black, 720, J5, stringFormat02)
					J6 = J6 + 10
					J5 = J5 + 20
				Next I
				'土圧係数孔計算====================================================
				Y5 = J5 + 32
				' The formula block starts 32 units below the last row's text line, and
				' ChrW(12288) is a full-width space indenting the heading. J1 puts the value
				' column one measured label width to the right of x 116.
				.DrawString(ChrW(12288) & "主働土圧係数の計算", FONTAP, System.Drawing.Brushes.Black, 116, Y5)
				LINE1 = .MeasureString("      壁体背面と鉛直面との角度 ", FONTAP).Width
				LINE2 = .MeasureString(PTEXT(1) & " 度" & BSE2, FONTAP).Width + 16
				J = 116 + LINE1 + LINE2
				J1 = 116 + LINE1
				Y5 = Y5 + 24
				.DrawString("      背面土の内部摩擦角", FONTAP, System.Drawing.Brushes.Black, 116, Y5)
				.DrawString("φ = 各土層別", FONTAP, System.Drawing.Brushes.Black, J1, Y5)
				.DrawString("      背面土傾斜角", FONTAP, System.Drawing.Brushes.Black, 116, Y5 + 20)
				' β, α and δ are printed as fixed 0.000 text, not read from PR.
				.DrawString("β = 0.000 度", FONTAP, System.Drawing.Brushes.Black, J1, Y5 + 20)
				.DrawString("      壁体背面と鉛直面との角度", FONTAP, System.Drawing.Brushes.Black, 116, Y5 + 40)
				.DrawString("α = 0.000 度", FONTAP, System.Drawing.Brushes.Black, J1, Y5 + 40)
				.DrawString("      背面土と壁面との摩擦角", FONTAP, System.Drawing.Brushes.Black, 116, Y5 + 60)
				.DrawString("δ = 0.000 度", FONTAP, System.Drawing.Brushes.Black, J1, Y5 + 60)
				X5 = 188
				Y5 = Y5 + 92
				' These widths lay out KA = cos²(φ−α) / [cos
				' α·cos(α+δ){1+√(sin(φ+δ)sin(φ−β)/(cos(α+δ)cos(α−β)))}²]. LINE6 is the "K ＝"
				' prefix, LINE1 the whole denominator and so the main fraction bar, LINE4 the text
				' before the root, and LINE8 the inner denominator.
				LINE1 = .MeasureString("cos α・cos(α＋δ)｛１＋　 cos(α＋δ)・cos(α－β) ｝ ", FONTAP).Width
				LINE2 = .MeasureString("cos ", FONTAP).Width
				LINE3 = .MeasureString("cos (φ－α)", FONTAP).Width
				LINE4 = .MeasureString("cos α・cos(α＋δ)｛１＋ 　", FONTAP).Width
				LINE5 = .MeasureString("cos α・cos(α＋δ)｛１＋　 sin(φ＋δ)・sin(φ－β)", FONTAP).Width
				LINE6 = .MeasureString("K  ＝ ", FONTAP).Width
				LINE7 = .MeasureString("sin(φ＋δ)・sin(φ－β)", FONTAP).Width
				LINE8 = .MeasureString("cos(α＋δ)・cos(α－β)", FONTAP).Width
				.DrawString("cos  (φ－α)", FONTAP, System.Drawing.Brushes.Black, X5 + LINE6 + LINE1 / 2, Y5, stringFormat01)
				' The numerator's left edge is estimated as its centre minus half the width of
				' "cos (φ－α)"; adding the width of "cos " places the exponent just after "cos".
				.DrawString("2", FONTMP, System.Drawing.Brushes.Black, X5 + LINE6 + LINE1 / 2 - LINE3 / 2 + LINE2 - 6, Y5 - 4)
				.DrawLine(Pens.Black, X5 + LINE6, Y5 + 16, X5 + LINE6 + LINE1, Y5 + 16)
				.DrawString("K  ＝ ", FONTAP, System.Drawing.Brushes.Black, X5, Y5 + 8)
				.DrawString("A", FONTMP, System.Drawing.Brushes.Black, X5 + 12, Y5 + 12)
				.DrawString("sin(φ＋δ)・sin(φ－β)", FONTAP, System.Drawing.Brushes.Black, X5 + LINE6 + LINE4 + LINE8 / 2, Y5 + 20, stringFormat01)
				.DrawString("cos α・cos(α＋δ)｛１＋ ", FONTAP, System.Drawing.Brushes.Black, X5 + LINE6, Y5 + 28)
				.DrawString("｝", FONTAP, System.Drawing.Brushes.Black, X5 + LINE6 + LINE5 + 0, Y5 + 28)
				.DrawString("2", FONTMP, System.Drawing.Brushes.Black, X5 + LINE6 + LINE2 - 3, Y5 + 24)
				' The inner fraction bar runs from where the root starts to 4 units short of the
				' closing brace at LINE5.
				.DrawLine(Pens.Black, X5 + LINE6 + LINE4, Y5 + 36, X5 + LINE6 + LINE5 - 4, Y5 + 36)
				.DrawString("cos(α＋δ)・cos(α－β)", FONTAP, System.Drawing.Brushes.Black, X5 + LINE6 + LINE4, Y5 + 36)
				.DrawString("2", FONTMP, System.Drawing.Brushes.Black, X5 + LINE6 + LINE1 - 12, Y5 + 16)
				' The radical sign is built from three strokes: a short tick down to Y5+52, a rise
				' to Y5+18, then an overbar as long as the inner denominator plus 10.
				X6 = X5 + LINE6 + LINE4 - 12
				.DrawLine(Pens.Black, X6, Y5 + 48, X6 + 4, Y5 + 52)
				.DrawLine(Pens.Black, X6 + 4, Y5 + 52, X6 + 8, Y5 + 18)
				.DrawLine(Pens.Black, X6 + 8, Y5 + 18, X6 + LINE8 + 10, Y5 + 18)
			End If
			VIEWX(0) = 120
			VIEWX(1) = 720
			VIEWX(2) = 480 ' 左地下水位線
			VIEWX(3) = 300
			VIEWX(4) = 240 ' 層番号
			VIEWX(5) = 500 ' 土質名
			' The section starts below the table, lowered 32 units per layer. Y2 scales depth so
			' that L11 spans 380 units (or 320), which also fixes where the caption at the end
			' lands.
			If D(1) = 1 Then
				VIEWY(0) = 200 + D(9) * 32
				Y2 = 380 / L11
			Else
				VIEWY(0) = 420 + D(9) * 32
				Y2 = 320 / L11
			End If
			I1 = D(9) : I2 = D(9) + 1
			VIEWY(1) = VIEWY(0)
			' VIEWY(I) is the cumulative boundary position; e.g. VIEWY(0)=264 with L11=10 gives
			' Y2=38, and a 4 m first layer puts VIEWY(1) at 264+152=416.
			For I = 1 To I1
				VIEWY(I) = VIEWY(I - 1) + Y2 * DT(I - 1, 0)
			Next I
			For I = 0 To I1
				.DrawLine(Pens.Black, VIEWX(0), VIEWY(I), VIEWX(1), VIEWY(I))
			Next I
			' 31 short diagonal strokes, 4 units apart from x 310 to 434, hatch the top line.
			For I = 0 To 30
				.DrawLine(Pens.Black, VIEWX(3) + 10 + I * 4, VIEWY(0) + 8, VIEWX(3) + 10 + (I + 1) * 4, VIEWY(0))
			Next I


			' 141 strokes from x 130 to 694 hatch under the last boundary VIEWY(I1).
			For I = 0 To 140
				.DrawLine(Pens.Black, VIEWX(0) + 10 + I * 4, VIEWY(I1) + 8, VIEWX(0) + 10 + (I + 1) * 4, VIEWY(I1))
			Next I
			X1 = 2 : Y1 = 4
			'左地下水面
			For I = 0 To I1 - 1
				' A vertical line at x 480 spans each layer, with arrowheads 2 wide and 4 deep
				' (X1, Y1) pointing at both of its boundaries.
				.DrawLine(Pens.Black, VIEWX(2), VIEWY(I), VIEWX(2), VIEWY(I + 1)) : .DrawLine(Pens.Black, VIEWX(2), VIEWY(I), VIEWX(2) - X1, VIEWY(I) + Y1) : .DrawLine(Pens.Black, VIEWX(2), VIEWY(I), VIEWX(2) + X1, VIEWY(I) + Y1) : .DrawLine(Pens.Black, VIEWX(2), VIEWY(I + 1), VIEWX(2) - X1, VIEWY(I + 1) - Y1) : .DrawLine(Pens.Black, VIEWX(2), VIEWY(I + 1), VIEWX(2) + X1, VIEWY(I + 1) - Y1)
				' The format gives three decimals with thousands grouping, e.g. 1234.5 becomes
				' "1,234.500".
				DAT1 = Format(DT(I, 0), "###,##0.000")
				J9 = DT(I, 1)
				' All three labels share the layer's mid-depth minus 8, so they sit on one line
				' between the layer's boundaries.
				.DrawString("層厚：h=" & DAT1 & "m", FONTAP, System.Drawing.Brushes.Black, VIEWX(2), (VIEWY(I) + VIEWY(I + 1)) / 2 - 8, stringFormat02)
				.DrawString(SOIL(J9), FONTAP, System.Drawing.Brushes.Black, VIEWX(5), (VIEWY(I) + VIEWY(I + 1)) / 2 - 8)
				.DrawString("第" & I + 1 & "層", FONTAP, System.Drawing.Brushes.Black, VIEWX(4), (VIEWY(I) + VIEWY(I + 1)) / 2 - 8, stringFormat02)
			Next I
			' Y2*L11 always equals 380 or 320, so the caption sits a fixed 28 units below the
			' scaled section height whatever the individual thicknesses.
			.DrawString("図－1.2　地質図", FONTAP, System.Drawing.Brushes.Black, 420, VIEWY(0) + Y2 * L11 + 28, stringFormat01)
		End With

	End Sub
End Class
