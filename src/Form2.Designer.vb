<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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

    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents Button201 As System.Windows.Forms.Button
    Friend WithEvents Button202 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form2))
        Me.Label201 = New System.Windows.Forms.Label
        Me.TextBox201 = New System.Windows.Forms.TextBox
        Me.Button201 = New System.Windows.Forms.Button
        Me.Button202 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label201
        '
        Me.Label201.Location = New System.Drawing.Point(16, 16)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(128, 23)
        Me.Label201.TabIndex = 0
        Me.Label201.Text = "工事名（タイトル）"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox201
        '
        Me.TextBox201.Location = New System.Drawing.Point(8, 48)
        Me.TextBox201.MaxLength = 20
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New System.Drawing.Size(376, 20)
        Me.TextBox201.TabIndex = 1
        Me.TextBox201.Text = ""
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.SystemColors.Control
        Me.Button201.Location = New System.Drawing.Point(392, 16)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(88, 23)
        Me.Button201.TabIndex = 6
        Me.Button201.Text = "OK"
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.SystemColors.Control
        Me.Button202.Location = New System.Drawing.Point(392, 48)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(88, 23)
        Me.Button202.TabIndex = 7
        Me.Button202.Text = "キャンセル"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton3, Me.RadioButton2, Me.RadioButton1})
        Me.GroupBox1.Location = New System.Drawing.Point(16, 96)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(224, 192)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "土留構造の選択"
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(16, 88)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(192, 32)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "吹付けコンクリート構造"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "モルタルライニング構造"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "ライナープレート構造"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton5, Me.RadioButton4})
        Me.GroupBox2.Location = New System.Drawing.Point(256, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(224, 88)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "設計土圧の選択"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "主動土圧"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.Text = "静止土圧（Ks=0.5）"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton7, Me.RadioButton6})
        Me.GroupBox3.Location = New System.Drawing.Point(256, 200)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(224, 88)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "設計土圧の地中分布の選択"
        '
        'RadioButton7
        '
        Me.RadioButton7.Location = New System.Drawing.Point(16, 56)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.Text = "深さ15m以上も増加させる"
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(16, 24)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(192, 24)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.Text = "深さ15m以深を一定とする"
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(496, 397)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox3, Me.GroupBox2, Me.GroupBox1, Me.Button202, Me.Button201, Me.TextBox201, Me.Label201})
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "基本データ"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
