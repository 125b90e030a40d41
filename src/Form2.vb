''' <summary>
''' Edits a header kept in the random-access file named by savefile: record 1 is TITLE, record 2
''' ComName, records 3 to 5 the codes in D. Load reads these records and, unless NEWF is 999999,
''' shows them in the title box and three radio-button groups. Button201 turns the choices back into
''' codes, writes the same records and sets NEW2 to 9999.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Button202 sets NEW2 to 999, so a later load with that value skips the file read and
        ' leaves TITLE and D unchanged.
        If NEW2 = 999 Then Exit Sub
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, TITLE, 1)
        FileGet(filenum, ComName, 2)

        For i = 0 To 2
            ' Record numbers are offset by 3, so D(0) is record 3 and D(2) is record 5, the same
            ' layout Button201 writes.
            FileGet(filenum, D(i), i + 3)
        Next
        FileClose(filenum)

        If NEWF = 999999 Then Exit Sub

        'データ参照表示
        TextBox201.Text = TITLE

        ' A code outside the expected values checks no button in that group.
        If D(0) = 1 Then
            RadioButton1.Checked = True
        ElseIf D(0) = 2 Then
            RadioButton2.Checked = True
        ElseIf D(0) = 3 Then
            RadioButton3.Checked = True
        End If


        If D(1) = 1 Then
            RadioButton4.Checked = True
        ElseIf D(1) = 2 Then
            RadioButton5.Checked = True
        End If


        If D(2) = 1 Then
            RadioButton6.Checked = True
        ElseIf D(2) = 2 Then
            RadioButton7.Checked = True
        End If

    End Sub


    Private Sub Button201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button201.Click
        ' Each group must be chosen; re-entry clears them all.
        If Not (RadioButton1.Checked Or RadioButton2.Checked Or RadioButton3.Checked) Or Not (RadioButton4.Checked Or RadioButton5.Checked) Or Not (RadioButton6.Checked Or RadioButton7.Checked) Then
            MsgBox("土留構造・設計土圧・地中分布を選択してください", MsgBoxStyle.OkOnly, "データ入力ミス")
            Exit Sub
        End If
        For i = 0 To 2
            D(i) = 0
        Next i
        TITLE = TextBox201.Text
        ComName = "  "


        '土留め工法
        If RadioButton1.Checked = True Then
            D(0) = 1
        ElseIf RadioButton2.Checked = True Then
            D(0) = 2
        Else
            D(0) = 3
        End If
        '設計土圧の選択
        If RadioButton4.Checked = True Then
            D(1) = 1
        Else
            D(1) = 2
        End If
        '設計土圧の地中分布の選択
        If RadioButton6.Checked = True Then
            D(2) = 1
        Else
            D(2) = 2
        End If


        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FilePut(filenum, TITLE, 1)
        FilePut(filenum, ComName, 2)
        For i = 0 To 2
            FilePut(filenum, D(i), i + 3)
        Next i
        FileClose(filenum)

        NEW2 = 9999
        Me.Close()

    End Sub

    Private Sub Button202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button202.Click
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        ' Answering No closes the form without saving.
        If Msg = vbNo Then Me.Close() : Exit Sub

        '再入力処理
        If TextBox201.CanUndo = True Then TextBox201.Undo()
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton6.Checked = False
        RadioButton7.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False

        NEW2 = 999
    End Sub

End Class
