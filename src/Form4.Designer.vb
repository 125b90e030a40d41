<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label401 = New System.Windows.Forms.Label
        Me.TextBox401 = New System.Windows.Forms.TextBox
        Me.Button401 = New System.Windows.Forms.Button
        Me.Button402 = New System.Windows.Forms.Button
        Me.Label402 = New System.Windows.Forms.Label
        Me.Label403 = New System.Windows.Forms.Label
        Me.Label404 = New System.Windows.Forms.Label
        Me.Label405 = New System.Windows.Forms.Label
        Me.Label406 = New System.Windows.Forms.Label
        Me.Label407 = New System.Windows.Forms.Label
        Me.Label408 = New System.Windows.Forms.Label
        Me.Label410 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label411 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label412 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label413 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label414 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label415 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label416 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Label417 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.Label418 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.Label419 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'Label401
        '
        Me.Label401.Location = New System.Drawing.Point(8, 12)
        Me.Label401.Size = New System.Drawing.Size(64, 20)
        Me.Label401.Text = "層数"
        Me.Label401.Name = "Label401"
        '
        'TextBox401
        '
        Me.TextBox401.Location = New System.Drawing.Point(72, 8)
        Me.TextBox401.Size = New System.Drawing.Size(48, 19)
        Me.TextBox401.Text = ""
        Me.TextBox401.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox401.Name = "TextBox401"
        '
        'Button401
        '
        Me.Button401.Location = New System.Drawing.Point(368, 8)
        Me.Button401.Size = New System.Drawing.Size(88, 23)
        Me.Button401.Text = "OK"
        Me.Button401.Name = "Button401"
        '
        'Button402
        '
        Me.Button402.Location = New System.Drawing.Point(464, 8)
        Me.Button402.Size = New System.Drawing.Size(88, 23)
        Me.Button402.Text = "キャンセル"
        Me.Button402.Name = "Button402"
        '
        'Label402
        '
        Me.Label402.Location = New System.Drawing.Point(8, 40)
        Me.Label402.Size = New System.Drawing.Size(32, 20)
        Me.Label402.Text = "層"
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label402.Name = "Label402"
        '
        'Label403
        '
        Me.Label403.Location = New System.Drawing.Point(40, 40)
        Me.Label403.Size = New System.Drawing.Size(80, 20)
        Me.Label403.Text = "層厚 hi(m)"
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label403.Name = "Label403"
        '
        'Label404
        '
        Me.Label404.Location = New System.Drawing.Point(120, 40)
        Me.Label404.Size = New System.Drawing.Size(112, 20)
        Me.Label404.Text = "土質"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label404.Name = "Label404"
        '
        'Label405
        '
        Me.Label405.Location = New System.Drawing.Point(232, 40)
        Me.Label405.Size = New System.Drawing.Size(80, 20)
        Me.Label405.Text = "γ(kN/m3)"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label405.Name = "Label405"
        '
        'Label406
        '
        Me.Label406.Location = New System.Drawing.Point(312, 40)
        Me.Label406.Size = New System.Drawing.Size(80, 20)
        Me.Label406.Text = "φ(°)"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label406.Name = "Label406"
        '
        'Label407
        '
        Me.Label407.Location = New System.Drawing.Point(392, 40)
        Me.Label407.Size = New System.Drawing.Size(80, 20)
        Me.Label407.Text = "c(kN/m2)"
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label407.Name = "Label407"
        '
        'Label408
        '
        Me.Label408.Location = New System.Drawing.Point(472, 40)
        Me.Label408.Size = New System.Drawing.Size(80, 20)
        Me.Label408.Text = "土圧係数"
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label408.Name = "Label408"
        '
        'Label410
        '
        Me.Label410.Location = New System.Drawing.Point(8, 64)
        Me.Label410.Size = New System.Drawing.Size(32, 20)
        Me.Label410.Text = "1"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label410.Name = "Label410"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(40, 64)
        Me.TextBox1.Size = New System.Drawing.Size(80, 19)
        Me.TextBox1.Text = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(232, 64)
        Me.TextBox2.Size = New System.Drawing.Size(80, 19)
        Me.TextBox2.Text = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(312, 64)
        Me.TextBox3.Size = New System.Drawing.Size(80, 19)
        Me.TextBox3.Text = ""
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(392, 64)
        Me.TextBox4.Size = New System.Drawing.Size(80, 19)
        Me.TextBox4.Text = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(472, 64)
        Me.TextBox5.Size = New System.Drawing.Size(80, 19)
        Me.TextBox5.Text = ""
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Name = "TextBox5"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox1.Location = New System.Drawing.Point(120, 64)
        Me.ComboBox1.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label411
        '
        Me.Label411.Location = New System.Drawing.Point(8, 88)
        Me.Label411.Size = New System.Drawing.Size(32, 20)
        Me.Label411.Text = "2"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label411.Name = "Label411"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(40, 88)
        Me.TextBox6.Size = New System.Drawing.Size(80, 19)
        Me.TextBox6.Text = ""
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(232, 88)
        Me.TextBox7.Size = New System.Drawing.Size(80, 19)
        Me.TextBox7.Text = ""
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(312, 88)
        Me.TextBox8.Size = New System.Drawing.Size(80, 19)
        Me.TextBox8.Text = ""
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox8.Name = "TextBox8"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(392, 88)
        Me.TextBox9.Size = New System.Drawing.Size(80, 19)
        Me.TextBox9.Text = ""
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(472, 88)
        Me.TextBox10.Size = New System.Drawing.Size(80, 19)
        Me.TextBox10.Text = ""
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Name = "TextBox10"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox2.Location = New System.Drawing.Point(120, 88)
        Me.ComboBox2.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label412
        '
        Me.Label412.Location = New System.Drawing.Point(8, 112)
        Me.Label412.Size = New System.Drawing.Size(32, 20)
        Me.Label412.Text = "3"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label412.Name = "Label412"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(40, 112)
        Me.TextBox11.Size = New System.Drawing.Size(80, 19)
        Me.TextBox11.Text = ""
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(232, 112)
        Me.TextBox12.Size = New System.Drawing.Size(80, 19)
        Me.TextBox12.Text = ""
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(312, 112)
        Me.TextBox13.Size = New System.Drawing.Size(80, 19)
        Me.TextBox13.Text = ""
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox13.Name = "TextBox13"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(392, 112)
        Me.TextBox14.Size = New System.Drawing.Size(80, 19)
        Me.TextBox14.Text = ""
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox14.Name = "TextBox14"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(472, 112)
        Me.TextBox15.Size = New System.Drawing.Size(80, 19)
        Me.TextBox15.Text = ""
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Name = "TextBox15"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox3.Location = New System.Drawing.Point(120, 112)
        Me.ComboBox3.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Label413
        '
        Me.Label413.Location = New System.Drawing.Point(8, 136)
        Me.Label413.Size = New System.Drawing.Size(32, 20)
        Me.Label413.Text = "4"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label413.Name = "Label413"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(40, 136)
        Me.TextBox16.Size = New System.Drawing.Size(80, 19)
        Me.TextBox16.Text = ""
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox16.Name = "TextBox16"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(232, 136)
        Me.TextBox17.Size = New System.Drawing.Size(80, 19)
        Me.TextBox17.Text = ""
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox17.Name = "TextBox17"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(312, 136)
        Me.TextBox18.Size = New System.Drawing.Size(80, 19)
        Me.TextBox18.Text = ""
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox18.Name = "TextBox18"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(392, 136)
        Me.TextBox19.Size = New System.Drawing.Size(80, 19)
        Me.TextBox19.Text = ""
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox19.Name = "TextBox19"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(472, 136)
        Me.TextBox20.Size = New System.Drawing.Size(80, 19)
        Me.TextBox20.Text = ""
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Name = "TextBox20"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox4.Location = New System.Drawing.Point(120, 136)
        Me.ComboBox4.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox4.Name = "ComboBox4"
        '
        'Label414
        '
        Me.Label414.Location = New System.Drawing.Point(8, 160)
        Me.Label414.Size = New System.Drawing.Size(32, 20)
        Me.Label414.Text = "5"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label414.Name = "Label414"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(40, 160)
        Me.TextBox21.Size = New System.Drawing.Size(80, 19)
        Me.TextBox21.Text = ""
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox21.Name = "TextBox21"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(232, 160)
        Me.TextBox22.Size = New System.Drawing.Size(80, 19)
        Me.TextBox22.Text = ""
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox22.Name = "TextBox22"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(312, 160)
        Me.TextBox23.Size = New System.Drawing.Size(80, 19)
        Me.TextBox23.Text = ""
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox23.Name = "TextBox23"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(392, 160)
        Me.TextBox24.Size = New System.Drawing.Size(80, 19)
        Me.TextBox24.Text = ""
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox24.Name = "TextBox24"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(472, 160)
        Me.TextBox25.Size = New System.Drawing.Size(80, 19)
        Me.TextBox25.Text = ""
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Name = "TextBox25"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox5.Location = New System.Drawing.Point(120, 160)
        Me.ComboBox5.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox5.Name = "ComboBox5"
        '
        'Label415
        '
        Me.Label415.Location = New System.Drawing.Point(8, 184)
        Me.Label415.Size = New System.Drawing.Size(32, 20)
        Me.Label415.Text = "6"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label415.Name = "Label415"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(40, 184)
        Me.TextBox26.Size = New System.Drawing.Size(80, 19)
        Me.TextBox26.Text = ""
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox26.Name = "TextBox26"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(232, 184)
        Me.TextBox27.Size = New System.Drawing.Size(80, 19)
        Me.TextBox27.Text = ""
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox27.Name = "TextBox27"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(312, 184)
        Me.TextBox28.Size = New System.Drawing.Size(80, 19)
        Me.TextBox28.Text = ""
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox28.Name = "TextBox28"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(392, 184)
        Me.TextBox29.Size = New System.Drawing.Size(80, 19)
        Me.TextBox29.Text = ""
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox29.Name = "TextBox29"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(472, 184)
        Me.TextBox30.Size = New System.Drawing.Size(80, 19)
        Me.TextBox30.Text = ""
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Name = "TextBox30"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox6.Location = New System.Drawing.Point(120, 184)
        Me.ComboBox6.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox6.Name = "ComboBox6"
        '
        'Label416
        '
        Me.Label416.Location = New System.Drawing.Point(8, 208)
        Me.Label416.Size = New System.Drawing.Size(32, 20)
        Me.Label416.Text = "7"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label416.Name = "Label416"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(40, 208)
        Me.TextBox31.Size = New System.Drawing.Size(80, 19)
        Me.TextBox31.Text = ""
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox31.Name = "TextBox31"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(232, 208)
        Me.TextBox32.Size = New System.Drawing.Size(80, 19)
        Me.TextBox32.Text = ""
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox32.Name = "TextBox32"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(312, 208)
        Me.TextBox33.Size = New System.Drawing.Size(80, 19)
        Me.TextBox33.Text = ""
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox33.Name = "TextBox33"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(392, 208)
        Me.TextBox34.Size = New System.Drawing.Size(80, 19)
        Me.TextBox34.Text = ""
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox34.Name = "TextBox34"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(472, 208)
        Me.TextBox35.Size = New System.Drawing.Size(80, 19)
        Me.TextBox35.Text = ""
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox35.ReadOnly = True
        Me.TextBox35.Name = "TextBox35"
        '
        'ComboBox7
        '
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox7.Location = New System.Drawing.Point(120, 208)
        Me.ComboBox7.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox7.Name = "ComboBox7"
        '
        'Label417
        '
        Me.Label417.Location = New System.Drawing.Point(8, 232)
        Me.Label417.Size = New System.Drawing.Size(32, 20)
        Me.Label417.Text = "8"
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label417.Name = "Label417"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(40, 232)
        Me.TextBox36.Size = New System.Drawing.Size(80, 19)
        Me.TextBox36.Text = ""
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox36.Name = "TextBox36"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(232, 232)
        Me.TextBox37.Size = New System.Drawing.Size(80, 19)
        Me.TextBox37.Text = ""
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox37.Name = "TextBox37"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(312, 232)
        Me.TextBox38.Size = New System.Drawing.Size(80, 19)
        Me.TextBox38.Text = ""
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox38.Name = "TextBox38"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(392, 232)
        Me.TextBox39.Size = New System.Drawing.Size(80, 19)
        Me.TextBox39.Text = ""
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox39.Name = "TextBox39"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(472, 232)
        Me.TextBox40.Size = New System.Drawing.Size(80, 19)
        Me.TextBox40.Text = ""
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Name = "TextBox40"
        '
        'ComboBox8
        '
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox8.Location = New System.Drawing.Point(120, 232)
        Me.ComboBox8.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox8.Name = "ComboBox8"
        '
        'Label418
        '
        Me.Label418.Location = New System.Drawing.Point(8, 256)
        Me.Label418.Size = New System.Drawing.Size(32, 20)
        Me.Label418.Text = "9"
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label418.Name = "Label418"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(40, 256)
        Me.TextBox41.Size = New System.Drawing.Size(80, 19)
        Me.TextBox41.Text = ""
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox41.Name = "TextBox41"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(232, 256)
        Me.TextBox42.Size = New System.Drawing.Size(80, 19)
        Me.TextBox42.Text = ""
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox42.Name = "TextBox42"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(312, 256)
        Me.TextBox43.Size = New System.Drawing.Size(80, 19)
        Me.TextBox43.Text = ""
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox43.Name = "TextBox43"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(392, 256)
        Me.TextBox44.Size = New System.Drawing.Size(80, 19)
        Me.TextBox44.Text = ""
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox44.Name = "TextBox44"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(472, 256)
        Me.TextBox45.Size = New System.Drawing.Size(80, 19)
        Me.TextBox45.Text = ""
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox45.ReadOnly = True
        Me.TextBox45.Name = "TextBox45"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox9.Location = New System.Drawing.Point(120, 256)
        Me.ComboBox9.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox9.Name = "ComboBox9"
        '
        'Label419
        '
        Me.Label419.Location = New System.Drawing.Point(8, 280)
        Me.Label419.Size = New System.Drawing.Size(32, 20)
        Me.Label419.Text = "10"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label419.Name = "Label419"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(40, 280)
        Me.TextBox46.Size = New System.Drawing.Size(80, 19)
        Me.TextBox46.Text = ""
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox46.Name = "TextBox46"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(232, 280)
        Me.TextBox47.Size = New System.Drawing.Size(80, 19)
        Me.TextBox47.Text = ""
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox47.Name = "TextBox47"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(312, 280)
        Me.TextBox48.Size = New System.Drawing.Size(80, 19)
        Me.TextBox48.Text = ""
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox48.Name = "TextBox48"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(392, 280)
        Me.TextBox49.Size = New System.Drawing.Size(80, 19)
        Me.TextBox49.Text = ""
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox49.Name = "TextBox49"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(472, 280)
        Me.TextBox50.Size = New System.Drawing.Size(80, 19)
        Me.TextBox50.Text = ""
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Name = "TextBox50"
        '
        'ComboBox10
        '
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Items.AddRange(New Object() {"粘性土", "砂質土", "礫質土", "軟岩"})
        Me.ComboBox10.Location = New System.Drawing.Point(120, 280)
        Me.ComboBox10.Size = New System.Drawing.Size(112, 20)
        Me.ComboBox10.Name = "ComboBox10"
        '
        'Form4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(560, 312)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label401, Me.TextBox401, Me.Button401, Me.Button402, Me.Label402, Me.Label403, Me.Label404, Me.Label405, Me.Label406, Me.Label407, Me.Label408, Me.Label410, Me.TextBox1, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.ComboBox1, Me.Label411, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.ComboBox2, Me.Label412, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.ComboBox3, Me.Label413, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.ComboBox4, Me.Label414, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.ComboBox5, Me.Label415, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.ComboBox6, Me.Label416, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.ComboBox7, Me.Label417, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.ComboBox8, Me.Label418, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.ComboBox9, Me.Label419, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.ComboBox10})
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "地盤データ"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents TextBox401 As System.Windows.Forms.TextBox
    Friend WithEvents Button401 As System.Windows.Forms.Button
    Friend WithEvents Button402 As System.Windows.Forms.Button
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
End Class
