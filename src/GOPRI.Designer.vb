<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GOPRI
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(GOPRI))
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.ButtonFA = New System.Windows.Forms.Button
        Me.ButtonFC = New System.Windows.Forms.Button
        Me.ButtonFB = New System.Windows.Forms.Button
        Me.GroupBoxC2 = New System.Windows.Forms.GroupBox
        Me.CheckBoxCS = New System.Windows.Forms.CheckBox
        Me.NumericUpDownCY = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownCX = New System.Windows.Forms.NumericUpDown
        Me.LabelC2 = New System.Windows.Forms.Label
        Me.LabelC1 = New System.Windows.Forms.Label
        Me.GroupBoxB2 = New System.Windows.Forms.GroupBox
        Me.CheckBoxBS = New System.Windows.Forms.CheckBox
        Me.NumericUpDownBY = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownBX = New System.Windows.Forms.NumericUpDown
        Me.LabelB2 = New System.Windows.Forms.Label
        Me.LabelB1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBoxC = New System.Windows.Forms.GroupBox
        Me.CheckBoxCB = New System.Windows.Forms.CheckBox
        Me.TextBoxC = New System.Windows.Forms.TextBox
        Me.CheckBoxCU = New System.Windows.Forms.CheckBox
        Me.ButtonC = New System.Windows.Forms.Button
        Me.ComboBoxC = New System.Windows.Forms.ComboBox
        Me.CheckBoxC = New System.Windows.Forms.CheckBox
        Me.GroupBoxB = New System.Windows.Forms.GroupBox
        Me.CheckBoxBB = New System.Windows.Forms.CheckBox
        Me.CheckBoxBU = New System.Windows.Forms.CheckBox
        Me.ButtonB = New System.Windows.Forms.Button
        Me.ComboBoxB2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxB1 = New System.Windows.Forms.ComboBox
        Me.CheckBoxB = New System.Windows.Forms.CheckBox
        Me.GroupBoxA = New System.Windows.Forms.GroupBox
        Me.CheckBoxAB = New System.Windows.Forms.CheckBox
        Me.CheckBoxAU = New System.Windows.Forms.CheckBox
        Me.ButtonA = New System.Windows.Forms.Button
        Me.ComboBoxA2 = New System.Windows.Forms.ComboBox
        Me.ComboBoxA1 = New System.Windows.Forms.ComboBox
        Me.CheckBoxA = New System.Windows.Forms.CheckBox
        Me.GroupBoxA2 = New System.Windows.Forms.GroupBox
        Me.CheckBoxAS = New System.Windows.Forms.CheckBox
        Me.NumericUpDownAY = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownAX = New System.Windows.Forms.NumericUpDown
        Me.LabelA2 = New System.Windows.Forms.Label
        Me.LabelA1 = New System.Windows.Forms.Label
        Me.DateTimePickerA = New System.Windows.Forms.DateTimePicker
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox0001 = New System.Windows.Forms.TextBox
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument4 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument5 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument6 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument7 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument8 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument9 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument10 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument11 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument12 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument13 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument14 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument15 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument16 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument17 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument18 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument19 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument20 = New System.Drawing.Printing.PrintDocument
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialogA = New System.Windows.Forms.FontDialog
        Me.FontDialogB = New System.Windows.Forms.FontDialog
        Me.FontDialogC = New System.Windows.Forms.FontDialog
        Me.PrintDocument21 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument22 = New System.Drawing.Printing.PrintDocument
        Me.PrintDocument23 = New System.Drawing.Printing.PrintDocument
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBoxS1 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBoxC2.SuspendLayout()
        CType(Me.NumericUpDownCY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxB2.SuspendLayout()
        CType(Me.NumericUpDownBY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownBX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxC.SuspendLayout()
        Me.GroupBoxB.SuspendLayout()
        Me.GroupBoxA.SuspendLayout()
        Me.GroupBoxA2.SuspendLayout()
        CType(Me.NumericUpDownAY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.AutoZoom = False
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
        Me.PrintPreviewControl1.Font = New System.Drawing.Font("ＭＳ 明朝", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(168, 0)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(448, 672)
        Me.PrintPreviewControl1.TabIndex = 7
        Me.PrintPreviewControl1.Zoom = 0.5466210246086121
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.AllowPaper = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button6, Me.Button4, Me.ButtonFA, Me.ButtonFC, Me.ButtonFB, Me.GroupBoxC2, Me.GroupBoxB2, Me.Button2, Me.GroupBoxS1, Me.GroupBoxC, Me.CheckBoxC, Me.GroupBoxB, Me.CheckBoxB, Me.GroupBoxA, Me.CheckBoxA, Me.GroupBoxA2, Me.DateTimePickerA, Me.TextBox1, Me.Button3, Me.Button5, Me.ComboBox6, Me.NumericUpDown1, Me.Button1, Me.TextBox0001})
        Me.GroupBox1.Location = New System.Drawing.Point(624, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 672)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(8, 112)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(224, 22)
        Me.Button4.TabIndex = 76
        Me.Button4.Text = "プレビューページの印刷"
        '
        'ButtonFA
        '
        Me.ButtonFA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonFA.Location = New System.Drawing.Point(152, 280)
        Me.ButtonFA.Name = "ButtonFA"
        Me.ButtonFA.Size = New System.Drawing.Size(83, 20)
        Me.ButtonFA.TabIndex = 75
        Me.ButtonFA.Text = "フォント設定"
        '
        'ButtonFC
        '
        Me.ButtonFC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonFC.Location = New System.Drawing.Point(152, 536)
        Me.ButtonFC.Name = "ButtonFC"
        Me.ButtonFC.Size = New System.Drawing.Size(83, 20)
        Me.ButtonFC.TabIndex = 74
        Me.ButtonFC.Text = "フォント設定"
        '
        'ButtonFB
        '
        Me.ButtonFB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonFB.Location = New System.Drawing.Point(152, 408)
        Me.ButtonFB.Name = "ButtonFB"
        Me.ButtonFB.Size = New System.Drawing.Size(83, 20)
        Me.ButtonFB.TabIndex = 73
        Me.ButtonFB.Text = "フォント設定"
        '
        'GroupBoxC2
        '
        Me.GroupBoxC2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBoxC2.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxCS, Me.NumericUpDownCY, Me.NumericUpDownCX, Me.LabelC2, Me.LabelC1})
        Me.GroupBoxC2.Location = New System.Drawing.Point(152, 558)
        Me.GroupBoxC2.Name = "GroupBoxC2"
        Me.GroupBoxC2.Size = New System.Drawing.Size(84, 98)
        Me.GroupBoxC2.TabIndex = 72
        Me.GroupBoxC2.TabStop = False
        '
        'CheckBoxCS
        '
        Me.CheckBoxCS.Location = New System.Drawing.Point(5, 12)
        Me.CheckBoxCS.Name = "CheckBoxCS"
        Me.CheckBoxCS.Size = New System.Drawing.Size(73, 37)
        Me.CheckBoxCS.TabIndex = 48
        Me.CheckBoxCS.Text = "配置変更(端から)"
        '
        'NumericUpDownCY
        '
        Me.NumericUpDownCY.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownCY.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownCY.Location = New System.Drawing.Point(16, 72)
        Me.NumericUpDownCY.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownCY.Name = "NumericUpDownCY"
        Me.NumericUpDownCY.Size = New System.Drawing.Size(64, 19)
        Me.NumericUpDownCY.TabIndex = 6
        Me.NumericUpDownCY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownCX
        '
        Me.NumericUpDownCX.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownCX.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownCX.Location = New System.Drawing.Point(16, 56)
        Me.NumericUpDownCX.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownCX.Name = "NumericUpDownCX"
        Me.NumericUpDownCX.Size = New System.Drawing.Size(64, 19)
        Me.NumericUpDownCX.TabIndex = 5
        Me.NumericUpDownCX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelC2
        '
        Me.LabelC2.Location = New System.Drawing.Point(6, 72)
        Me.LabelC2.Name = "LabelC2"
        Me.LabelC2.Size = New System.Drawing.Size(8, 16)
        Me.LabelC2.TabIndex = 54
        Me.LabelC2.Text = "Y"
        Me.LabelC2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelC1
        '
        Me.LabelC1.Location = New System.Drawing.Point(6, 56)
        Me.LabelC1.Name = "LabelC1"
        Me.LabelC1.Size = New System.Drawing.Size(8, 16)
        Me.LabelC1.TabIndex = 53
        Me.LabelC1.Text = "X"
        Me.LabelC1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxB2
        '
        Me.GroupBoxB2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBoxB2.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxBS, Me.NumericUpDownBY, Me.NumericUpDownBX, Me.LabelB2, Me.LabelB1})
        Me.GroupBoxB2.Location = New System.Drawing.Point(151, 430)
        Me.GroupBoxB2.Name = "GroupBoxB2"
        Me.GroupBoxB2.Size = New System.Drawing.Size(84, 98)
        Me.GroupBoxB2.TabIndex = 71
        Me.GroupBoxB2.TabStop = False
        '
        'CheckBoxBS
        '
        Me.CheckBoxBS.Location = New System.Drawing.Point(5, 12)
        Me.CheckBoxBS.Name = "CheckBoxBS"
        Me.CheckBoxBS.Size = New System.Drawing.Size(73, 37)
        Me.CheckBoxBS.TabIndex = 48
        Me.CheckBoxBS.Text = "配置変更(端から)"
        '
        'NumericUpDownBY
        '
        Me.NumericUpDownBY.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownBY.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownBY.Location = New System.Drawing.Point(16, 72)
        Me.NumericUpDownBY.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownBY.Name = "NumericUpDownBY"
        Me.NumericUpDownBY.Size = New System.Drawing.Size(64, 19)
        Me.NumericUpDownBY.TabIndex = 6
        Me.NumericUpDownBY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownBX
        '
        Me.NumericUpDownBX.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownBX.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownBX.Location = New System.Drawing.Point(16, 56)
        Me.NumericUpDownBX.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownBX.Name = "NumericUpDownBX"
        Me.NumericUpDownBX.Size = New System.Drawing.Size(64, 19)
        Me.NumericUpDownBX.TabIndex = 5
        Me.NumericUpDownBX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelB2
        '
        Me.LabelB2.Location = New System.Drawing.Point(6, 72)
        Me.LabelB2.Name = "LabelB2"
        Me.LabelB2.Size = New System.Drawing.Size(8, 16)
        Me.LabelB2.TabIndex = 54
        Me.LabelB2.Text = "Y"
        Me.LabelB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelB1
        '
        Me.LabelB1.Location = New System.Drawing.Point(6, 56)
        Me.LabelB1.Name = "LabelB1"
        Me.LabelB1.Size = New System.Drawing.Size(8, 16)
        Me.LabelB1.TabIndex = 53
        Me.LabelB1.Text = "X"
        Me.LabelB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(8, 160)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(224, 22)
        Me.Button2.TabIndex = 70
        Me.Button2.Text = "閉じる"
        '
        'GroupBoxC
        '
        Me.GroupBoxC.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBoxC.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxCB, Me.TextBoxC, Me.CheckBoxCU, Me.ButtonC, Me.ComboBoxC})
        Me.GroupBoxC.Location = New System.Drawing.Point(8, 558)
        Me.GroupBoxC.Name = "GroupBoxC"
        Me.GroupBoxC.Size = New System.Drawing.Size(144, 98)
        Me.GroupBoxC.TabIndex = 67
        Me.GroupBoxC.TabStop = False
        '
        'CheckBoxCB
        '
        Me.CheckBoxCB.Location = New System.Drawing.Point(72, 52)
        Me.CheckBoxCB.Name = "CheckBoxCB"
        Me.CheckBoxCB.Size = New System.Drawing.Size(64, 16)
        Me.CheckBoxCB.TabIndex = 50
        Me.CheckBoxCB.Text = "囲い線"
        '
        'TextBoxC
        '
        Me.TextBoxC.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBoxC.Location = New System.Drawing.Point(8, 8)
        Me.TextBoxC.Name = "TextBoxC"
        Me.TextBoxC.Size = New System.Drawing.Size(128, 21)
        Me.TextBoxC.TabIndex = 49
        Me.TextBoxC.Text = ""
        '
        'CheckBoxCU
        '
        Me.CheckBoxCU.Location = New System.Drawing.Point(8, 52)
        Me.CheckBoxCU.Name = "CheckBoxCU"
        Me.CheckBoxCU.Size = New System.Drawing.Size(64, 16)
        Me.CheckBoxCU.TabIndex = 48
        Me.CheckBoxCU.Text = "下線"
        '
        'ButtonC
        '
        Me.ButtonC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonC.Location = New System.Drawing.Point(8, 70)
        Me.ButtonC.Name = "ButtonC"
        Me.ButtonC.Size = New System.Drawing.Size(128, 24)
        Me.ButtonC.TabIndex = 46
        Me.ButtonC.Text = "入　　力"
        '
        'ComboBoxC
        '
        Me.ComboBoxC.ItemHeight = 12
        Me.ComboBoxC.Items.AddRange(New Object() {"右端", "中央", "左端"})
        Me.ComboBoxC.Location = New System.Drawing.Point(8, 30)
        Me.ComboBoxC.Name = "ComboBoxC"
        Me.ComboBoxC.Size = New System.Drawing.Size(128, 20)
        Me.ComboBoxC.TabIndex = 2
        '
        'CheckBoxC
        '
        Me.CheckBoxC.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxC.Location = New System.Drawing.Point(8, 542)
        Me.CheckBoxC.Name = "CheckBoxC"
        Me.CheckBoxC.Size = New System.Drawing.Size(144, 16)
        Me.CheckBoxC.TabIndex = 66
        Me.CheckBoxC.Text = "ページフッターを入れる"
        '
        'GroupBoxB
        '
        Me.GroupBoxB.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBoxB.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxBB, Me.CheckBoxBU, Me.ButtonB, Me.ComboBoxB2, Me.ComboBoxB1})
        Me.GroupBoxB.Location = New System.Drawing.Point(7, 430)
        Me.GroupBoxB.Name = "GroupBoxB"
        Me.GroupBoxB.Size = New System.Drawing.Size(144, 98)
        Me.GroupBoxB.TabIndex = 65
        Me.GroupBoxB.TabStop = False
        '
        'CheckBoxBB
        '
        Me.CheckBoxBB.Location = New System.Drawing.Point(72, 52)
        Me.CheckBoxBB.Name = "CheckBoxBB"
        Me.CheckBoxBB.Size = New System.Drawing.Size(64, 16)
        Me.CheckBoxBB.TabIndex = 49
        Me.CheckBoxBB.Text = "囲い線"
        '
        'CheckBoxBU
        '
        Me.CheckBoxBU.Location = New System.Drawing.Point(8, 52)
        Me.CheckBoxBU.Name = "CheckBoxBU"
        Me.CheckBoxBU.Size = New System.Drawing.Size(64, 16)
        Me.CheckBoxBU.TabIndex = 48
        Me.CheckBoxBU.Text = "下線"
        '
        'ButtonB
        '
        Me.ButtonB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonB.Location = New System.Drawing.Point(8, 70)
        Me.ButtonB.Name = "ButtonB"
        Me.ButtonB.Size = New System.Drawing.Size(128, 24)
        Me.ButtonB.TabIndex = 46
        Me.ButtonB.Text = "入　　力"
        '
        'ComboBoxB2
        '
        Me.ComboBoxB2.ItemHeight = 12
        Me.ComboBoxB2.Items.AddRange(New Object() {"右上", "左上", "右下", "左下"})
        Me.ComboBoxB2.Location = New System.Drawing.Point(8, 30)
        Me.ComboBoxB2.Name = "ComboBoxB2"
        Me.ComboBoxB2.Size = New System.Drawing.Size(128, 20)
        Me.ComboBoxB2.TabIndex = 2
        '
        'ComboBoxB1
        '
        Me.ComboBoxB1.ItemHeight = 12
        Me.ComboBoxB1.Items.AddRange(New Object() {"No.  XX"})
        Me.ComboBoxB1.Location = New System.Drawing.Point(8, 8)
        Me.ComboBoxB1.Name = "ComboBoxB1"
        Me.ComboBoxB1.Size = New System.Drawing.Size(128, 20)
        Me.ComboBoxB1.TabIndex = 45
        '
        'CheckBoxB
        '
        Me.CheckBoxB.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxB.Location = New System.Drawing.Point(7, 414)
        Me.CheckBoxB.Name = "CheckBoxB"
        Me.CheckBoxB.Size = New System.Drawing.Size(128, 16)
        Me.CheckBoxB.TabIndex = 64
        Me.CheckBoxB.Text = "ページ番号を入れる"
        '
        'GroupBoxA
        '
        Me.GroupBoxA.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBoxA.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxAB, Me.CheckBoxAU, Me.ButtonA, Me.ComboBoxA2, Me.ComboBoxA1})
        Me.GroupBoxA.Location = New System.Drawing.Point(8, 302)
        Me.GroupBoxA.Name = "GroupBoxA"
        Me.GroupBoxA.Size = New System.Drawing.Size(144, 98)
        Me.GroupBoxA.TabIndex = 63
        Me.GroupBoxA.TabStop = False
        '
        'CheckBoxAB
        '
        Me.CheckBoxAB.Location = New System.Drawing.Point(72, 52)
        Me.CheckBoxAB.Name = "CheckBoxAB"
        Me.CheckBoxAB.Size = New System.Drawing.Size(64, 16)
        Me.CheckBoxAB.TabIndex = 48
        Me.CheckBoxAB.Text = "囲い線"
        '
        'CheckBoxAU
        '
        Me.CheckBoxAU.Location = New System.Drawing.Point(8, 52)
        Me.CheckBoxAU.Name = "CheckBoxAU"
        Me.CheckBoxAU.Size = New System.Drawing.Size(64, 16)
        Me.CheckBoxAU.TabIndex = 47
        Me.CheckBoxAU.Text = "下線"
        '
        'ButtonA
        '
        Me.ButtonA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ButtonA.Location = New System.Drawing.Point(8, 70)
        Me.ButtonA.Name = "ButtonA"
        Me.ButtonA.Size = New System.Drawing.Size(128, 24)
        Me.ButtonA.TabIndex = 46
        Me.ButtonA.Text = "入　　力"
        '
        'ComboBoxA2
        '
        Me.ComboBoxA2.ItemHeight = 12
        Me.ComboBoxA2.Items.AddRange(New Object() {"右上", "左上", "右下", "左下"})
        Me.ComboBoxA2.Location = New System.Drawing.Point(8, 30)
        Me.ComboBoxA2.Name = "ComboBoxA2"
        Me.ComboBoxA2.Size = New System.Drawing.Size(128, 20)
        Me.ComboBoxA2.TabIndex = 2
        '
        'ComboBoxA1
        '
        Me.ComboBoxA1.Items.AddRange(New Object() {"yyyy年M月dd日", "yyyy/M/dd"})
        Me.ComboBoxA1.Location = New System.Drawing.Point(8, 8)
        Me.ComboBoxA1.Name = "ComboBoxA1"
        Me.ComboBoxA1.Size = New System.Drawing.Size(128, 20)
        Me.ComboBoxA1.TabIndex = 45
        '
        'CheckBoxA
        '
        Me.CheckBoxA.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxA.Location = New System.Drawing.Point(8, 254)
        Me.CheckBoxA.Name = "CheckBoxA"
        Me.CheckBoxA.Size = New System.Drawing.Size(136, 20)
        Me.CheckBoxA.TabIndex = 61
        Me.CheckBoxA.Text = "日付を入れる"
        '
        'GroupBoxA2
        '
        Me.GroupBoxA2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBoxA2.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxAS, Me.NumericUpDownAY, Me.NumericUpDownAX, Me.LabelA2, Me.LabelA1})
        Me.GroupBoxA2.Location = New System.Drawing.Point(152, 302)
        Me.GroupBoxA2.Name = "GroupBoxA2"
        Me.GroupBoxA2.Size = New System.Drawing.Size(84, 98)
        Me.GroupBoxA2.TabIndex = 68
        Me.GroupBoxA2.TabStop = False
        '
        'CheckBoxAS
        '
        Me.CheckBoxAS.Location = New System.Drawing.Point(5, 12)
        Me.CheckBoxAS.Name = "CheckBoxAS"
        Me.CheckBoxAS.Size = New System.Drawing.Size(73, 37)
        Me.CheckBoxAS.TabIndex = 48
        Me.CheckBoxAS.Text = "配置変更(端から)"
        '
        'NumericUpDownAY
        '
        Me.NumericUpDownAY.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownAY.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownAY.Location = New System.Drawing.Point(16, 72)
        Me.NumericUpDownAY.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownAY.Name = "NumericUpDownAY"
        Me.NumericUpDownAY.Size = New System.Drawing.Size(64, 19)
        Me.NumericUpDownAY.TabIndex = 6
        Me.NumericUpDownAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownAX
        '
        Me.NumericUpDownAX.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDownAX.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownAX.Location = New System.Drawing.Point(16, 56)
        Me.NumericUpDownAX.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDownAX.Name = "NumericUpDownAX"
        Me.NumericUpDownAX.Size = New System.Drawing.Size(64, 19)
        Me.NumericUpDownAX.TabIndex = 5
        Me.NumericUpDownAX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelA2
        '
        Me.LabelA2.Location = New System.Drawing.Point(6, 72)
        Me.LabelA2.Name = "LabelA2"
        Me.LabelA2.Size = New System.Drawing.Size(8, 16)
        Me.LabelA2.TabIndex = 54
        Me.LabelA2.Text = "Y"
        Me.LabelA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelA1
        '
        Me.LabelA1.Location = New System.Drawing.Point(6, 56)
        Me.LabelA1.Name = "LabelA1"
        Me.LabelA1.Size = New System.Drawing.Size(8, 16)
        Me.LabelA1.TabIndex = 53
        Me.LabelA1.Text = "X"
        Me.LabelA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePickerA
        '
        Me.DateTimePickerA.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.DateTimePickerA.Location = New System.Drawing.Point(8, 278)
        Me.DateTimePickerA.Name = "DateTimePickerA"
        Me.DateTimePickerA.Size = New System.Drawing.Size(144, 19)
        Me.DateTimePickerA.TabIndex = 62
        Me.DateTimePickerA.Value = New Date(2003, 5, 14, 0, 0, 0, 0)
        '
        'TextBox1
        '
        Me.TextBox1.AutoSize = False
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.No
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(8, 80)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(104, 20)
        Me.TextBox1.TabIndex = 56
        Me.TextBox1.Text = "倍　率"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(88, 136)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 22)
        Me.Button3.TabIndex = 55
        Me.Button3.Text = "フォント設定"
        Me.Button3.Visible = False
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Location = New System.Drawing.Point(8, 136)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(72, 22)
        Me.Button5.TabIndex = 51
        Me.Button5.Text = "ページ設定"
        Me.Button5.Visible = False
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"自動", "500%", "200%", "150%", "100%", " 75%", " 50%", " 25%", " 10%"})
        Me.ComboBox6.Location = New System.Drawing.Point(112, 80)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(72, 20)
        Me.ComboBox6.TabIndex = 50
        Me.ComboBox6.Text = "自動"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Cursor = System.Windows.Forms.Cursors.Default
        Me.NumericUpDown1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(112, 48)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(72, 21)
        Me.NumericUpDown1.TabIndex = 4
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(8, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(224, 22)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "印　刷"
        '
        'TextBox0001
        '
        Me.TextBox0001.AutoSize = False
        Me.TextBox0001.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox0001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox0001.Cursor = System.Windows.Forms.Cursors.No
        Me.TextBox0001.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox0001.Location = New System.Drawing.Point(8, 48)
        Me.TextBox0001.Name = "TextBox0001"
        Me.TextBox0001.ReadOnly = True
        Me.TextBox0001.Size = New System.Drawing.Size(104, 20)
        Me.TextBox0001.TabIndex = 43
        Me.TextBox0001.Text = "プレビューページ"
        Me.TextBox0001.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'ListBox1
        '
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(8, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(152, 448)
        Me.ListBox1.TabIndex = 11
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(8, 208)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 32)
        Me.Button6.TabIndex = 79
        Me.Button6.Text = "枠線の有無の設定"
        '
        'GroupBoxS1
        '
        Me.GroupBoxS1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.GroupBoxS1.Location = New System.Drawing.Point(8, 192)
        Me.GroupBoxS1.Name = "GroupBoxS1"
        Me.GroupBoxS1.Size = New System.Drawing.Size(224, 3)
        Me.GroupBoxS1.TabIndex = 69
        Me.GroupBoxS1.TabStop = False
        '
        'GOPRI
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(872, 686)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ListBox1, Me.PrintPreviewControl1, Me.GroupBox1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GOPRI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "印刷"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBoxC2.ResumeLayout(False)
        CType(Me.NumericUpDownCY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxB2.ResumeLayout(False)
        CType(Me.NumericUpDownBY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownBX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxC.ResumeLayout(False)
        Me.GroupBoxB.ResumeLayout(False)
        Me.GroupBoxA.ResumeLayout(False)
        Me.GroupBoxA2.ResumeLayout(False)
        CType(Me.NumericUpDownAY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox0001 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument4 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument5 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument6 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument7 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument8 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument9 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument10 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument11 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument12 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument13 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument14 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument15 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument16 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument17 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument18 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument19 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument20 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ButtonFA As System.Windows.Forms.Button
    Friend WithEvents ButtonFC As System.Windows.Forms.Button
    Friend WithEvents ButtonFB As System.Windows.Forms.Button
    Friend WithEvents GroupBoxC2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxCS As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownCY As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownCX As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelC2 As System.Windows.Forms.Label
    Friend WithEvents LabelC1 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxB2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxBS As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownBY As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownBX As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelB2 As System.Windows.Forms.Label
    Friend WithEvents LabelB1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxC As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxCB As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxC As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxCU As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonC As System.Windows.Forms.Button
    Friend WithEvents ComboBoxC As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxC As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxB As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxBB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBU As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonB As System.Windows.Forms.Button
    Friend WithEvents ComboBoxB2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxB1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxB As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxA As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxAB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAU As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonA As System.Windows.Forms.Button
    Friend WithEvents ComboBoxA2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxA1 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxA As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxA2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxAS As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDownAY As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownAX As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelA2 As System.Windows.Forms.Label
    Friend WithEvents LabelA1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerA As System.Windows.Forms.DateTimePicker
    Friend WithEvents FontDialogA As System.Windows.Forms.FontDialog
    Friend WithEvents FontDialogB As System.Windows.Forms.FontDialog
    Friend WithEvents FontDialogC As System.Windows.Forms.FontDialog
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PrintDocument21 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument22 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument23 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBoxS1 As System.Windows.Forms.GroupBox
End Class
