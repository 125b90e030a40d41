Partial Public Class Form10

    ''' <summary>
    ''' 計算処理: reads savefile, computes every section and fills the grid. Row K, column C is
    ''' TextBox(8(K - 1) + C): h, P, Pa, N, M, σc (σL for a liner plate), σs or σt, σH.
    ''' </summary>
    Private Sub Button1003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1003.Click
        DataRead()
        KEISAN()
        For I1 = 1 To 80
            GroupBox1.Controls("TextBox" & I1).Text = ""
        Next
        For I = 0 To D(10) - 1
            Dim Cells() As Double = {H(I, 0), SL(I, 0), SL(I, 1), SL(I, 3), SL(I, 4), If(D(0) = 1, SL(I, 7), SL(I, 13)), SL(I, 14), SL(I, 10)}
            For I1 = 1 To 8
                If (I1 = 7 And D(0) = 1) Or (I1 = 8 And H(I, 2) <> 1) Then Continue For
                GroupBox1.Controls("TextBox" & (8 * I + I1)).Text = Format(Cells(I1 - 1), "###,##0.000")
            Next
        Next
        TextBox81.Text = Format(If(D(0) = 1, D(22), D(25)), "##0.0")
        TextBox82.Text = Format(D(27), "##0.0")
        TextBox83.Text = Format(D(23), "##0.0")
    End Sub

    ''' <summary>
    ''' OK: writes the results where the report reads them and closes.
    ''' </summary>
    Private Sub Button1001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1001.Click
        If TextBox1.Text = "" Then Button1003_Click(sender, e)
        ResultWrite()
        Me.Close()
    End Sub

    Private Sub Button1002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1002.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 断面の変更: opens the section screen of this lining, then computes again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Section As Form = If(D(0) = 1, CType(New Form5, Form), New Form6)
        Section.ShowDialog()
        Button1003_Click(sender, e)
    End Sub

End Class
