''' <summary>
''' 試用版のお知らせ: shown by Form1_Load when no user key is registered. It shows the end of the
''' trial, the days left and the user id, and sets MFO9 so that Form1's Timer1 closes the
''' program once the trial is over.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form16
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Size = New System.Drawing.Size(320, 120)
        Me.Button1.Location = New System.Drawing.Point(136, 144)
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.Text = "OK"
        Me.AcceptButton = Me.Button1
        Me.ClientSize = New System.Drawing.Size(352, 180)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Button1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "試用版"
    End Sub

    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "LINERPLATE 試用版" & vbCrLf & vbCrLf & "試用期限：" & Format(EndDate, "yyyy/MM/dd") & vbCrLf & "残り日数：" & DAYSFor & " 日" & vbCrLf & "ユーザーID：" & UserID
        MFO9 = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
