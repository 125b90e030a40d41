' Draws report pages onto the Graphics of PrintPage events and handles the form controls that
' change print settings. Each print handler that draws anything first raises the shared page
' counter PNO and then calls PrintArea, PageDate, PageNumber and PageFooter, so those helpers see
' the new count. PrintDocument13 adds a soil-layer table and a layer diagram scaled from the DT
' thicknesses, and in one mode it also adds the active earth pressure formula. The font buttons,
' the list box and the frame-line button each change a setting and then call PageSet. No handler
' sets e.HasMorePages, so each print job ends after one page.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The list box handler sets this from a number read out of the selected item.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Raises PNO and draws only the shared page parts, because the With block is empty.
    ''' </summary>
    Private Sub PrintDocument10_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument10.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        PageDate(e.Graphics)
        PageNumber(e.Graphics)
        PageFooter(e.Graphics)


        With e.Graphics

        End With
    End Sub
    ''' <summary>
    ''' Same page parts as PrintDocument10, with no page-specific content.
    ''' </summary>
    Private Sub PrintDocument11_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument11.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        PageDate(e.Graphics)
        PageNumber(e.Graphics)
        PageFooter(e.Graphics)


        With e.Graphics

        End With
    End Sub
    ''' <summary>
    ''' Same page parts as PrintDocument10, with no page-specific content.
    ''' </summary>
    Private Sub PrintDocument12_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument12.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        PageDate(e.Graphics)
        PageNumber(e.Graphics)
        PageFooter(e.Graphics)
        With e.Graphics

        End With
    End Sub

    ''' <summary>
    ''' Draws the layer data page: a table whose width depends on D(1), the formula block in the
    ''' non-1 case, and then the layer diagram.
    ''' </summary>
    Private Sub PrintDocument13_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument13.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        PageDate(e.Graphics)
        PageNumber(e.Graphics)
        PageFooter(e.Graphics)

        With e.Graphics
            ' Tab stops run 16 px apart from 100 to 164; only TABSET(2) = 132 is used below, for
            ' the title.
            TABSET(0) = 100
            TABSET(1) = 116
            TABSET(2) = 132
            TABSET(3) = 148
            TABSET(4) = 164

            ' Str$ puts a leading space before a non-negative number; y 1100 places it near the
            ' bottom of the page.
            .DrawString(Str$(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("9.  各地層別地質データ", FONTAP, Brushes.Black, TABSET(2), 100)
            ' Both branches assign J2 = D(9) again, and they overwrite J3 before using it.
            J2 = D(9) + 0
            J3 = 221
            Y5 = 120
            ' When D(1) = 1, the table has five columns with a Ks column and no friction angle or
            ' cohesion, and no formula is drawn; any other value gives seven columns plus the KA
            ' formula.
            If D(1) = 1 Then
                .DrawLine(Pens.Black, 196, Y5, 628, Y5)
                J3 = Y5 + 40
                J2 = D(9)
                ' The header band is 40 px tall, and the loop draws D(9)+1 rules 24 px apart; for
                ' example, D(9)=3 puts rules at 160, 184, 208 and 232, leaving J4 = 232.
                For I = 0 To J2
                    J4 = J3 + I * 24
                    .DrawLine(Pens.Black, 196, J4, 628, J4)
                Next I
                ' The vertical borders reuse the J4 left by the loop, so they must come after it
                ' to reach the last row.
                .DrawLine(Pens.Black, 196, Y5, 196, J4)
                .DrawLine(Pens.Black, 260, Y5, 260, J4)
                .DrawLine(Pens.Black, 348, Y5, 348, J4)
                .DrawLine(Pens.Black, 436, Y5, 436, J4)
                .DrawLine(Pens.Black, 532, Y5, 532, J4)
                .DrawLine(Pens.Black, 628, Y5, 628, J4)

                ' Each header x is the midpoint of its column, for example 228 halfway between
                ' borders 196 and 260.
                .DrawString("層番号", FONTAP, Brushes.Black, 228, Y5 + 13, stringFormat01)
                .DrawString("層厚", FONTAP, Brushes.Black, 304, Y5 + 3, stringFormat01)
                .DrawString("土質名称", FONTAP, Brushes.Black, 392, Y5 + 13, stringFormat01)
                .DrawString("単位重量", FONTAP, Brushes.Black, 484, Y5 + 3, stringFormat01)
                .DrawString("静止土圧係数", FONTAP, Brushes.Black, 580, Y5 + 3, stringFormat01)
                .DrawString("hi(ｍ)", FONTAP, Brushes.Black, 304, Y5 + 23, stringFormat01)
                .DrawString("γi(kN/m  )", FONTAP, Brushes.Black, 484, Y5 + 23, stringFormat01)
                ' The exponent is drawn in the smaller FONTMP font into the blank left in "kN/m
                ' ".
                .DrawString("3", FONTMP, Brushes.Black, 520, Y5 + 21, stringFormat01)
                .DrawString("Ks", FONTAP, Brushes.Black, 580, Y5 + 23, stringFormat01)

                ' Data rows begin 3 px below the header rule at Y5+40.
                J5 = Y5 + 43
                ' PR is read in blocks of 10 per layer starting at 110: the layer with I=1 uses
                ' PR(120) for thickness, PR(122) for unit weight and PR(123) for the last column.
                J6 = 110
                For I = 0 To J2 - 1
                    ' DT(I, 1) is the index into SOIL for this layer's soil name.
                    J9 = DT(I, 1)
                    .DrawString("第" & CStr(I + 1) & "層", FONTAP, Brushes.Black, 228, J5, stringFormat01)
                    ' Numeric values are drawn at x = right border − 4 (348 − 4) with
                    ' stringFormat02.
                    .DrawString(PR(J6), FONTAP, Brushes.Black, 344, J5, stringFormat02)
                    .DrawString(SOIL(J9), FONTAP, Brushes.Black, 392, J5, stringFormat01)
                    .DrawString(PR(J6 + 2), FONTAP, Brushes.Black, 528, J5, stringFormat02)
                    .DrawString(PR(J6 + 3), FONTAP, Brushes.Black, 624, J5, stringFormat02)
                    J6 = J6 + 10
                    J5 = J5 + 24
                Next I
            Else
                ' Eight borders make seven columns, and rows here are 20 px tall instead of 24.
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

                .DrawString("層番号", FONTAP, Brushes.Black, 132, Y5 + 13, stringFormat01)
                .DrawString("層厚", FONTAP, Brushes.Black, 208, Y5 + 3, stringFormat01)
                .DrawString("土質名称", FONTAP, Brushes.Black, 296, Y5 + 13, stringFormat01)
                .DrawString("単位重量", FONTAP, Brushes.Black, 388, Y5 + 3, stringFormat01)
                .DrawString("内部摩擦角", FONTAP, Brushes.Black, 484, Y5 + 3, stringFormat01)
                .DrawString("粘着力", FONTAP, Brushes.Black, 580, Y5 + 3, stringFormat01)
                .DrawString("土圧係数", FONTAP, Brushes.Black, 676, Y5 + 3, stringFormat01)
                .DrawString("hi(ｍ)", FONTAP, Brushes.Black, 208, Y5 + 23, stringFormat01)
                .DrawString("γi(kN/m  )", FONTAP, Brushes.Black, 388, Y5 + 23, stringFormat01)
                .DrawString("3", FONTMP, Brushes.Black, 420, Y5 + 21, stringFormat01)
                .DrawString("φi(度)", FONTAP, Brushes.Black, 484, Y5 + 23, stringFormat01)
                .DrawString("Ｃi(kN/m  )", FONTAP, Brushes.Black, 580, Y5 + 23, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, 612, Y5 + 21, stringFormat01)

                .DrawString("KA", FONTAP, Brushes.Black, 676, Y5 + 23, stringFormat01)

                J5 = Y5 + 43
                J6 = 110
                For I = 0 To J2 - 1
                    J9 = DT(I, 1)
                    .DrawString("第" & CStr(I + 1) & "層", FONTAP, Brushes.Black, 132, J5, stringFormat01)
                    .DrawString(PR(J6), FONTAP, Brushes.Black, 248, J5, stringFormat02)
                    .DrawString(SOIL(J9), FONTAP, Brushes.Black, 296, J5, stringFormat01)
                    .DrawString(PR(J6 + 2), FONTAP, Brushes.Black, 432, J5, stringFormat02)
                    ' In this layout, offset +4 goes under φ, +5 under cohesion and +3 under KA.
                    .DrawString(PR(J6 + 4), FONTAP, Brushes.Black, 528, J5, stringFormat02)
                    .DrawString(PR(J6 + 5), FONTAP, Brushes.Black, 624, J5, stringFormat02)
                    .DrawString(PR(J6 + 3), FONTAP, Brushes.Black, 720, J5, stringFormat02)
                    J6 = J6 + 10
                    J5 = J5 + 20
                Next I

                ' 主働土圧係数の計算
                Y5 = J5 + 20
                .DrawString("　　 主働土圧係数の計算", FONTAP, Brushes.Black, 196, Y5)
                ' The width of the longest caption sets J1, the x where every value after the
                ' captions starts, so all the values line up.
                LINE1 = .MeasureString("      壁体背面と鉛直面との角度 ", FONTAP).Width
                LINE2 = CInt(.MeasureString(PTEXT(1) & " 度" & BSE2, FONTAP).Width + 16)
                J = 116 + LINE1 + LINE2
                J1 = 116 + LINE1
                Y5 = Y5 + 20
                .DrawString("      背面土の内部摩擦角", FONTAP, Brushes.Black, 116, Y5)
                .DrawString("φ = 各土層別", FONTAP, Brushes.Black, J1, Y5)
                .DrawString("      背面土傾斜角", FONTAP, Brushes.Black, 116, Y5 + 20)
                .DrawString("β = 0.000 度", FONTAP, Brushes.Black, J1, Y5 + 20)
                .DrawString("      壁体背面と鉛直面との角度", FONTAP, Brushes.Black, 116, Y5 + 40)
                .DrawString("α = 0.000 度", FONTAP, Brushes.Black, J1, Y5 + 40)
                .DrawString("      背面土と壁面との摩擦角", FONTAP, Brushes.Black, 116, Y5 + 60)
                .DrawString("δ = 0.000 度", FONTAP, Brushes.Black, J1, Y5 + 60)

                X5 = 188
                Y5 = Y5 + 80
                ' Each formula piece is measured in FONTAP so that fraction bars, exponents and
                ' the root sign follow the rendered text for whatever font is chosen; LINE6 is the
                ' width of "K ＝", the offset of everything to its right.
                LINE1 = .MeasureString("cos α・cos(α＋δ)｛１＋　 cos(α＋δ)・cos(α－β) ｝ ", FONTAP).Width
                LINE2 = .MeasureString("cos ", FONTAP).Width
                LINE3 = .MeasureString("cos (φ－α)", FONTAP).Width
                LINE4 = .MeasureString("cos α・cos(α＋δ)｛１＋ 　", FONTAP).Width
                LINE5 = .MeasureString("cos α・cos(α＋δ)｛１＋　 sin(φ＋δ)・sin(φ－β)", FONTAP).Width
                LINE6 = .MeasureString("K  ＝ ", FONTAP).Width
                LINE7 = .MeasureString("sin(φ＋δ)・sin(φ－β)", FONTAP).Width
                LINE8 = .MeasureString("cos(α＋δ)・cos(α－β)", FONTAP).Width

                ' The numerator is centred over the outer fraction bar; its "2" sits just after
                ' "cos", found from the LINE3 and LINE2 widths.
                .DrawString("cos  (φ－α)", FONTAP, Brushes.Black, X5 + LINE6 + LINE1 / 2, Y5, stringFormat01)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE6 + LINE1 / 2 - LINE3 / 2 + LINE2 - 6, Y5 - 4)
                ' The outer fraction bar is at Y5+16 and is exactly LINE1 wide.
                .DrawLine(Pens.Black, X5 + LINE6, Y5 + 16, X5 + LINE6 + LINE1, Y5 + 16)

                .DrawString("K  ＝ ", FONTAP, Brushes.Black, X5, Y5 + 8)
                .DrawString("A", FONTMP, Brushes.Black, X5 + 12, Y5 + 12)

                ' The inner fraction starts LINE4 into the denominator, and its numerator is
                ' centred over the LINE8 width of its own denominator.
                .DrawString("sin(φ＋δ)・sin(φ－β)", FONTAP, Brushes.Black, X5 + LINE6 + LINE4 + LINE8 / 2, Y5 + 20, stringFormat01)
                .DrawString("cos α・cos(α＋δ)｛１＋ ", FONTAP, Brushes.Black, X5 + LINE6, Y5 + 28)
                .DrawString("｝", FONTAP, Brushes.Black, X5 + LINE6 + LINE5 + 0, Y5 + 28)
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE6 + LINE2 - 2, Y5 + 24)
                .DrawLine(Pens.Black, X5 + LINE6 + LINE4, Y5 + 36, X5 + LINE6 + LINE5 - 4, Y5 + 36)
                .DrawString("cos(α＋δ)・cos(α－β)", FONTAP, Brushes.Black, X5 + LINE6 + LINE4, Y5 + 36)
                ' This "2" is the exponent on the closing brace, 12 px in from the end of the
                ' outer bar.
                .DrawString("2", FONTMP, Brushes.Black, X5 + LINE6 + LINE1 - 12, Y5 + 16)

                ' The root sign starts 12 px left of the inner fraction: a short tick down to
                ' Y5+52, a stroke up to Y5+18, then an overbar LINE8+10 wide.
                X6 = X5 + LINE6 + LINE4 - 12
                .DrawLine(Pens.Black, X6, Y5 + 48, X6 + 4, Y5 + 52)
                .DrawLine(Pens.Black, X6 + 4, Y5 + 52, X6 + 8, Y5 + 18)
                .DrawLine(Pens.Black, X6 + 8, Y5 + 18, X6 + LINE8 + 10, Y5 + 18)

            End If
            ' These are the diagram's x positions: layer lines from 120 to 720, the thickness
            ' dimension at 480, surface hatching from 300, layer labels ending at 240 and soil
            ' names from 500.
            VIEWX(0) = 120
            VIEWX(1) = 720
            VIEWX(2) = 480
            VIEWX(3) = 300
            VIEWX(4) = 240
            VIEWX(5) = 500
            ' The diagram's top is placed below the table, at 32 px per layer when D(1) = 1 and 20
            ' px per layer plus room for the formula otherwise. Y2 converts metres to pixels: with
            ' L11 = 10 and D(1) = 1, Y2 = 40, so a 2.5 m layer is 100 px tall. A zero L11 gives no
            ' usable scale.
            If D(1) = 1 Then
                VIEWY(0) = 180 + D(9) * 32
                Y2 = 400 / L11
            Else
                VIEWY(0) = 460 + D(9) * 20
                Y2 = 340 / L11
            End If
            I1 = D(9)
            I2 = D(9) + 1
            VIEWY(1) = VIEWY(0)
            ' The boundaries are cumulative: each one lies below the previous one by its layer's
            ' thickness times Y2.
            For I = 1 To I1
                VIEWY(I) = VIEWY(I - 1) + Y2 * DT(I - 1, 0)
            Next I
            For I = 0 To I1
                .DrawLine(Pens.Black, VIEWX(0), VIEWY(I), VIEWX(1), VIEWY(I))
            Next
            ' There are 31 short diagonal strokes, each 4 px wide, along the ground surface from x
            ' 310 to 434.
            For I = 0 To 30
                .DrawLine(Pens.Black, VIEWX(3) + 10 + I * 4, VIEWY(0) + 8, VIEWX(3) + 10 + (I + 1) * 4, VIEWY(0))
            Next
            ' There are 141 strokes of the same size along the lowest boundary, from x 130 to 694.
            For I = 0 To 140
                .DrawLine(Pens.Black, VIEWX(0) + 10 + I * 4, VIEWY(I1) + 8, VIEWX(0) + 10 + (I + 1) * 4, VIEWY(I1))
            Next
            ' X1 and Y1 are the arrowhead half-width and length for the thickness dimension lines.
            X1 = 2
            Y1 = 4
            ' Each layer gets a vertical dimension line with arrowheads pointing inward at both
            ' ends.
            For I = 0 To I1 - 1
                .DrawLine(Pens.Black, VIEWX(2), VIEWY(I), VIEWX(2), VIEWY(I + 1))
                .DrawLine(Pens.Black, VIEWX(2), VIEWY(I), VIEWX(2) - X1, VIEWY(I) + Y1)
                .DrawLine(Pens.Black, VIEWX(2), VIEWY(I), VIEWX(2) + X1, VIEWY(I) + Y1)
                .DrawLine(Pens.Black, VIEWX(2), VIEWY(I + 1), VIEWX(2) - X1, VIEWY(I + 1) - Y1)
                .DrawLine(Pens.Black, VIEWX(2), VIEWY(I + 1), VIEWX(2) + X1, VIEWY(I + 1) - Y1)
                ' The thickness is shown with thousands separators and three decimals, for example
                ' 1234.5 → "1,234.500".
                DAT1 = Format$(DT(I, 0), "###,##0.000")
                J9 = DT(I, 1)
                ' Subtracting 8 from the midpoint of the layer's two boundaries centres the text
                ' height in the layer.
                .DrawString("層厚：h=" & DAT1 & "m", FONTAP, Brushes.Black, VIEWX(2), (VIEWY(I) + VIEWY(I + 1)) / 2 - 8, stringFormat02)
                .DrawString(SOIL(J9), FONTAP, Brushes.Black, VIEWX(5), (VIEWY(I) + VIEWY(I + 1)) / 2 - 8)
                .DrawString("第" & CStr(I + 1) & "層", FONTAP, Brushes.Black, VIEWX(4), (VIEWY(I) + VIEWY(I + 1)) / 2 - 8, stringFormat02)

            Next I
            ' The caption sits 28 px below the lowest boundary, centred on x 420.
            .DrawString("図－1.1.2　地層図", FONTAP, Brushes.Black, 420, VIEWY(I1) + 28, stringFormat01)
        End With
    End Sub


    ''' <summary>
    ''' Draws nothing and leaves PNO unchanged, so a page from this document prints blank without
    ''' advancing the count.
    ''' </summary>
    Private Sub PrintDocument14_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument14.PrintPage

    End Sub


    Private Sub PrintDocument15_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument15.PrintPage

    End Sub


    Private Sub PrintDocument16_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument16.PrintPage

    End Sub

    Private Sub PrintDocument17_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument17.PrintPage

    End Sub

    Private Sub PrintDocument18_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument18.PrintPage

    End Sub

    ''' <summary>
    ''' Same page parts as PrintDocument10, with no page-specific content.
    ''' </summary>
    Private Sub PrintDocument19_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument19.PrintPage
        PNO = PNO + 1
        PrintArea(e.Graphics)
        PageDate(e.Graphics)
        PageNumber(e.Graphics)
        PageFooter(e.Graphics)
        With e.Graphics


        End With
    End Sub

    Private Sub PrintDocument20_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument20.PrintPage

    End Sub

    Private Sub PrintDocument21_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument21.PrintPage

    End Sub

    Private Sub PrintDocument22_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument22.PrintPage

    End Sub

    Private Sub PrintDocument23_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument23.PrintPage

    End Sub

    ''' <summary>
    ''' Each tick resets the date picker to today's date, which overwrites any date the user picked
    ''' since the last tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        DateTimePickerA.Value = Today()
    End Sub

    ''' <summary>
    ''' The two Try blocks are separate, so PageSet still runs if the dialog throws. PageSet also
    ''' runs whether the dialog closed with OK or Cancel.
    ''' </summary>
    Private Sub ButtonFA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFA.Click
        Try

            FontDialogA.ShowEffects = True
            FontDialogA.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try

            PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonFB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFB.Click
        Try

            FontDialogB.ShowEffects = True
            FontDialogB.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try

            PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ButtonFC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFC.Click
        Try

            FontDialogC.ShowEffects = True
            FontDialogC.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try

            PageSet()
            Me.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CheckBoxA_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxA.CheckedChanged

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Val reads the leading digits of the first two characters, for example "12 …" → 12, and a
        ' non-numeric start gives 0. NumericUpDown throws if the result falls outside its
        ' Minimum–Maximum range.
        NumericUpDown1.Value = Val(Strings.Left(ListBox1.SelectedItem, 2))
        PageSet()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Yes stores 1 in WAKUSEN and No stores 2; PageSet then applies the choice.
        Msg = MsgBox("枠線有り", MsgBoxStyle.YesNo, "枠線の有無")
        If Msg = MsgBoxResult.Yes Then
            WAKUSEN = 1
        Else
            WAKUSEN = 2
        End If
        PageSet()
    End Sub

End Class
