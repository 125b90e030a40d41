''' <summary>
''' Lets the user edit the shape, load and material values of a deep-foundation shaft (深礎杭) that are
''' kept as numbered records in the random-access file savefile. Form3_Load reads the records into
''' the shared array D at record number index + 3, and D(0) decides which lining fields are enabled.
''' Button301_Click parses and range-checks the boxes, asks for a final confirmation, writes D back
''' under the same offset and sets NEW3 to 9999. Button302_Click clears the boxes and sets NEW3 to
''' 999. The form depends on module-level state (filenum, savefile, D, NEW2, NEW3, Msg) that it
''' shares with Form2.
''' </summary>
Public Class Form3
    Dim drawflag As Boolean
#Region "データ入力フォーム"
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '深礎杭　データ入力フォームロード

        filenum = FreeFile()                                          'ファイル読込割り当て

        ' The file is opened in Random mode, so each FileGet below reads one fixed-size record
        ' chosen by its record number.
        FileOpen(filenum, savefile, OpenMode.Random)

        ' NEW3 = 999 marks this screen as not yet completed. Unless NEW2 is 9999 the basic data is
        ' missing, so this form closes and Form2 opens instead.
        If NEW3 = 999 Then
            If NEW2 <> 9999 Then
                Msg = MsgBox("基本データが未入力です", MsgBoxStyle.OkOnly, "データ入力不足")
                If Msg = MsgBoxResult.Ok Then
                    FileClose(filenum)
                    ' Closing inside Load only takes effect after this handler returns, so Form2
                    ' is shown modally first and runs before Load finishes.
                    Me.Close()
                    Me.DialogResult = DialogResult.OK
                    Dim frm As New Form2
                    frm.ShowDialog()
                    Exit Sub
                End If
            End If
        End If
        'ファイル読込
        Call TextBoxCls()

        ' J = I + 3 maps records 3 to 32 onto D(0) to D(29); for example, D(21) comes from record
        ' 24 and D(29) from record 32.
        For I = 0 To 29
            J = I + 3
            FileGet(filenum, D(I), J)
        Next
        FileGet(filenum, D(21), 24)
        FileGet(filenum, D(25), 28)
        FileGet(filenum, D(26), 29)
        FileClose(filenum)

        ' The pattern shows three decimals with digit grouping, so 1234.5 appears as "1,234.500";
        ' Button301_Click parses that text back.
        TextBox301.Text = Format(D(3), "###,##0.000")
        TextBox302.Text = Format(D(4), "###,##0.000")
        TextBox303.Text = Format(D(5), "###,##0.000")
        TextBox304.Text = Format(D(6), "###,##0.000")
        TextBox305.Text = Format(D(7), "###,##0.000")
        TextBox306.Text = Format(D(8), "###,##0.000")

        TextBox9.Text = Format(D(23), "###,##0.000")

        ' D(0) = 1 enables the liner-plate inputs (CheckedListBox1 and TextBox3). Any other value
        ' enables the mortar lining or shotcrete inputs instead.
        If D(0) = 1 Then
            TextBox3.Text = Format(D(22), "###,##0.000")
            CheckedListBox2.Enabled = False
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            TextBox14.Enabled = False
            TextBox15.Enabled = False

            ' The stored Double becomes the list index; it was saved from SelectedIndex, so it
            ' goes back to the same item.
            I = D(21)
            CheckedListBox1.SelectedIndex = I
        Else
            CheckedListBox1.Enabled = False
            TextBox3.Enabled = False
            I = D(26)
            TextBox1.Text = Format(D(25), "###,##0.000")
            TextBox2.Text = Format(D(29), "###,##0.000")
            TextBox14.Text = Format(D(27), "###,##0.000")
            CheckedListBox2.SelectedIndex = I
        End If
        ' Among the values 1 to 3, only D(0) = 3 fills TextBox15; it is disabled at 54 for mode 1
        ' and at 68 for mode 2.
        If D(0) = 2 Then
            TextBox15.Enabled = False
        ElseIf D(0) = 3 Then
            TextBox15.Text = Format(D(28), "###,##0.000")
        End If


    End Sub
    ''' <summary>
    ''' Checks the inputs, stops on hard errors with OK-only boxes, asks Yes/No for values outside
    ''' the usual range, and then writes to the file only after a final Yes.
    ''' </summary>
    Private Sub Button301_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button301.Click
        'データ確認
        ' Every box that is read below must hold a number; the disabled ones are not read.
        For Each T As TextBox In {TextBox301, TextBox302, TextBox303, TextBox304, TextBox305, TextBox306, TextBox9, TextBox3, TextBox1, TextBox14, TextBox2, TextBox15}
            ' Disabled boxes are skipped, so the inputs for the unused lining mode can hold any
            ' text without blocking the save.
            If T.Enabled And Not IsNumeric(T.Text) Then
                MsgBox("数値を入力してください", MsgBoxStyle.OkOnly, "データ入力ミス")
                T.Focus()
                Exit Sub
            End If
        Next
        ' The file is opened before any range check, so every early exit below has to close it.
        filenum = FreeFile()                                          'ファイル読込割り当て
        FileOpen(filenum, savefile, OpenMode.Random)
        '形状・荷重・材料データ

        For I = 3 To 8
            D(I) = 0.0
        Next
        ' These values are reset so that the fields of the lining mode not in use are written as
        ' 0.
        D(21) = 0.0
        D(22) = 0.0
        D(23) = 0.0
        D(25) = 0.0
        D(26) = 0.0
        D(27) = 0.0
        D(28) = 0.0
        D(29) = 0.0
        ' The separator written by Format on load is accepted, e.g. "1,234.500" gives 1234.5.
        D(3) = CDbl(TextBox301.Text)
        D(4) = CDbl(TextBox302.Text)
        D(5) = CDbl(TextBox303.Text)
        D(6) = CDbl(TextBox304.Text)
        D(7) = CDbl(TextBox305.Text)
        D(8) = CDbl(TextBox306.Text)
        D(23) = CDbl(TextBox9.Text)
        If D(0) = 1 Then
            D(21) = CheckedListBox1.SelectedIndex
            D(22) = CDbl(TextBox3.Text)
        Else
            D(25) = CDbl(TextBox1.Text)
            D(26) = CheckedListBox2.SelectedIndex
            D(27) = CDbl(TextBox14.Text)
            D(29) = CDbl(TextBox2.Text)
        End If
        If D(0) = 3 Then
            D(28) = CDbl(TextBox15.Text)
        End If


        '形状のチェック
        If D(3) <= 0.0 Then
            ' Hard errors use OkOnly and always abort. Soft limits use YesNo, and only a No
            ' returns the user to the field.
            Msg = MsgBox("直径が0以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox301.Focus()
            FileClose(filenum)
            Exit Sub
        End If
        ' The warning limit depends on the mode: above 6.5 for D(0) = 1 and above 15 for D(0) >=
        ' 2, so a diameter of 8.0 triggers the warning only in mode 1.
        If D(0) = 1 And D(3) > 6.5 Then
            Msg = MsgBox("直径が6.5m以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
            If Msg = MsgBoxResult.No Then
                MsgBox("変更する", , "直径の可否")
                TextBox301.Focus()
                FileClose(filenum)
                Exit Sub
            End If
        ElseIf D(0) >= 2 And D(3) > 15 Then
            Msg = MsgBox("直径が15m以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
            If Msg = MsgBoxResult.No Then
                MsgBox("変更する", , "直径の可否")
                TextBox301.Focus()
                FileClose(filenum)
                Exit Sub
            End If
        End If
        If D(4) <= 0.0 Then
            Msg = MsgBox("杭長が0以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox302.Focus()
            FileClose(filenum)
            Exit Sub
        End If
        ' D(3) > 0 is guaranteed by the check above, so the division is safe; for example, a
        ' diameter of 2 and a length of 25 give 12.5, which triggers the warning.
        If D(4) / D(3) > 10 Then
            Msg = MsgBox("杭長が杭径の10倍以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
            If Msg = MsgBoxResult.No Then
                MsgBox("変更する", , "杭長の可否")
                TextBox302.Focus()
                FileClose(filenum)
                Exit Sub
            End If
        End If
        ' A load of exactly 0 passes; only negative values stop the save.
        If D(5) < 0.0 Then
            Msg = MsgBox("上載荷重が0以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox303.Focus()
            FileClose(filenum)
            Exit Sub
        End If
        If D(5) > 10 Then
            Msg = MsgBox("上載荷重が10kN/m2以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
            If Msg = MsgBoxResult.No Then
                MsgBox("変更する", , "上載荷重の可否")
                TextBox303.Focus()
                FileClose(filenum)
                Exit Sub
            End If
        End If
        If D(6) < 0.0 Then
            Msg = MsgBox("その他荷重が0以下は計算できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox304.Focus()
            FileClose(filenum)
            Exit Sub
        End If
        If D(6) > 100 Then
            Msg = MsgBox("その他荷重が100kN/m2以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
            If Msg = MsgBoxResult.No Then
                MsgBox("変更する", , "その他荷重の可否")
                TextBox304.Focus()
                FileClose(filenum)
                Exit Sub
            End If
        End If
        If D(7) < 0.0 Then
            Msg = MsgBox("地盤標高が0以下は入力できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox305.Focus()
            FileClose(filenum)
            Exit Sub
        End If
        If D(7) > 1000 Then
            Msg = MsgBox("地盤標高が1000m以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
            If Msg = MsgBoxResult.No Then
                MsgBox("変更する", , "地盤標高の可否")
                TextBox305.Focus()
                FileClose(filenum)
                Exit Sub
            End If
        End If
        ' Equal elevations pass; for example, a ground level of 100 and a top level of 112 give a
        ' difference of 12, which exceeds 10 and triggers the warning.
        If D(8) < D(7) Then
            Msg = MsgBox("深礎天端標高が地盤標高以下は入力できません", MsgBoxStyle.OkOnly, "データ入力ミス")
            TextBox306.Focus()
            FileClose(filenum)
            Exit Sub
        End If
        If D(8) - D(7) > 10 Then
            Msg = MsgBox("深礎天端標高が地盤標高+10m以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
            If Msg = MsgBoxResult.No Then
                MsgBox("変更する", , "深礎天端標高の可否")
                TextBox306.Focus()
                FileClose(filenum)
                Exit Sub
            End If
        End If
        If D(23) > 210 Then
            Msg = MsgBox("補強リングの許容値が210N/mm2以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
            If Msg = MsgBoxResult.No Then
                MsgBox("変更する", , "補強リングの許容値")
                TextBox9.Focus()
                FileClose(filenum)
                Exit Sub
            End If
        End If
        ' The limit follows the selected liner material index: index 0 warns above 175, and any
        ' other index warns above 145.
        If D(0) = 1 Then
            If D(21) = 0 Then
                If D(22) > 175 Then
                    Msg = MsgBox("材質SS330の許容値が175N/mm2以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
                    If Msg = MsgBoxResult.No Then
                        MsgBox("変更する", , "ライナープレートの許容値")
                        TextBox3.Focus()
                        FileClose(filenum)
                        Exit Sub
                    End If
                End If
            Else
                If D(22) > 145 Then
                    Msg = MsgBox("材質SPHCの許容値が145N/mm2以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
                    If Msg = MsgBoxResult.No Then
                        MsgBox("変更する", , "ライナープレートの許容値")
                        TextBox3.Focus()
                        FileClose(filenum)
                        Exit Sub
                    End If
                End If
            End If
        Else
            ' Modes other than 1 check the two mortar lining values and the reinforcing-bar value
            ' instead.
            If D(25) > 3 Then
                Msg = MsgBox("ﾓﾙﾀﾙﾗｲﾆﾝｸﾞ・吹付けｺﾝｸﾘｰﾄの許容値が3N/mm2以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
                If Msg = MsgBoxResult.No Then
                    MsgBox("変更する", , "ﾓﾙﾀﾙﾗｲﾆﾝｸﾞ・吹付けｺﾝｸﾘｰﾄの許容値")
                    TextBox1.Focus()
                    FileClose(filenum)
                    Exit Sub
                End If
            End If
            If D(29) > 0.3 Then
                Msg = MsgBox("ﾓﾙﾀﾙﾗｲﾆﾝｸﾞ・吹付けｺﾝｸﾘｰﾄの許容値が0.3N/mm2以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
                If Msg = MsgBoxResult.No Then
                    MsgBox("変更する", , "ﾓﾙﾀﾙﾗｲﾆﾝｸﾞ・吹付けｺﾝｸﾘｰﾄの許容値")
                    TextBox2.Focus()
                    FileClose(filenum)
                    Exit Sub
                End If
            End If
            If D(27) > 270 Then
                Msg = MsgBox("補強筋の許容値が270N/mm2以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
                If Msg = MsgBoxResult.No Then
                    MsgBox("変更する", , "補強筋の許容値")
                    TextBox14.Focus()
                    FileClose(filenum)
                    Exit Sub
                End If
            End If
        End If
        ' The shotcrete strength is read and checked only in mode 3.
        If D(0) = 3 Then
            If D(28) > 18 Then
                Msg = MsgBox("吹付けｺﾝｸﾘｰﾄの強度が18N/mm2以上です？問題ありませんか！", MsgBoxStyle.YesNo, "データ入力確認")
                If Msg = MsgBoxResult.No Then
                    MsgBox("変更する", , "吹付けｺﾝｸﾘｰﾄの強度")
                    TextBox15.Focus()
                    FileClose(filenum)
                    Exit Sub
                End If
            End If
        End If

        '   ｼｽﾃﾑﾒｯｾｰｼﾞﾎﾞｯｸｽの表示位置の指定
        intHookProcHandle = SetWindowsHookEx(WH_CBT, HookProc, GetWindowLong(Me.Handle, GWL_HINSTANCE), GetCurrentThreadId())
        ' ｼｽﾃﾑﾒｯｾｰｼﾞﾎﾞｯｸｽの表示
        Msg = MsgBox("入力終了ＯＫ", MsgBoxStyle.YesNo)
        ' Answering No discards the edit: the file is closed with nothing written, and the main
        ' boxes are cleared.
        If Msg = MsgBoxResult.No Then
            FileClose(filenum)
            Call TextBoxCls()
            Exit Sub
        End If

        ' The writes use the same record = index + 3 offset as the load; D(0) to D(2) are not
        ' edited here, so their loaded values are written back unchanged.
        For I = 0 To 8
            FilePut(filenum, D(I), I + 3)
        Next
        ' D(9) to D(20) and D(24) are not written, so their records keep whatever the file already
        ' holds.
        FilePut(filenum, D(21), 24)
        FilePut(filenum, D(22), 25)
        FilePut(filenum, D(23), 26)
        FilePut(filenum, D(25), 28)
        FilePut(filenum, D(26), 29)
        FilePut(filenum, D(27), 30)
        FilePut(filenum, D(28), 31)
        FilePut(filenum, D(29), 32)
        FileClose(filenum)
        ' 9999 is the value the load check tests for, so reopening this form no longer treats the
        ' screen as incomplete.
        NEW3 = 9999
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is written to the file here. A Yes keeps the form open with cleared boxes and sets
    ''' NEW3 back to 999, so the screen counts as not yet completed.
    ''' </summary>
    Private Sub Button302_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button302.Click
        'データ再入力
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = MsgBoxResult.No Then
            FileClose(filenum)
            Me.Close()
            Exit Sub
        End If
        Call TextBoxCls()
        NEW3 = 999
    End Sub

    ''' <summary>
    ''' Enter moves focus along a fixed chain: 301, 302, 303, 304, 305, 306, CheckedListBox1,
    ''' TextBox1, TextBox2, then CheckedListBox2. TextBox9, TextBox3, TextBox14 and TextBox15 are
    ''' not in the chain.
    ''' </summary>
    Private Sub TextBox301_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox301.KeyPress
        If e.KeyChar = Chr(&HD) Then
            TextBox302.Focus()
        End If
    End Sub


    Private Sub TextBox302_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox302.KeyPress
        If e.KeyChar = Chr(&HD) Then
            TextBox303.Focus()
        End If
    End Sub

    Private Sub TextBox303_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox303.KeyPress
        If e.KeyChar = Chr(&HD) Then
            TextBox304.Focus()
        End If
    End Sub

    Private Sub TextBox304_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox304.KeyPress
        If e.KeyChar = Chr(&HD) Then
            TextBox305.Focus()
        End If
    End Sub

    Private Sub TextBox305_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox305.KeyPress
        If e.KeyChar = Chr(&HD) Then
            TextBox306.Focus()
        End If
    End Sub

    Private Sub TextBox306_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox306.KeyPress
        If e.KeyChar = Chr(&HD) Then
            ' Focus does nothing on a disabled control, so when D(0) is not 1, pressing Enter here
            ' leaves focus in TextBox306.
            CheckedListBox1.Focus()
        End If
    End Sub

    Private Sub CheckedListBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CheckedListBox1.KeyPress
        If e.KeyChar = Chr(&HD) Then
            TextBox1.Focus()
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Chr(&HD) Then
            TextBox2.Focus()
        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If e.KeyChar = Chr(&HD) Then
            CheckedListBox2.Focus()
        End If
    End Sub

#End Region


    ''' <summary>
    ''' Only the six shape boxes plus TextBox1 and TextBox2 are cleared; TextBox9, TextBox3,
    ''' TextBox14 and TextBox15 keep their text.
    ''' </summary>
    Private Sub TextBoxCls()

        TextBox301.Text = ""
        TextBox302.Text = ""
        TextBox303.Text = ""
        TextBox304.Text = ""
        TextBox305.Text = ""
        TextBox306.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""

    End Sub



End Class
