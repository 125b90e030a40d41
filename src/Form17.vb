''' <summary>
''' バージョン情報: the program's name, its version and the system.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the label on load with the program title, the assembly version from
    ''' My.Application.Info, and the OS version string followed by what getServicePack returns.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Size = New System.Drawing.Size(320, 80)
        Me.Button1.Location = New System.Drawing.Point(136, 104)
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.Text = "OK"
        Me.AcceptButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(352, 140)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Button1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "バージョン情報"
    End Sub

    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "深礎の土留め構造の設計" & vbCrLf & "LINERPLATE  Version " & My.Application.Info.Version.ToString() & vbCrLf & vbCrLf & Environment.OSVersion.ToString() & "  " & getServicePack()
    End Sub

    ''' <summary>
    ''' OK only closes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
