''' <summary>
''' Edits the soil layers of the design file. On load it fills one screen row per stored layer from
''' the arrays that DataRead loads. On save it checks each row in order, derives each layer's
''' earth-pressure coefficient and bottom depth, and writes only the layer count, DT and HS back to
''' savefile. Button402 clears the screen and sets NEW4 to 999, and Form4_Load tests that value
''' together with NEW2 before it shows anything. The screen has ten fixed rows of five text boxes
''' each, plus ComboBox1 to ComboBox10.
''' </summary>
Public Class Form4

    ''' <summary>
    ''' Row K of the screen: thickness TextBox(5K - 4), soil ComboBox(K), γ TextBox(5K - 3),
    ''' φ TextBox(5K - 2), c TextBox(5K - 1) and the earth-pressure coefficient TextBox(5K).
    ''' </summary>
    Private Function Box(ByVal K As Integer, ByVal C As Integer) As TextBox
        ' Maps row K and column C to a control name. For example, row 3, column 2 gives 5·3 − 5 +
        ' 2 = 12, so TextBox12 is the γ box of the third layer.
        Return Controls("TextBox" & (5 * K - 5 + C))
    End Function

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' NEW4 = 999 is the value Button402 sets for re-entry. When NEW2 is also not 9999, the
        ' form closes and Form2 opens modally instead of the layers being loaded.
        If NEW4 = 999 And NEW2 <> 9999 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.OkOnly, "データ入力不足")
            If Msg = MsgBoxResult.Ok Then
                Me.Close()
                Me.DialogResult = DialogResult.OK
                Dim frm As New Form2
                frm.ShowDialog()
                Exit Sub
            End If
        End If
        SOILDATA()
        TextBoxCls()
        DataRead()
        If D(9) <= 0 Then Exit Sub
        TextBox401.Text = Format(D(9), "##0")
        For I = 1 To D(9)
            Box(I, 1).Text = Format(DT(I - 1, 0), "##0.000")
            ' DT(K, 1) holds the 1-based SOIL index that Button401 stores, so the stored number
            ' maps straight back to the same soil name.
            Controls("ComboBox" & I).Text = SOIL(DT(I - 1, 1))
            Box(I, 2).Text = Format(DT(I - 1, 2), "##0.000")
            Box(I, 3).Text = Format(DT(I - 1, 4), "##0.000")
            Box(I, 4).Text = Format(DT(I - 1, 5), "##0.000")
            Box(I, 5).Text = Format(DT(I - 1, 3), "0.000")
        Next
    End Sub

    ''' <summary>
    ''' Checks every layer in order, then writes D(9), DT and HS. Any invalid entry stops at its
    ''' message before anything is written.
    ''' </summary>
    Private Sub Button401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button401.Click
        DataRead()
        If IsNumeric(TextBox401.Text) = False Then
            MsgBox("層数は数値を入力してください", vbExclamation, "層数の数値入力ミス")
            Exit Sub
        End If
        If Val(TextBox401.Text) <= 0 Or Val(TextBox401.Text) > 10 Then
            MsgBox("層数は1～10です", vbExclamation, "層数の入力ミス")
            Exit Sub
        End If
        D(9) = Val(TextBox401.Text)
        For I = 0 To 9
            For I1 = 0 To 9
                DT(I, I1) = 0
            Next
            HS(I) = 0
        Next
        For I = 1 To D(9)
            If IsNumeric(Box(I, 1).Text) = False Then
                MsgBox("第" & I & "層の層厚は数値を入力してください", , "層厚の数値入力ミス")
                Exit Sub
            End If
            DT(I - 1, 0) = Box(I, 1).Text
            If DT(I - 1, 0) <= 0 Then
                MsgBox("第" & I & "層の層厚は0以上です", , "層厚の入力ミス")
                Exit Sub
            End If
            ' The search starts at index 1, so the result is either 1 or more, or -1 when nothing
            ' matches. The single test therefore catches an empty or unknown soil name.
            DT(I - 1, 1) = Array.IndexOf(SOIL, Controls("ComboBox" & I).Text, 1)
            If DT(I - 1, 1) <= 0 Then
                MsgBox("第" & I & "層の土質を選択してください", , "土質の入力ミス")
                Exit Sub
            End If
            If IsNumeric(Box(I, 2).Text) = False Then
                MsgBox("第" & I & "層の単位体積重量は数値を入力してください", , "単位体積重量の数値入力ミス")
                Exit Sub
            End If
            DT(I - 1, 2) = Box(I, 2).Text
            If DT(I - 1, 2) <= 0 Then
                MsgBox("第" & I & "層の単位体積重量は0以上です", , "単位体積重量の入力ミス")
                Exit Sub
            End If
            If D(1) = 2 Then
                If IsNumeric(Box(I, 3).Text) = False Or IsNumeric(Box(I, 4).Text) = False Then
                    MsgBox("第" & I & "層のφとcは数値を入力してください", , "φ・cの数値入力ミス")
                    Exit Sub
                End If
                DT(I - 1, 4) = Box(I, 3).Text
                DT(I - 1, 5) = Box(I, 4).Text
                ' 主働土圧係数 KA = cos²φ/(1+sinφ)² (α = β = δ = 0)
                Dim Fi As Double = DT(I - 1, 4) * Math.PI / 180
                ' For φ = 30°, cos²φ = 0.75 and (1 + 0.5)² = 2.25, which gives KA = 0.333. The
                ' value c is stored but does not enter the coefficient.
                DT(I - 1, 3) = Math.Cos(Fi) ^ 2 / (1 + Math.Sin(Fi)) ^ 2
            Else
                DT(I - 1, 4) = Val(Box(I, 3).Text)
                DT(I - 1, 5) = Val(Box(I, 4).Text)
                ' 静止土圧係数 Ks
                DT(I - 1, 3) = 0.5
            End If
            Box(I, 5).Text = Format(DT(I - 1, 3), "0.000")
            ' HS holds cumulative bottom depths. For example, thicknesses 2 and 3 give HS values
            ' of 2 and 5, so Calc.LayerOf places depth 2 in layer 1 and depth 2.5 in layer 2.
            HS(I - 1) = If(I = 1, 0, HS(I - 2)) + DT(I - 1, 0)
        Next

        intHookProcHandle = SetWindowsHookEx(WH_CBT, HookProc, GetWindowLong(Me.Handle, GWL_HINSTANCE), GetCurrentThreadId())
        Msg = MsgBox("入力終了ＯＫ", MsgBoxStyle.YesNo)
        If Msg = MsgBoxResult.No Then
            Exit Sub
        End If

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FilePut(filenum, D(9), 12)
        For I = 0 To 9
            For I1 = 0 To 9
                FilePut(filenum, DT(I, I1), 110 + 10 * I + I1)
            Next
            FilePut(filenum, HS(I), 220 + I)
        Next
        FileClose(filenum)
        ' NEW4 becomes 9999 only after every record has been written.
        NEW4 = 9999
        Me.Close()
    End Sub

    Private Sub Button402_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button402.Click
        'データ再入力
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = MsgBoxResult.No Then
            Me.Close()
            Exit Sub
        End If
        Call TextBoxCls()
        NEW4 = 999
    End Sub

    Private Sub TextBoxCls()
        TextBox401.Text = ""
        For I = 1 To 50
            Controls("TextBox" & I).Text = ""
        Next
    End Sub

End Class
