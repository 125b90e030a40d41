Imports System.Drawing
Imports System.Drawing.Printing

Public Class ReportTests

    ''' <summary>
    ''' A calculated liner-plate file: 2 sections, the second with a ring.
    ''' </summary>
    Private Shared Function LinerReport(Optional ByVal Pressure As Integer = 2) As GOPRI
        ' Builds the file through the Entry helpers, then calculates and confirms on Form9 so
        ' GOPRI opens on stored results; the caller disposes the returned GOPRI.
        NewFile(1, Pressure, 1)
        Shape(2.5)
        Layers({2, "粘性土", 16, 0, 20}, {30, "砂質土", 18, 30, 0}).Dispose()
        LinerSections().Dispose()
        Dim F9 As New Form9
        F9.Show()
        F9.Button1003.PerformClick()
        F9.Button1001.PerformClick()
        Dim G As New GOPRI
        G.Show()
        Return G
    End Function

    ''' <summary>
    ''' Renders the page shown as the preview does; a fault in its handler throws here.
    ''' </summary>
    Private Shared Function Render(ByVal G As GOPRI) As Bitmap
        ' Print runs through a PreviewPrintController, which draws into memory instead of the
        ' printer.
        Dim Doc As PrintDocument = G.PrintPreviewControl1.Document
        Dim Preview As New PreviewPrintController
        Doc.PrintController = Preview
        Doc.Print()
        ' The standard controller is put back, so a later Print on the same document reaches the
        ' printer.
        Doc.PrintController = New StandardPrintController
        ' The preview page is copied into a new Bitmap owned by the caller.
        Return New Bitmap(Preview.GetPreviewPageInfo()(0).Image)
    End Function

    ''' <summary>
    ''' Returns True at the first pixel with brightness below 0.5; Area must lie inside the page or
    ''' GetPixel throws.
    ''' </summary>
    Private Shared Function Inked(ByVal Page As Bitmap, ByVal Area As Rectangle) As Boolean
        For X As Integer = Area.Left To Area.Right - 1
            For Y As Integer = Area.Top To Area.Bottom - 1
                If Page.GetPixel(X, Y).GetBrightness() < 0.5 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub PreviewListsEveryPageInOrderAndRendersThem()
        Using G As GOPRI = LinerReport()
            Assert.Same(G.PrintDocument1, G.PrintPreviewControl1.Document)
            Dim Items As String() = G.ListBox1.Items.Cast(Of String).ToArray()
            Assert.Equal(12, Items.Length)
            Assert.Equal(12D, G.NumericUpDown1.Maximum)
            ' Pages 4 to 7 and 8 to 12 run through the per-section documents, and only the second
            ' run includes PrintDocument7.
            Dim Docs As PrintDocument() = {G.PrintDocument1, G.PrintDocument2, G.PrintDocument3, G.PrintDocument4, G.PrintDocument5, G.PrintDocument6, G.PrintDocument8,
                                           G.PrintDocument4, G.PrintDocument5, G.PrintDocument6, G.PrintDocument7, G.PrintDocument8}
            For P As Integer = 1 To 12
                Assert.StartsWith(Format(P, "00"), Items(P - 1))
                G.NumericUpDown1.Value = P
                Assert.Same(Docs(P - 1), G.PrintPreviewControl1.Document)
                Render(G)
                ' SECNO reads 0 on pages 1 to 3, 1 on pages 4 to 7 and 2 on pages 8 to 12.
                Assert.Equal(If(P > 7, 2, If(P > 3, 1, 0)), SECNO)
                Assert.Equal(If(P = 1, 1, P), PNO)
            Next
            Assert.Equal("テスト工事", PR(1))
            ' PR(6) holds the 2.5 diameter at three decimals.
            Assert.Equal("2.500", PR(6))
        End Using
    End Sub

    <Fact>
    Public Sub DatePageNumberAndFooterGoWhereTheirGroupsSay()
        Using G As GOPRI = LinerReport()
            G.NumericUpDown1.Value = 2
            Dim Plain As Bitmap = Render(G)
            Dim W As Integer = Plain.Width, H As Integer = Plain.Height
            ' The boxes are fractions of the page size: a strip at the top right and the
            ' bottom-right and bottom-middle eighths.
            Dim TopRight As New Rectangle(W * 3 \ 4, H \ 20, W \ 4, H \ 18)
            Dim BottomRight As New Rectangle(W * 3 \ 4, H * 7 \ 8, W \ 4, H \ 8)
            Dim Bottom As New Rectangle(W * 3 \ 8, H * 7 \ 8, W \ 4, H \ 8)
            Assert.False(Inked(Plain, TopRight) Or Inked(Plain, BottomRight) Or Inked(Plain, Bottom))
            G.CheckBoxA.Checked = True
            G.ComboBoxA2.SelectedIndex = 0
            G.CheckBoxB.Checked = True
            G.ComboBoxB2.SelectedIndex = 2
            G.CheckBoxC.Checked = True
            G.TextBoxC.Text = "フッター"
            G.ComboBoxC.SelectedIndex = 1
            ' ButtonC applies the settings, after which the date, page number and footer ink the
            ' three boxes the combo indices 0, 2 and 1 select.
            G.ButtonC.PerformClick()
            Dim Marked As Bitmap = Render(G)
            Assert.Equal({True, True, True}, {Inked(Marked, TopRight), Inked(Marked, BottomRight), Inked(Marked, Bottom)})
        End Using
    End Sub

    ''' <summary>
    ''' The layer page for each pressure: a row a layer inside the table, and the diagram's caption
    ''' under its bottom boundary.
    ''' </summary>
    <Fact>
    Public Sub LayerPageHoldsARowALayerAndCaptionsTheDiagram()
        For Each Pressure As Integer In {1, 2}
            Using G As GOPRI = LinerReport(Pressure)
                ' Page 13 is not in the list, so its document is set on the preview control
                ' directly.
                G.PrintPreviewControl1.Document = G.PrintDocument13
                Dim Page As Bitmap = Render(G)
                ' just under the two-layer table's last rule
                Assert.False(Inked(Page, If(Pressure = 1, New Rectangle(200, 211, 420, 24), New Rectangle(104, 202, 616, 16))))
                ' VIEWY gives the page y of depth D(9); the caption is expected 30 pixels below
                ' it.
                Assert.True(Inked(Page, New Rectangle(380, VIEWY(D(9)) + 30, 80, 14)))
            End Using
        Next
    End Sub

    <Fact>
    Public Sub ShotcreteReportRendersItsStressPages()
        NewFile(3, 1)
        Shape(2.5)
        Layers({30, "粘性土", 18, 0, 0}).Dispose()
        MortarSections().Dispose()
        Using F10 As New Form10
            F10.Show()
            F10.Button1003.PerformClick()
            F10.Button1001.PerformClick()
        End Using
        Using G As New GOPRI
            G.Show()
            Assert.Equal(3 + 4 + 5, G.ListBox1.Items.Count)
            For P As Integer = 1 To 12
                ' Selecting a list item moves NumericUpDown1 to the same page.
                G.ListBox1.SelectedIndex = P - 1
                Assert.Equal(CDec(P), G.NumericUpDown1.Value)
                Render(G)
            Next
            Assert.Same(G.PrintDocument9, G.PrintPreviewControl1.Document)
        End Using
    End Sub

    ''' <summary>
    ''' 印刷 and プレビューページの印刷 after the pages were shown: each page printed goes to the
    ''' printer, not to the preview.
    ''' </summary>
    <Fact>
    Public Sub PrintSendsShownPagesToThePrinter()
        Using G As GOPRI = LinerReport()
            Dim Printed As New List(Of Integer)
            For Each Doc As PrintDocument In {G.PrintDocument1, G.PrintDocument2, G.PrintDocument3, G.PrintDocument4, G.PrintDocument5, G.PrintDocument6, G.PrintDocument7, G.PrintDocument8}
                ' Only non-preview prints record PNO, so the renders made while pages are shown do
                ' not count.
                AddHandler Doc.EndPrint, Sub(S, E) If Not CType(S, PrintDocument).PrintController.IsPreview Then Printed.Add(PNO)
            Next
            ' DoEvents lets each page draw in the preview before printing starts.
            For P As Integer = 12 To 1 Step -1
                G.NumericUpDown1.Value = P
                Application.DoEvents()
            Next
            Answer(DialogResult.OK)
            G.Button1.PerformClick()
            ' Button1 prints all 12 pages in order 1 to 12, even though they were shown from 12
            ' down.
            Assert.Equal(Enumerable.Range(1, 12), Printed)
            G.NumericUpDown1.Value = 5
            Application.DoEvents()
            Printed.Clear()
            Answer(DialogResult.OK)
            G.Button4.PerformClick()
            ' Button4 prints only the page shown, 5.
            Assert.Equal({5}, Printed)
        End Using
    End Sub

End Class
