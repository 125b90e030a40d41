Imports System.Drawing.Printing
Partial Public Class GOPRI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The report's pages in order: PageDoc(p) prints page p for section PageSec(p).
    ''' </summary>
    Private PageDoc(60) As PrintDocument
    Private PageSec(60) As Integer
    Private PageMax As Integer
    Private PageNo As Integer = 1

    ''' <summary>
    ''' Reads savefile into the arrays and PR, fills the name lists, lists the pages and shows
    ''' page 1.
    ''' </summary>
    Private Sub GOPRI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        stringFormat01 = New StringFormat
        stringFormat02 = New StringFormat
        stringFormat03 = New StringFormat
        FONTAP = New System.Drawing.Font("MS UI Gothic", 11, System.Drawing.FontStyle.Regular)
        FONTSP = New System.Drawing.Font("MS UI Gothic", 14, System.Drawing.FontStyle.Regular)
        FONTMP = New System.Drawing.Font("MS UI Gothic", 9, System.Drawing.FontStyle.Regular)

        DataRead()
        DOATUCALC()
        SOILDATA()
        LINERPDATA()
        HRINGDATA()
        DBDATA()
        PR(1) = TITLE
        PR(2) = ComName
        For J = 3 To 1100
            PR(J) = Format(R(J - 3), "###,##0.000")
            If J >= 240 And J <= 439 Then
                I1 = (J - 240) Mod 20
                PR(J) = Format(R(J - 3), If(I1 = 5 Or I1 = 8 Or I1 = 9 Or I1 = 11, "##0.0", "##0.000"))
            ElseIf J >= 760 And J <= 959 Then
                I1 = (J - 760) Mod 20
                PR(J) = Format(R(J - 3), If(I1 <= 11, "0.00000e+00", "0.000"))
            End If
        Next
        GRAPPATH1 = System.IO.Path.Combine(APPATH, "Resources", "GRAPH1.png")
        GRAPPATH2 = System.IO.Path.Combine(APPATH, "Resources", "GRAPH2.png")
        GRAPPATH3 = System.IO.Path.Combine(APPATH, "Resources", "GRAPH3.png")
        GRAPPATH4 = System.IO.Path.Combine(APPATH, "Resources", "GRAPH4.png")
        GRAPPATH5 = System.IO.Path.Combine(APPATH, "Resources", "GRAPH5.png")
        GRAPPATH6 = System.IO.Path.Combine(APPATH, "Resources", "GRAPH6.png")

        Dim Name() As String = {"", "設計条件", "地層", "断面", "土圧", "断面性能・座屈", "N・M", "配分比率", "応力度", "応力度"}
        Dim Docs() As PrintDocument = {Nothing, PrintDocument1, PrintDocument2, PrintDocument3, PrintDocument4, PrintDocument5, PrintDocument6, PrintDocument7, PrintDocument8, PrintDocument9}
        Dim List As New ArrayList({1, 2, 3})
        Dim Secs As New ArrayList({0, 0, 0})
        For SECNO = 1 To D(10)
            For Each K As Integer In New Integer() {4, 5, 6, 7, If(D(0) = 1, 8, 9)}
                If K = 7 And H(SECNO - 1, 2) <> 1 Then Continue For
                List.Add(K)
                Secs.Add(SECNO)
            Next
        Next
        PageMax = List.Count
        ListBox1.Items.Clear()
        For J = 1 To PageMax
            PageDoc(J) = Docs(List(J - 1))
            PageSec(J) = Secs(J - 1)
            ListBox1.Items.Add(Format(J, "00") & " " & If(PageSec(J) > 0, "第" & PageSec(J) & "断面 ", "") & Name(List(J - 1)))
        Next
        NumericUpDown1.Maximum = PageMax
        For Each Combo As ComboBox In New ComboBox() {ComboBoxA1, ComboBoxA2, ComboBoxB1, ComboBoxB2, ComboBoxC}
            Combo.SelectedIndex = 0
        Next
        DateTimePickerA.Value = Today()
        PageSet()
    End Sub

    ''' <summary>
    ''' Shows page NumericUpDown1.Value: its document, fonts and frame.
    ''' </summary>
    Private Sub PageSet()
        PageNo = NumericUpDown1.Value
        FONTST = FontDialog1.Font
        FONTA = FontDialogA.Font
        FONTB = FontDialogB.Font
        FONTC = FontDialogC.Font
        With PageDoc(PageNo).DefaultPageSettings
            Dim Paper As New Size(.PaperSize.Width, .PaperSize.Height)
            If .Landscape Then Paper = New Size(Paper.Height, Paper.Width)
            XXTOP = .Margins.Left - 20
            YYTOP = .Margins.Top - 20
            XXWIDTH = Paper.Width - .Margins.Left - .Margins.Right + 40
            YYHEIGHT = Paper.Height - .Margins.Top - .Margins.Bottom + 40
        End With
        PrintPreviewControl1.Document = PageDoc(PageNo)
        PrintPreviewControl1.InvalidatePreview()
    End Sub

    ''' <summary>
    ''' Every print or preview of a page starts with its section and PNO = page - 1; the page's
    ''' handler adds 1 before its header.
    ''' </summary>
    Private Sub PrintDocument_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint, PrintDocument2.BeginPrint, PrintDocument3.BeginPrint, PrintDocument4.BeginPrint, PrintDocument5.BeginPrint, PrintDocument6.BeginPrint, PrintDocument7.BeginPrint, PrintDocument8.BeginPrint, PrintDocument9.BeginPrint
        SECNO = PageSec(PageNo)
        PNO = PageNo - 1
    End Sub

    ''' <summary>
    ''' The frame at XXTOP, YYTOP, XXWIDTH, YYHEIGHT, drawn when WAKUSEN = 1 (Button6).
    ''' </summary>
    Private Sub PrintArea(ByVal g As Graphics)
        If WAKUSEN = 1 Then g.DrawRectangle(Pens.Black, XXTOP, YYTOP, XXWIDTH, YYHEIGHT)
    End Sub

    ''' <summary>
    ''' Group A: the date of DateTimePickerA in the format ComboBoxA1 at corner ComboBoxA2.
    ''' </summary>
    Private Sub PageDate(ByVal g As Graphics)
        If CheckBoxA.Checked Then Stamp(g, Format(DateTimePickerA.Value, ComboBoxA1.Text), FONTA, ComboBoxA2.Text, CheckBoxAS.Checked, NumericUpDownAX.Value, NumericUpDownAY.Value, CheckBoxAU.Checked, CheckBoxAB.Checked)
    End Sub

    ''' <summary>
    ''' Group B: "No.  XX" with this page's number PNO.
    ''' </summary>
    Private Sub PageNumber(ByVal g As Graphics)
        If CheckBoxB.Checked Then Stamp(g, Replace(ComboBoxB1.Text, "XX", PNO), FONTB, ComboBoxB2.Text, CheckBoxBS.Checked, NumericUpDownBX.Value, NumericUpDownBY.Value, CheckBoxBU.Checked, CheckBoxBB.Checked)
    End Sub

    ''' <summary>
    ''' Group C: the footer TextBoxC at the bottom, 右端, 中央 or 左端.
    ''' </summary>
    Private Sub PageFooter(ByVal g As Graphics)
        If CheckBoxC.Checked Then Stamp(g, TextBoxC.Text, FONTC, "下" & ComboBoxC.Text, CheckBoxCS.Checked, NumericUpDownCX.Value, NumericUpDownCY.Value, CheckBoxCU.Checked, CheckBoxCB.Checked)
    End Sub

    ''' <summary>
    ''' Draws Text inside the frame at Corner (右/左/中央 and 上/下), 10 in from its edges or, with
    ''' Offset, X and Y in from them; Under underlines it and Box frames it.
    ''' </summary>
    Private Sub Stamp(ByVal g As Graphics, ByVal Text As String, ByVal Font As Font, ByVal Corner As String, ByVal Offset As Boolean, ByVal X As Integer, ByVal Y As Integer, ByVal Under As Boolean, ByVal Box As Boolean)
        If Not Offset Then X = 10 : Y = 10
        Dim Size As SizeF = g.MeasureString(Text, Font)
        Dim Left As Single = XXTOP + X
        If Corner.Contains("右") Then Left = XXTOP + XXWIDTH - X - Size.Width
        If Corner.Contains("中央") Then Left = XXTOP + (XXWIDTH - Size.Width) / 2
        Dim Top As Single = If(Corner.Contains("下"), YYTOP + YYHEIGHT - Y - Size.Height, YYTOP + Y)
        g.DrawString(Text, Font, Brushes.Black, Left, Top)
        If Under Then g.DrawLine(Pens.Black, Left, Top + Size.Height, Left + Size.Width, Top + Size.Height)
        If Box Then g.DrawRectangle(Pens.Black, Left - 2, Top - 2, Size.Width + 4, Size.Height + 4)
    End Sub

    ''' <summary>
    ''' Draws the picture at GRAPPATH with its top left at PLANX, PLANY.
    ''' </summary>
    Private Sub VIEW1(ByVal g As Graphics)
        Using Picture As Image = Image.FromFile(GRAPPATH)
            g.DrawImage(Picture, PLANX, PLANY)
        End Using
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        If PageMax > 0 Then PageSet()
    End Sub

    ''' <summary>
    ''' 倍率: 自動 fits the page, else the percentage.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        PrintPreviewControl1.AutoZoom = (ComboBox6.SelectedIndex = 0)
        If ComboBox6.SelectedIndex > 0 Then PrintPreviewControl1.Zoom = Val(ComboBox6.Text) / 100
    End Sub

    ''' <summary>
    ''' 印刷: every page, in order, to the printer chosen in PrintDialog1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PrintDialog1.Document = PageDoc(PageNo)
        If PrintDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Shown As Integer = PageNo
        For P As Integer = 1 To PageMax
            PageNo = P
            PageDoc(P).PrinterSettings = PrintDialog1.PrinterSettings
            PageDoc(P).PrintController = New StandardPrintController
            PageDoc(P).Print()
        Next
        PageNo = Shown
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' プレビューページの印刷: the page shown.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        PrintDialog1.Document = PageDoc(PageNo)
        If PrintDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        PageDoc(PageNo).PrintController = New StandardPrintController
        PageDoc(PageNo).Print()
    End Sub

    ''' <summary>
    ''' ページ設定: the settings chosen for the page shown serve every page.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        PageSetupDialog1.Document = PageDoc(PageNo)
        If PageSetupDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        For P As Integer = 1 To PageMax
            PageDoc(P).DefaultPageSettings = PageDoc(PageNo).DefaultPageSettings
        Next
        PageSet()
    End Sub

    ''' <summary>
    ''' 入力 of groups A, B and C, and their check boxes: a check box enables its group or its
    ''' offsets; each shows the page again with the group's settings.
    ''' </summary>
    Private Sub Group_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click, ButtonB.Click, ButtonC.Click, CheckBoxA.CheckedChanged, CheckBoxAS.CheckedChanged, CheckBoxB.CheckedChanged, CheckBoxBS.CheckedChanged, CheckBoxC.CheckedChanged, CheckBoxCS.CheckedChanged
        GroupBoxA.Enabled = CheckBoxA.Checked
        GroupBoxB.Enabled = CheckBoxB.Checked
        GroupBoxC.Enabled = CheckBoxC.Checked
        NumericUpDownAX.Enabled = CheckBoxAS.Checked
        NumericUpDownAY.Enabled = CheckBoxAS.Checked
        NumericUpDownBX.Enabled = CheckBoxBS.Checked
        NumericUpDownBY.Enabled = CheckBoxBS.Checked
        NumericUpDownCX.Enabled = CheckBoxCS.Checked
        NumericUpDownCY.Enabled = CheckBoxCS.Checked
        If PageMax > 0 Then PageSet()
    End Sub

    ''' <summary>
    ''' Entering a choice of groups A, B or C opens its list.
    ''' </summary>
    Private Sub Combo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxA1.Enter, ComboBoxA2.Enter, ComboBoxB1.Enter, ComboBoxB2.Enter, ComboBoxC.Enter
        CType(sender, ComboBox).DroppedDown = True
    End Sub

End Class
