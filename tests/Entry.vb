''' <summary>
''' Enters data on the program's screens as a user would, each screen closed by its OK and 入力終了ＯＫ Yes.
''' </summary>
Public Module Entry

    Public Sub Shape(ByVal Diameter As Double, Optional ByVal Q As Double = 10, Optional ByVal W As Double = 0)
        Using F As New Form3
            F.Show()
            F.TextBox301.Text = Diameter
            F.TextBox302.Text = "12"
            F.TextBox303.Text = Q
            F.TextBox304.Text = W
            F.TextBox305.Text = "100"
            F.TextBox306.Text = "100.5"
            F.TextBox9.Text = "200"
            F.CheckedListBox1.SelectedIndex = 0
            F.TextBox3.Text = "160"
            F.TextBox1.Text = "7"
            F.CheckedListBox2.SelectedIndex = 0
            F.TextBox14.Text = "180"
            F.TextBox2.Text = "0.3"
            F.TextBox15.Text = "18"
            Answer(DialogResult.Yes)
            F.Button301.PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Layers as (thickness, soil, γ, φ, c).
    ''' </summary>
    Public Function Layers(ByVal ParamArray Rows()() As Object) As Form4
        Dim F As New Form4
        F.Show()
        F.TextBox401.Text = Rows.Length
        For K As Integer = 1 To Rows.Length
            F.Controls("TextBox" & (5 * K - 4)).Text = Rows(K - 1)(0)
            F.Controls("ComboBox" & K).Text = Rows(K - 1)(1)
            F.Controls("TextBox" & (5 * K - 3)).Text = Rows(K - 1)(2)
            F.Controls("TextBox" & (5 * K - 2)).Text = Rows(K - 1)(3)
            F.Controls("TextBox" & (5 * K - 1)).Text = Rows(K - 1)(4)
        Next
        Answer(DialogResult.Yes)
        F.Button401.PerformClick()
        Return F
    End Function

    ''' <summary>
    ''' Liner-plate sections: 5 m with t=3.2㎜ and no ring; 12 m with t=4.5㎜ and an H-125 ring
    ''' at 1.0 m.
    ''' </summary>
    Public Function LinerSections(Optional ByVal Depth1 As String = "5", Optional ByVal Ring As String = "H-125*125*6.5/9") As Form5
        Dim F As New Form5
        F.Show()
        F.TextBox501.Text = "2"
        F.TextBox1.Text = Depth1
        F.ComboBox1.Text = "t=3.2㎜"
        F.RadioButton2.PerformClick()
        F.TextBox3.Text = "12"
        F.ComboBox2.Text = "t=4.5㎜"
        F.RadioButton3.PerformClick()
        F.ComboBox12.Text = Ring
        F.TextBox4.Text = "1.0"
        Answer(DialogResult.Yes)
        F.Button501.PerformClick()
        Return F
    End Function

    ''' <summary>
    ''' Mortar sections: 4 m, 150 mm, no bars, no ring; 10 m, 200 mm, D13 with cover 50 at
    ''' 200 mm (5 bars), an H-150 ring at 1.5 m.
    ''' </summary>
    Public Function MortarSections(Optional ByVal Thickness1 As String = "150", Optional ByVal Bar As String = "D13", Optional ByVal Ring As String = "H-150*150*7/10") As Form6
        Dim F As New Form6
        F.Show()
        F.TextBox601.Text = "2"
        F.TextBox1.Text = "4"
        F.TextBox2.Text = Thickness1
        F.RadioButton2.PerformClick()
        F.RadioButton22.PerformClick()
        F.TextBox6.Text = "10"
        F.TextBox7.Text = "200"
        F.RadioButton3.PerformClick()
        F.ComboBox2.Text = Bar
        F.TextBox8.Text = "50"
        F.TextBox9.Text = "200"
        F.TextBox10.Text = "5"
        F.RadioButton23.PerformClick()
        F.ComboBox12.Text = Ring
        F.TextBox52.Text = "1.5"
        Answer(DialogResult.Yes)
        F.Button601.PerformClick()
        Return F
    End Function

End Module
