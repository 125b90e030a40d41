<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form5))
        Me.Button501 = New System.Windows.Forms.Button
        Me.Button502 = New System.Windows.Forms.Button
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label405 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label402 = New System.Windows.Forms.Label
        Me.Label404 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox501 = New System.Windows.Forms.TextBox
        Me.Label601 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Button501
        '
        Me.Button501.BackColor = System.Drawing.SystemColors.Control
        Me.Button501.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button501.Location = New System.Drawing.Point(344, 8)
        Me.Button501.Name = "Button501"
        Me.Button501.Size = New System.Drawing.Size(88, 23)
        Me.Button501.TabIndex = 12
        Me.Button501.Text = "OK"
        '
        'Button502
        '
        Me.Button502.BackColor = System.Drawing.SystemColors.Control
        Me.Button502.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button502.Location = New System.Drawing.Point(456, 8)
        Me.Button502.Name = "Button502"
        Me.Button502.Size = New System.Drawing.Size(88, 23)
        Me.Button502.TabIndex = 13
        Me.Button502.Text = "キャンセル"
        '
        'ComboBox20
        '
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox20.Location = New System.Drawing.Point(320, 328)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox20.TabIndex = 246
        '
        'ComboBox19
        '
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox19.Location = New System.Drawing.Point(320, 304)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox19.TabIndex = 245
        '
        'ComboBox18
        '
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox18.Location = New System.Drawing.Point(320, 280)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox18.TabIndex = 244
        '
        'ComboBox17
        '
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox17.Location = New System.Drawing.Point(320, 256)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox17.TabIndex = 243
        '
        'ComboBox16
        '
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox16.Location = New System.Drawing.Point(320, 232)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox16.TabIndex = 242
        '
        'ComboBox15
        '
        Me.ComboBox15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox15.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox15.Location = New System.Drawing.Point(320, 208)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox15.TabIndex = 241
        '
        'ComboBox14
        '
        Me.ComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox14.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox14.Location = New System.Drawing.Point(320, 184)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox14.TabIndex = 240
        '
        'ComboBox13
        '
        Me.ComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox13.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox13.Location = New System.Drawing.Point(320, 160)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox13.TabIndex = 239
        '
        'ComboBox12
        '
        Me.ComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox12.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox12.Location = New System.Drawing.Point(320, 136)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox12.TabIndex = 238
        '
        'RadioButton19
        '
        Me.RadioButton19.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton19.AutoCheck = False
        Me.RadioButton19.Location = New System.Drawing.Point(224, 328)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton19.TabIndex = 237
        Me.RadioButton19.Text = "有り"
        Me.RadioButton19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton20
        '
        Me.RadioButton20.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton20.AutoCheck = False
        Me.RadioButton20.Location = New System.Drawing.Point(272, 328)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton20.TabIndex = 236
        Me.RadioButton20.Text = "無し"
        Me.RadioButton20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton17
        '
        Me.RadioButton17.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton17.AutoCheck = False
        Me.RadioButton17.Location = New System.Drawing.Point(224, 304)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton17.TabIndex = 235
        Me.RadioButton17.Text = "有り"
        Me.RadioButton17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton18
        '
        Me.RadioButton18.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton18.AutoCheck = False
        Me.RadioButton18.Location = New System.Drawing.Point(272, 304)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton18.TabIndex = 234
        Me.RadioButton18.Text = "無し"
        Me.RadioButton18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton15
        '
        Me.RadioButton15.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton15.AutoCheck = False
        Me.RadioButton15.Location = New System.Drawing.Point(224, 280)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton15.TabIndex = 233
        Me.RadioButton15.Text = "有り"
        Me.RadioButton15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton16
        '
        Me.RadioButton16.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton16.AutoCheck = False
        Me.RadioButton16.Location = New System.Drawing.Point(272, 280)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton16.TabIndex = 232
        Me.RadioButton16.Text = "無し"
        Me.RadioButton16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton13
        '
        Me.RadioButton13.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton13.AutoCheck = False
        Me.RadioButton13.Location = New System.Drawing.Point(224, 256)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton13.TabIndex = 231
        Me.RadioButton13.Text = "有り"
        Me.RadioButton13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton14
        '
        Me.RadioButton14.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton14.AutoCheck = False
        Me.RadioButton14.Location = New System.Drawing.Point(272, 256)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton14.TabIndex = 230
        Me.RadioButton14.Text = "無し"
        Me.RadioButton14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton11
        '
        Me.RadioButton11.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton11.AutoCheck = False
        Me.RadioButton11.Location = New System.Drawing.Point(224, 232)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton11.TabIndex = 229
        Me.RadioButton11.Text = "有り"
        Me.RadioButton11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton12
        '
        Me.RadioButton12.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton12.AutoCheck = False
        Me.RadioButton12.Location = New System.Drawing.Point(272, 232)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton12.TabIndex = 228
        Me.RadioButton12.Text = "無し"
        Me.RadioButton12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton9
        '
        Me.RadioButton9.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton9.AutoCheck = False
        Me.RadioButton9.Location = New System.Drawing.Point(224, 208)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton9.TabIndex = 227
        Me.RadioButton9.Text = "有り"
        Me.RadioButton9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton10
        '
        Me.RadioButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton10.AutoCheck = False
        Me.RadioButton10.Location = New System.Drawing.Point(272, 208)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton10.TabIndex = 226
        Me.RadioButton10.Text = "無し"
        Me.RadioButton10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton7
        '
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.AutoCheck = False
        Me.RadioButton7.Location = New System.Drawing.Point(224, 184)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton7.TabIndex = 225
        Me.RadioButton7.Text = "有り"
        Me.RadioButton7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton8
        '
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.AutoCheck = False
        Me.RadioButton8.Location = New System.Drawing.Point(272, 184)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton8.TabIndex = 224
        Me.RadioButton8.Text = "無し"
        Me.RadioButton8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.AutoCheck = False
        Me.RadioButton5.Location = New System.Drawing.Point(224, 160)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton5.TabIndex = 223
        Me.RadioButton5.Text = "有り"
        Me.RadioButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.AutoCheck = False
        Me.RadioButton6.Location = New System.Drawing.Point(272, 160)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton6.TabIndex = 222
        Me.RadioButton6.Text = "無し"
        Me.RadioButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.AutoCheck = False
        Me.RadioButton3.Location = New System.Drawing.Point(224, 136)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton3.TabIndex = 221
        Me.RadioButton3.Text = "有り"
        Me.RadioButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.AutoCheck = False
        Me.RadioButton4.Location = New System.Drawing.Point(272, 136)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton4.TabIndex = 220
        Me.RadioButton4.Text = "無し"
        Me.RadioButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.AutoCheck = False
        Me.RadioButton2.Location = New System.Drawing.Point(272, 112)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton2.TabIndex = 219
        Me.RadioButton2.Text = "無し"
        Me.RadioButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.AutoCheck = False
        Me.RadioButton1.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButton1.Location = New System.Drawing.Point(224, 112)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(48, 24)
        Me.RadioButton1.TabIndex = 218
        Me.RadioButton1.Text = "有り"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox11
        '
        Me.ComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox11.Items.AddRange(New Object() {"H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"})
        Me.ComboBox11.Location = New System.Drawing.Point(320, 112)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(144, 21)
        Me.ComboBox11.TabIndex = 217
        '
        'TextBox7
        '
        Me.TextBox7.AutoSize = False
        Me.TextBox7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox7.Location = New System.Drawing.Point(64, 184)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(72, 24)
        Me.TextBox7.TabIndex = 185
        Me.TextBox7.Text = ""
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(16, 280)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 24)
        Me.Label23.TabIndex = 199
        Me.Label23.Text = "8"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox13
        '
        Me.TextBox13.AutoSize = False
        Me.TextBox13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox13.Location = New System.Drawing.Point(64, 256)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(72, 24)
        Me.TextBox13.TabIndex = 194
        Me.TextBox13.Text = ""
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.AutoSize = False
        Me.TextBox15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox15.Location = New System.Drawing.Point(64, 280)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(72, 24)
        Me.TextBox15.TabIndex = 197
        Me.TextBox15.Text = ""
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(16, 232)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 24)
        Me.Label22.TabIndex = 193
        Me.Label22.Text = "6"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox6.Location = New System.Drawing.Point(136, 232)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox6.TabIndex = 212
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox5.Location = New System.Drawing.Point(136, 208)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox5.TabIndex = 211
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 136)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 24)
        Me.Label20.TabIndex = 181
        Me.Label20.Text = "2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox11
        '
        Me.TextBox11.AutoSize = False
        Me.TextBox11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox11.Location = New System.Drawing.Point(64, 232)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(72, 24)
        Me.TextBox11.TabIndex = 191
        Me.TextBox11.Text = ""
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 160)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 24)
        Me.Label19.TabIndex = 184
        Me.Label19.Text = "3"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox8
        '
        Me.TextBox8.AutoSize = False
        Me.TextBox8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox8.Location = New System.Drawing.Point(464, 184)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(80, 24)
        Me.TextBox8.TabIndex = 186
        Me.TextBox8.Text = ""
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 48)
        Me.Label12.TabIndex = 177
        Me.Label12.Text = "断面　番号"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 24)
        Me.Label7.TabIndex = 196
        Me.Label7.Text = "7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox4
        '
        Me.TextBox4.AutoSize = False
        Me.TextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox4.Location = New System.Drawing.Point(464, 136)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 24)
        Me.TextBox4.TabIndex = 180
        Me.TextBox4.Text = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(136, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 48)
        Me.Label28.TabIndex = 176
        Me.Label28.Text = "ライナープレート板厚"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox10
        '
        Me.TextBox10.AutoSize = False
        Me.TextBox10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox10.Location = New System.Drawing.Point(464, 208)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(80, 24)
        Me.TextBox10.TabIndex = 189
        Me.TextBox10.Text = ""
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.AutoSize = False
        Me.TextBox12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox12.Location = New System.Drawing.Point(464, 232)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(80, 24)
        Me.TextBox12.TabIndex = 192
        Me.TextBox12.Text = ""
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.AutoSize = False
        Me.TextBox19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox19.Location = New System.Drawing.Point(64, 328)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(72, 24)
        Me.TextBox19.TabIndex = 203
        Me.TextBox19.Text = ""
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.AutoSize = False
        Me.TextBox20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox20.Location = New System.Drawing.Point(464, 328)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(80, 24)
        Me.TextBox20.TabIndex = 204
        Me.TextBox20.Text = ""
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.AutoSize = False
        Me.TextBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox2.Location = New System.Drawing.Point(464, 112)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(80, 24)
        Me.TextBox2.TabIndex = 174
        Me.TextBox2.Text = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.AutoSize = False
        Me.TextBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox6.Location = New System.Drawing.Point(464, 160)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(80, 24)
        Me.TextBox6.TabIndex = 183
        Me.TextBox6.Text = ""
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.AutoSize = False
        Me.TextBox14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox14.Location = New System.Drawing.Point(464, 256)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(80, 24)
        Me.TextBox14.TabIndex = 195
        Me.TextBox14.Text = ""
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.AutoSize = False
        Me.TextBox16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox16.Location = New System.Drawing.Point(464, 280)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(80, 24)
        Me.TextBox16.TabIndex = 198
        Me.TextBox16.Text = ""
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(16, 112)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 24)
        Me.Label25.TabIndex = 178
        Me.Label25.Text = "1"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(16, 184)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 24)
        Me.Label26.TabIndex = 187
        Me.Label26.Text = "4"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox3
        '
        Me.TextBox3.AutoSize = False
        Me.TextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox3.Location = New System.Drawing.Point(64, 136)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(72, 24)
        Me.TextBox3.TabIndex = 179
        Me.TextBox3.Text = ""
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox7.Location = New System.Drawing.Point(136, 256)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox7.TabIndex = 213
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 328)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 24)
        Me.Label21.TabIndex = 205
        Me.Label21.Text = "10"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox9
        '
        Me.TextBox9.AutoSize = False
        Me.TextBox9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox9.Location = New System.Drawing.Point(64, 208)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(72, 24)
        Me.TextBox9.TabIndex = 188
        Me.TextBox9.Text = ""
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox1.Location = New System.Drawing.Point(136, 112)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox1.TabIndex = 207
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(16, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(528, 24)
        Me.Label4.TabIndex = 206
        Me.Label4.Text = "各断面別データ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label405
        '
        Me.Label405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label405.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label405.Location = New System.Drawing.Point(464, 64)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(80, 48)
        Me.Label405.TabIndex = 172
        Me.Label405.Text = "補強リングの間隔　  LH(m)"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox18
        '
        Me.TextBox18.AutoSize = False
        Me.TextBox18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox18.Location = New System.Drawing.Point(464, 304)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(80, 24)
        Me.TextBox18.TabIndex = 201
        Me.TextBox18.Text = ""
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label402
        '
        Me.Label402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label402.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label402.Location = New System.Drawing.Point(224, 64)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(96, 48)
        Me.Label402.TabIndex = 170
        Me.Label402.Text = "補強リングの　有無"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label404
        '
        Me.Label404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label404.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label404.Location = New System.Drawing.Point(320, 64)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(144, 48)
        Me.Label404.TabIndex = 171
        Me.Label404.Text = "補強リングの鋼材寸法"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(16, 208)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 24)
        Me.Label27.TabIndex = 190
        Me.Label27.Text = "5"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox10.Location = New System.Drawing.Point(136, 328)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox10.TabIndex = 216
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox9.Location = New System.Drawing.Point(136, 304)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox9.TabIndex = 215
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox8.Location = New System.Drawing.Point(136, 280)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox8.TabIndex = 214
        '
        'Label24
        '
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(64, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 48)
        Me.Label24.TabIndex = 175
        Me.Label24.Text = "地表面よりの深さ h(m)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 304)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 24)
        Me.Label18.TabIndex = 202
        Me.Label18.Text = "9"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.AutoSize = False
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(64, 112)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 24)
        Me.TextBox1.TabIndex = 173
        Me.TextBox1.Text = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox4.Location = New System.Drawing.Point(136, 184)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox4.TabIndex = 210
        '
        'TextBox5
        '
        Me.TextBox5.AutoSize = False
        Me.TextBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox5.Location = New System.Drawing.Point(64, 160)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(72, 24)
        Me.TextBox5.TabIndex = 182
        Me.TextBox5.Text = ""
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox3.Location = New System.Drawing.Point(136, 160)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox3.TabIndex = 209
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"})
        Me.ComboBox2.Location = New System.Drawing.Point(136, 136)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox2.TabIndex = 208
        '
        'TextBox17
        '
        Me.TextBox17.AutoSize = False
        Me.TextBox17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox17.Location = New System.Drawing.Point(64, 304)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(72, 24)
        Me.TextBox17.TabIndex = 200
        Me.TextBox17.Text = ""
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox501
        '
        Me.TextBox501.AutoSize = False
        Me.TextBox501.Location = New System.Drawing.Point(224, 8)
        Me.TextBox501.Name = "TextBox501"
        Me.TextBox501.Size = New System.Drawing.Size(88, 24)
        Me.TextBox501.TabIndex = 247
        Me.TextBox501.Text = ""
        Me.TextBox501.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label601
        '
        Me.Label601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label601.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label601.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label601.Location = New System.Drawing.Point(16, 8)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(208, 24)
        Me.Label601.TabIndex = 248
        Me.Label601.Text = "断面数　Ｎ≦10(最大10断面)"
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Bitmap)
        Me.PictureBox1.Location = New System.Drawing.Point(168, 360)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(384, 176)
        Me.PictureBox1.TabIndex = 249
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Bitmap)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 360)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(168, 184)
        Me.PictureBox2.TabIndex = 250
        Me.PictureBox2.TabStop = False
        '
        'Form5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(560, 541)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PictureBox2, Me.ComboBox20, Me.ComboBox19, Me.ComboBox18, Me.ComboBox17, Me.ComboBox16, Me.ComboBox15, Me.ComboBox14, Me.ComboBox13, Me.ComboBox12, Me.ComboBox11, Me.ComboBox6, Me.ComboBox5, Me.ComboBox7, Me.ComboBox1, Me.ComboBox10, Me.ComboBox9, Me.ComboBox8, Me.ComboBox4, Me.ComboBox3, Me.PictureBox1, Me.TextBox501, Me.Label601, Me.ComboBox2, Me.RadioButton19, Me.RadioButton20, Me.RadioButton17, Me.RadioButton18, Me.RadioButton15, Me.RadioButton16, Me.RadioButton13, Me.RadioButton14, Me.RadioButton11, Me.RadioButton12, Me.RadioButton9, Me.RadioButton10, Me.RadioButton7, Me.RadioButton8, Me.RadioButton5, Me.RadioButton6, Me.RadioButton3, Me.RadioButton4, Me.RadioButton2, Me.RadioButton1, Me.TextBox7, Me.Label23, Me.TextBox13, Me.TextBox15, Me.Label22, Me.Label20, Me.TextBox11, Me.Label19, Me.TextBox8, Me.Label12, Me.Label7, Me.TextBox4, Me.Label28, Me.TextBox10, Me.TextBox12, Me.TextBox19, Me.TextBox20, Me.TextBox2, Me.TextBox6, Me.TextBox14, Me.TextBox16, Me.Label25, Me.Label26, Me.TextBox3, Me.Label21, Me.TextBox9, Me.Label4, Me.Label405, Me.TextBox18, Me.Label402, Me.Label404, Me.Label27, Me.Label24, Me.Label18, Me.TextBox1, Me.TextBox5, Me.TextBox17, Me.Button501, Me.Button502})
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ライナープレート構造設計値の設定"
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents Button501 As System.Windows.Forms.Button
    Friend WithEvents Button502 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label601 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
