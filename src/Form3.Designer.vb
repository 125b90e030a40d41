<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.GroupBox301 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.CheckedListBox3 = New System.Windows.Forms.CheckedListBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.TextBox327 = New System.Windows.Forms.TextBox
        Me.TextBox326 = New System.Windows.Forms.TextBox
        Me.TextBox325 = New System.Windows.Forms.TextBox
        Me.TextBox324 = New System.Windows.Forms.TextBox
        Me.Label309 = New System.Windows.Forms.Label
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.TextBox306 = New System.Windows.Forms.TextBox
        Me.TextBox305 = New System.Windows.Forms.TextBox
        Me.TextBox304 = New System.Windows.Forms.TextBox
        Me.TextBox303 = New System.Windows.Forms.TextBox
        Me.Label303 = New System.Windows.Forms.Label
        Me.TextBox301 = New System.Windows.Forms.TextBox
        Me.TextBox302 = New System.Windows.Forms.TextBox
        Me.Button301 = New System.Windows.Forms.Button
        Me.Button302 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox301 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.GroupBox301.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox301, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label301
        '
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label301.Location = New System.Drawing.Point(8, 24)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(250, 24)
        Me.Label301.TabIndex = 5
        Me.Label301.Text = "深 礎 杭 径          ：Ｄ(m)"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label302
        '
        Me.Label302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label302.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label302.Location = New System.Drawing.Point(8, 48)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(250, 24)
        Me.Label302.TabIndex = 6
        Me.Label302.Text = "深 礎 杭 長　        ：Ｌ(m)"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox301
        '
        Me.GroupBox301.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox301.Controls.Add(Me.GroupBox3)
        Me.GroupBox301.Controls.Add(Me.TextBox3)
        Me.GroupBox301.Controls.Add(Me.Label16)
        Me.GroupBox301.Controls.Add(Me.Label318)
        Me.GroupBox301.Controls.Add(Me.Label317)
        Me.GroupBox301.Controls.Add(Me.TextBox327)
        Me.GroupBox301.Controls.Add(Me.TextBox326)
        Me.GroupBox301.Controls.Add(Me.TextBox325)
        Me.GroupBox301.Controls.Add(Me.TextBox324)
        Me.GroupBox301.Controls.Add(Me.Label309)
        Me.GroupBox301.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox301.Location = New System.Drawing.Point(8, 200)
        Me.GroupBox301.Name = "GroupBox301"
        Me.GroupBox301.Size = New System.Drawing.Size(336, 91)
        Me.GroupBox301.TabIndex = 0
        Me.GroupBox301.TabStop = False
        Me.GroupBox301.Text = "ライナープレートの入力"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.TextBox5)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.CheckedListBox3)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(3, 97)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(336, 88)
        Me.GroupBox3.TabIndex = 49
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ライナープレートの入力"
        '
        'TextBox4
        '
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox4.Location = New System.Drawing.Point(240, 56)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(88, 20)
        Me.TextBox4.TabIndex = 48
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(232, 24)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "ﾗｲﾅｰﾌﾟﾚｰﾄの許容応力度  ：σLa(N/㎜2)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(16, 344)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 24)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "12"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(16, 320)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 24)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "11"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox5.Location = New System.Drawing.Point(152, 344)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(88, 20)
        Me.TextBox5.TabIndex = 29
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox6.Location = New System.Drawing.Point(64, 344)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(88, 20)
        Me.TextBox6.TabIndex = 28
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox7.Location = New System.Drawing.Point(152, 320)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(88, 20)
        Me.TextBox7.TabIndex = 27
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox8.Location = New System.Drawing.Point(64, 320)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(88, 20)
        Me.TextBox8.TabIndex = 26
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(8, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(232, 32)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "ライナープレート鋼材の選定"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckedListBox3
        '
        Me.CheckedListBox3.Items.AddRange(New Object() {"SS330", "SPHC"})
        Me.CheckedListBox3.Location = New System.Drawing.Point(240, 24)
        Me.CheckedListBox3.Name = "CheckedListBox3"
        Me.CheckedListBox3.Size = New System.Drawing.Size(88, 34)
        Me.CheckedListBox3.TabIndex = 43
        '
        'TextBox3
        '
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox3.Location = New System.Drawing.Point(258, 56)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(70, 24)
        Me.TextBox3.TabIndex = 48
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(250, 24)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "ﾗｲﾅｰﾌﾟﾚｰﾄの許容応力度  ：σLa(N/㎜2)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label318
        '
        Me.Label318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label318.Location = New System.Drawing.Point(16, 344)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(48, 24)
        Me.Label318.TabIndex = 41
        Me.Label318.Text = "12"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label317
        '
        Me.Label317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label317.Location = New System.Drawing.Point(16, 320)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(48, 24)
        Me.Label317.TabIndex = 40
        Me.Label317.Text = "11"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox327
        '
        Me.TextBox327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox327.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox327.Location = New System.Drawing.Point(152, 344)
        Me.TextBox327.Name = "TextBox327"
        Me.TextBox327.Size = New System.Drawing.Size(88, 20)
        Me.TextBox327.TabIndex = 29
        Me.TextBox327.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox326
        '
        Me.TextBox326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox326.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox326.Location = New System.Drawing.Point(64, 344)
        Me.TextBox326.Name = "TextBox326"
        Me.TextBox326.Size = New System.Drawing.Size(88, 20)
        Me.TextBox326.TabIndex = 28
        Me.TextBox326.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox325
        '
        Me.TextBox325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox325.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox325.Location = New System.Drawing.Point(152, 320)
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New System.Drawing.Size(88, 20)
        Me.TextBox325.TabIndex = 27
        Me.TextBox325.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox324
        '
        Me.TextBox324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox324.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox324.Location = New System.Drawing.Point(64, 320)
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New System.Drawing.Size(88, 20)
        Me.TextBox324.TabIndex = 26
        Me.TextBox324.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label309
        '
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label309.Location = New System.Drawing.Point(8, 24)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(250, 32)
        Me.Label309.TabIndex = 32
        Me.Label309.Text = "ライナープレート鋼材の選定"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.Items.AddRange(New Object() {"SS330", "SPHC"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(258, 24)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(70, 34)
        Me.CheckedListBox1.TabIndex = 43
        '
        'Label306
        '
        Me.Label306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label306.Location = New System.Drawing.Point(8, 144)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(250, 24)
        Me.Label306.TabIndex = 44
        Me.Label306.Text = "深礎土留め工天端高さ ：PH(m)"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label305
        '
        Me.Label305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label305.Location = New System.Drawing.Point(8, 96)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(250, 24)
        Me.Label305.TabIndex = 43
        Me.Label305.Text = "その他上載荷重       ：w(kN/m2)"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label304
        '
        Me.Label304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label304.Location = New System.Drawing.Point(8, 72)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(250, 24)
        Me.Label304.TabIndex = 42
        Me.Label304.Text = "上 載 荷 重          ：q(kN/m2)"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox306
        '
        Me.TextBox306.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox306.Location = New System.Drawing.Point(258, 144)
        Me.TextBox306.Multiline = True
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New System.Drawing.Size(70, 24)
        Me.TextBox306.TabIndex = 8
        Me.TextBox306.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox305
        '
        Me.TextBox305.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox305.Location = New System.Drawing.Point(258, 120)
        Me.TextBox305.Multiline = True
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New System.Drawing.Size(70, 24)
        Me.TextBox305.TabIndex = 7
        Me.TextBox305.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox304
        '
        Me.TextBox304.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox304.Location = New System.Drawing.Point(258, 96)
        Me.TextBox304.Multiline = True
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New System.Drawing.Size(70, 24)
        Me.TextBox304.TabIndex = 6
        Me.TextBox304.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox303
        '
        Me.TextBox303.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox303.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox303.Location = New System.Drawing.Point(258, 72)
        Me.TextBox303.MaxLength = 2
        Me.TextBox303.Multiline = True
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New System.Drawing.Size(70, 24)
        Me.TextBox303.TabIndex = 5
        Me.TextBox303.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label303
        '
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label303.Location = New System.Drawing.Point(8, 120)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(250, 24)
        Me.Label303.TabIndex = 0
        Me.Label303.Text = "地 盤 標 高　        ：GH(m)"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox301
        '
        Me.TextBox301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox301.Location = New System.Drawing.Point(258, 24)
        Me.TextBox301.Multiline = True
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(70, 24)
        Me.TextBox301.TabIndex = 4
        Me.TextBox301.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox302
        '
        Me.TextBox302.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox302.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox302.Location = New System.Drawing.Point(258, 48)
        Me.TextBox302.Multiline = True
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New System.Drawing.Size(70, 24)
        Me.TextBox302.TabIndex = 3
        Me.TextBox302.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button301
        '
        Me.Button301.BackColor = System.Drawing.SystemColors.Control
        Me.Button301.Location = New System.Drawing.Point(537, 24)
        Me.Button301.Name = "Button301"
        Me.Button301.Size = New System.Drawing.Size(95, 23)
        Me.Button301.TabIndex = 1
        Me.Button301.Text = "OK"
        Me.Button301.UseVisualStyleBackColor = False
        '
        'Button302
        '
        Me.Button302.BackColor = System.Drawing.SystemColors.Control
        Me.Button302.Location = New System.Drawing.Point(537, 56)
        Me.Button302.Name = "Button302"
        Me.Button302.Size = New System.Drawing.Size(95, 23)
        Me.Button302.TabIndex = 2
        Me.Button302.Text = "キャンセル"
        Me.Button302.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.CheckedListBox2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 365)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(333, 176)
        Me.GroupBox1.TabIndex = 46
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "モルタルライニング・吹付けコンクリートの入力"
        '
        'TextBox15
        '
        Me.TextBox15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox15.Location = New System.Drawing.Point(255, 72)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(73, 24)
        Me.TextBox15.TabIndex = 51
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(247, 24)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "吹付けコンクリートの強度：σck(N/㎜2)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox14
        '
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox14.Location = New System.Drawing.Point(255, 143)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(73, 24)
        Me.TextBox14.TabIndex = 49
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(8, 142)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(247, 24)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "補強筋の許容応力度  ：σsa(N/㎜2)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox2
        '
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox2.Location = New System.Drawing.Point(255, 48)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(73, 24)
        Me.TextBox2.TabIndex = 47
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(247, 24)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "ﾗｲﾆﾝｸﾞ・吹付け許容引張  ：σta(N/㎜2)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox1
        '
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(255, 24)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(73, 24)
        Me.TextBox1.TabIndex = 45
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(247, 24)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "ﾗｲﾆﾝｸ・吹付けﾞの許容応力：σca(N/㎜2)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.Items.AddRange(New Object() {"SD295A", "SD295B", "SD345"})
        Me.CheckedListBox2.Location = New System.Drawing.Point(255, 95)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(73, 49)
        Me.CheckedListBox2.TabIndex = 43
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(16, 344)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 24)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "12"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(16, 320)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 24)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "11"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(8, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(247, 48)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "補強鉄筋の選定"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox301)
        Me.GroupBox2.Controls.Add(Me.Label304)
        Me.GroupBox2.Controls.Add(Me.TextBox302)
        Me.GroupBox2.Controls.Add(Me.TextBox303)
        Me.GroupBox2.Controls.Add(Me.TextBox306)
        Me.GroupBox2.Controls.Add(Me.Label301)
        Me.GroupBox2.Controls.Add(Me.TextBox305)
        Me.GroupBox2.Controls.Add(Me.Label306)
        Me.GroupBox2.Controls.Add(Me.Label305)
        Me.GroupBox2.Controls.Add(Me.TextBox304)
        Me.GroupBox2.Controls.Add(Me.Label302)
        Me.GroupBox2.Controls.Add(Me.Label303)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(336, 176)
        Me.GroupBox2.TabIndex = 47
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "形状・荷重"
        '
        'PictureBox301
        '
        Me.PictureBox301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox301.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PictureBox301.Image = CType(resources.GetObject("PictureBox301.Image"), System.Drawing.Image)
        Me.PictureBox301.Location = New System.Drawing.Point(352, 96)
        Me.PictureBox301.Name = "PictureBox301"
        Me.PictureBox301.Size = New System.Drawing.Size(288, 304)
        Me.PictureBox301.TabIndex = 45
        Me.PictureBox301.TabStop = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(350, 410)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(288, 23)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "ライナープレートの弾性係数：E=2.0xE5 N/㎜2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(350, 430)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(276, 23)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "＊ライナープレートの許容応力度(施工時標準値)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(353, 453)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(273, 23)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "SS330 σLa=175 N/㎜2　SPHC σLa=145 N/mm2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(353, 497)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(282, 19)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "補強リングの許容応力度：SS400 σHa=210 N/㎜2"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(350, 516)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(273, 23)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "ﾓﾙﾀﾙﾗｲﾆﾝｸﾞの弾性係数：E=6.8xE3 N/㎜2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(350, 479)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(278, 21)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = "＊補強リングの鋼材・許容応力度(施工時標準値)"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox4.Controls.Add(Me.TextBox9)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.TextBox10)
        Me.GroupBox4.Controls.Add(Me.TextBox11)
        Me.GroupBox4.Controls.Add(Me.TextBox12)
        Me.GroupBox4.Controls.Add(Me.TextBox13)
        Me.GroupBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(8, 299)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(338, 58)
        Me.GroupBox4.TabIndex = 58
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "補強リングの入力"
        '
        'TextBox9
        '
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox9.Location = New System.Drawing.Point(258, 24)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(70, 24)
        Me.TextBox9.TabIndex = 48
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(250, 24)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "補強リングの許容応力度  ：σHa(N/㎜2)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(16, 344)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 24)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "12"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(16, 320)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 24)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "11"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox10
        '
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox10.Location = New System.Drawing.Point(152, 344)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(88, 20)
        Me.TextBox10.TabIndex = 29
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox11.Location = New System.Drawing.Point(64, 344)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(88, 20)
        Me.TextBox11.TabIndex = 28
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox12.Location = New System.Drawing.Point(152, 320)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(88, 20)
        Me.TextBox12.TabIndex = 27
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox13
        '
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox13.Location = New System.Drawing.Point(64, 320)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(88, 20)
        Me.TextBox13.TabIndex = 26
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(648, 550)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button302)
        Me.Controls.Add(Me.Button301)
        Me.Controls.Add(Me.GroupBox301)
        Me.Controls.Add(Me.PictureBox301)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "形状・材料"
        Me.GroupBox301.ResumeLayout(False)
        Me.GroupBox301.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox301, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents GroupBox301 As System.Windows.Forms.GroupBox
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents TextBox327 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox326 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox325 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents Button301 As System.Windows.Forms.Button
    Friend WithEvents Button302 As System.Windows.Forms.Button
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox301 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CheckedListBox3 As System.Windows.Forms.CheckedListBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
