''' <summary>
''' ライナープレート構造計算: Form10's screen and calculation for a liner plate (D(0) = 1), with
''' σL in place of σc and no bar column.
''' </summary>
Public Class Form9
    Inherits Form10

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "ライナープレート構造計算"
        Label3.Text = "ライナープレート　σL(N/㎜2)"
        Label4.Text = "ライナープレート σLa(N/㎜2)"
        Label2.Visible = False
        Label8.Visible = False
        TextBox82.Visible = False
        For I1 = 7 To 80 Step 8
            GroupBox1.Controls("TextBox" & I1).Visible = False
        Next
    End Sub

End Class
