' Prints one report page that tabulates each design section's depth and member sizes, then places
' schematic figures below the table. The page counter PNO is advanced before the shared header,
' date, page-number and footer routines draw. D(0) chooses the layout: when it is 1, a five-column
' table for liner plate and reinforcing ring; otherwise, a nine-column table that adds thickness,
' bar, cover, pitch and count. D(10) gives the number of section rows. Each row reads its numbers
' from H(I, k) and its preformatted text from a 20-slot block of PR, and Y5 carries the vertical
' position from the table down to the figures.
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form
#Region "ﾌﾟﾘﾝﾄﾚｲｱｳﾄ： PrintPage"

    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        PNO += 1
        PrintArea(e.Graphics)
        PageDate(e.Graphics)
        PageNumber(e.Graphics)
        PageFooter(e.Graphics)
        With e.Graphics
            ' Tab stops are 16 units apart; the title below starts at TABSET(1) = 116.
            TABSET(0) = 100
            TABSET(1) = 116
            TABSET(2) = 132
            TABSET(3) = 148
            TABSET(4) = 164
            .DrawString(Str(BPNON), FONTAP, Brushes.Black, 20, 1100)
            .DrawString("§2.　設計断面位置・部材寸法", FONTAP, Brushes.Black, TABSET(1), 100)
            J2 = D(9) + 0
            J3 = 221
            Y5 = 140
            If D(0) = 1 Then
                ' Column edges are TABLEX(1..6) = 148, 236, 340, 444, 580, 684.
                TABLEX(1) = 148
                TABLEX(2) = TABLEX(1) + 88
                TABLEX(3) = TABLEX(2) + 104
                TABLEX(4) = TABLEX(3) + 104
                TABLEX(5) = TABLEX(4) + 136
                TABLEX(6) = TABLEX(5) + 104
                For I = 1 To 5
                    ' TABLEX(11..15) hold column centres for centred text, e.g. (148 + 236) / 2 =
                    ' 192, and TABLEX(20..24) hold each right edge minus 4 for right-aligned
                    ' numbers, so TABLEX(21) = 336 sits inside the depth column.
                    TABLEX(I + 10) = (TABLEX(I) + TABLEX(I + 1)) / 2
                    TABLEX(I + 19) = TABLEX(I + 1) - 4
                Next I
                .DrawLine(Pens.Black, TABLEX(1), Y5, TABLEX(6), Y5)
                ' The header band is 60 high (140 to 200), and each section row below it is 24
                ' high.
                J3 = Y5 + 60
                J2 = D(10)
                ' This draws D(10) + 1 rules, so D(10) = 3 gives lines at 200, 224, 248 and 272.
                ' J4 ends on the last rule and becomes the bottom of the vertical lines.
                For I = 0 To J2
                    J4 = J3 + I * 24
                    .DrawLine(Pens.Black, TABLEX(1), J4, TABLEX(6), J4)
                Next I
                For I = 1 To 6
                    .DrawLine(Pens.Black, TABLEX(I), Y5, TABLEX(I), J4)
                Next I


                .DrawString("断面番号", FONTAP, Brushes.Black, TABLEX(11), Y5 + 23, stringFormat01)
                .DrawString("地表面より", FONTAP, Brushes.Black, TABLEX(12), Y5 + 3, stringFormat01)
                .DrawString("の深さ", FONTAP, Brushes.Black, TABLEX(12), Y5 + 23, stringFormat01)
                .DrawString("ライナーPL", FONTAP, Brushes.Black, TABLEX(13), Y5 + 13, stringFormat01)
                .DrawString("の板厚", FONTAP, Brushes.Black, TABLEX(13), Y5 + 33, stringFormat01)
                .DrawString("補強リングのサイズ", FONTAP, Brushes.Black, TABLEX(14), Y5 + 13, stringFormat01)
                .DrawString("(Ｈ型鋼のサイズ)", FONTAP, Brushes.Black, TABLEX(14), Y5 + 33, stringFormat01)
                .DrawString("リング間隔", FONTAP, Brushes.Black, TABLEX(15), Y5 + 13, stringFormat01)
                .DrawString("hi(ｍ)", FONTAP, Brushes.Black, TABLEX(12), Y5 + 43, stringFormat01)
                .DrawString("LH(mm)", FONTAP, Brushes.Black, TABLEX(15), Y5 + 33, stringFormat01)

                ' The first row's text starts 3 below the header rule, at 203.
                J5 = Y5 + 63
                ' PR is read in blocks of 20 per section, starting at 240. Within a block, offset
                ' 0 is the depth and offset 4 is the ring spacing.
                J6 = 240
                For I = 0 To J2 - 1
                    J8 = H(I, 1)
                    J9 = H(I, 3)
                    .DrawString("第" & I + 1 & "断面", FONTAP, Brushes.Black, TABLEX(11), J5, stringFormat01)
                    .DrawString(PR(J6), FONTAP, Brushes.Black, TABLEX(21), J5, stringFormat02)
                    .DrawString(LINERP(J8), FONTAP, Brushes.Black, TABLEX(13), J5, stringFormat01)
                    ' When H(I, 2) is 0, the ring column shows a "not used" label, and the spacing
                    ' cell gets a dash line instead of a value.
                    If H(I, 2) = 0 Then
                        .DrawString("使用しない", FONTAP, Brushes.Black, TABLEX(14), J5, stringFormat01)
                        .DrawLine(Pens.Black, TABLEX(5) + 10, J5 + 8, TABLEX(6) - 10, J5 + 8)
                    Else
                        .DrawString(HRING(J9), FONTAP, Brushes.Black, TABLEX(14), J5, stringFormat01)
                        .DrawString(PR(J6 + 4), FONTAP, Brushes.Black, TABLEX(24), J5, stringFormat02)
                    End If

                    J6 = J6 + 20
                    J5 = J5 + 24
                Next


                ' This adds the final row position to the starting 140 rather than replacing it.
                ' With three rows, J5 ends at 275 and Y5 becomes 415.
                Y5 = Y5 + J5
            Else
                ' Edges TABLEX(1..10) = 98, 162, 226, 290, 344, 406, 468, 530, 666, 730. That
                ' makes the right-alignment points TABLEX(21..28) = 222, 286, 340, 402, 464, 526,
                ' 662, 726.
                TABLEX(1) = 98
                TABLEX(2) = TABLEX(1) + 64
                TABLEX(3) = TABLEX(2) + 64
                TABLEX(4) = TABLEX(3) + 64
                TABLEX(5) = TABLEX(4) + 54
                TABLEX(6) = TABLEX(5) + 62
                TABLEX(7) = TABLEX(6) + 62
                TABLEX(8) = TABLEX(7) + 62
                TABLEX(9) = TABLEX(8) + 136
                TABLEX(10) = TABLEX(9) + 64

                For I = 1 To 9
                    TABLEX(I + 10) = (TABLEX(I) + TABLEX(I + 1)) / 2
                    TABLEX(I + 19) = TABLEX(I + 1) - 4
                Next I
                .DrawLine(Pens.Black, TABLEX(1), Y5, TABLEX(10), Y5)
                J3 = Y5 + 60
                J2 = D(10)
                For I = 0 To J2
                    J4 = J3 + I * 24
                    .DrawLine(Pens.Black, TABLEX(1), J4, TABLEX(10), J4)
                Next I
                For I = 1 To 10
                    .DrawLine(Pens.Black, TABLEX(I), Y5, TABLEX(I), J4)
                Next I


                .DrawString("断面番号", FONTAP, Brushes.Black, TABLEX(11), Y5 + 23, stringFormat01)
                .DrawString("地表面よ", FONTAP, Brushes.Black, TABLEX(12), Y5 + 3, stringFormat01)
                .DrawString("りの深さ", FONTAP, Brushes.Black, TABLEX(12), Y5 + 23, stringFormat01)
                .DrawString("部材厚", FONTAP, Brushes.Black, TABLEX(13), Y5 + 13, stringFormat01)
                .DrawString("鉄筋径", FONTAP, Brushes.Black, TABLEX(14), Y5 + 13, stringFormat01)
                .DrawString("かぶり", FONTAP, Brushes.Black, TABLEX(15), Y5 + 13, stringFormat01)
                .DrawString("ピッチ", FONTAP, Brushes.Black, TABLEX(16), Y5 + 13, stringFormat01)
                .DrawString("本数", FONTAP, Brushes.Black, TABLEX(17), Y5 + 13, stringFormat01)
                .DrawString("補強ﾘﾝｸﾞ", FONTAP, Brushes.Black, TABLEX(18), Y5 + 13, stringFormat01)
                .DrawString("ﾘﾝｸﾞ間隔", FONTAP, Brushes.Black, TABLEX(19), Y5 + 13, stringFormat01)
                .DrawString("hi(ｍ)", FONTAP, Brushes.Black, TABLEX(12), Y5 + 43, stringFormat01)
                .DrawString("t(mm)", FONTAP, Brushes.Black, TABLEX(13), Y5 + 33, stringFormat01)
                .DrawString("(mm)", FONTAP, Brushes.Black, TABLEX(14), Y5 + 33, stringFormat01)
                .DrawString("d'(mm)", FONTAP, Brushes.Black, TABLEX(15), Y5 + 33, stringFormat01)
                .DrawString("@(mm)", FONTAP, Brushes.Black, TABLEX(16), Y5 + 33, stringFormat01)
                .DrawString("n(本)", FONTAP, Brushes.Black, TABLEX(17), Y5 + 33, stringFormat01)
                .DrawString("LH(mm)", FONTAP, Brushes.Black, TABLEX(19), Y5 + 33, stringFormat01)

                J5 = Y5 + 63
                J6 = 240
                For I = 0 To J2 - 1
                    ' In this layout, H(I, 7) indexes DBAR for the bar size, while H(I, 3) still
                    ' indexes HRING.
                    J8 = H(I, 7)
                    J9 = H(I, 3)
                    .DrawString("第" & I + 1 & "断面", FONTAP, Brushes.Black, TABLEX(11), J5, stringFormat01)
                    .DrawString(PR(J6), FONTAP, Brushes.Black, TABLEX(21), J5, stringFormat02)
                    ' Offset 5 in the section's PR block is the member thickness.
                    .DrawString(PR(J6 + 5), FONTAP, Brushes.Black, TABLEX(22), J5, stringFormat02)
                    ' When H(I, 6) is 0, the bar, cover, pitch and count cells (columns 4 to 7)
                    ' each get a dash line.
                    If H(I, 6) = 0 Then
                        .DrawLine(Pens.Black, TABLEX(4) + 10, J5 + 8, TABLEX(5) - 10, J5 + 8)
                        .DrawLine(Pens.Black, TABLEX(5) + 10, J5 + 8, TABLEX(6) - 10, J5 + 8)
                        .DrawLine(Pens.Black, TABLEX(6) + 10, J5 + 8, TABLEX(7) - 10, J5 + 8)
                        .DrawLine(Pens.Black, TABLEX(7) + 10, J5 + 8, TABLEX(8) - 10, J5 + 8)
                    Else
                        .DrawString(DBAR(J8), FONTAP, Brushes.Black, TABLEX(14), J5, stringFormat01)
                        ' The cover and pitch values are shown with one decimal and thousands
                        ' separators, e.g. 1234.5 becomes "1,234.5".
                        DAT1 = Format(H(I, 8), "#,##0.0")
                        DAT2 = Format(H(I, 9), "#,##0.0")
                        .DrawString(DAT1, FONTAP, Brushes.Black, TABLEX(24), J5, stringFormat02)
                        .DrawString(DAT2, FONTAP, Brushes.Black, TABLEX(25), J5, stringFormat02)
                        ' Offset 10 in the PR block is right-aligned under the count column.
                        .DrawString(PR((J6 + 5) + 5), FONTAP, Brushes.Black, TABLEX(26), J5, stringFormat02)
                    End If

                    ' The ring check is independent of the bar check, so a row can dash out either
                    ' group or both.
                    If H(I, 2) = 0 Then
                        .DrawString("使用しない", FONTAP, Brushes.Black, TABLEX(18), J5, stringFormat01)
                        .DrawLine(Pens.Black, TABLEX(9) + 10, J5 + 8, TABLEX(10) - 10, J5 + 8)
                    Else
                        .DrawString(HRING(J9), FONTAP, Brushes.Black, TABLEX(18), J5, stringFormat01)
                        .DrawString(PR(J6 + 4), FONTAP, Brushes.Black, TABLEX(28), J5, stringFormat02)
                    End If

                    J6 = J6 + 20
                    J5 = J5 + 24
                Next


                ' This adds to Y5 the same way as the liner layout. The figures below are
                ' positioned from this total.
                Y5 = Y5 + J5

            End If
            If D(0) = 1 Then

                PLANX = 200
                ' VIEW1 takes no position or path arguments, so PLANX, PLANY and GRAPPATH are all
                ' set before each call. With Y5 = 415, the first figure starts at 303.
                PLANY = Y5 - 112

                GRAPPATH = GRAPPATH3
                VIEW1(e.Graphics)

                PLANX = 280
                ' The second figure sits 240 below the first. The caption is placed a further 232
                ' down, at 775 in the three-row example.
                PLANY = Y5 + 128

                GRAPPATH = GRAPPATH2
                VIEW1(e.Graphics)
                .DrawString("図－2.1　模　式　図", FONTAP, Brushes.Black, 380, PLANY + 232, stringFormat01)
            Else

                PLANX = 200
                PLANY = Y5 - 112
                ' For a D(0) value other than 2 or 3, GRAPPATH is left holding whatever it held
                ' before this call.
                If D(0) = 2 Then
                    GRAPPATH = GRAPPATH5
                ElseIf D(0) = 3 Then
                    GRAPPATH = GRAPPATH6
                End If
                VIEW1(e.Graphics)

                ' This layout places two figures side by side (x = 100 and 480) under the first,
                ' where the liner layout uses a single one.
                PLANX = 100
                PLANY = Y5 + 128

                GRAPPATH = GRAPPATH4
                VIEW1(e.Graphics)

                PLANX = 480
                PLANY = Y5 + 128

                GRAPPATH = GRAPPATH2
                VIEW1(e.Graphics)
                .DrawString("図－2.1　模　式　図", FONTAP, Brushes.Black, 380, PLANY + 232, stringFormat01)
            End If
        End With
    End Sub
#End Region
End Class
