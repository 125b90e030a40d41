Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the saved design file, checks each section's entries in order, then computes combined
    ''' section properties and writes them back. Any invalid entry stops at its message before
    ''' anything is written.
    ''' </summary>
    Private Sub Button501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button501.Click
        ' The file stays open for all the reads below and is closed once the H rows are in. The
        ' writes at the end reopen it under a fresh FreeFile number.
        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        ' The file is read by record number: D(I) sits at record I + 3, so D(10) is record 13, the
        ' record rewritten near the end.
        For I = 0 To 46
            J = I + 3
            FileGet(filenum, D(I), J)
        Next
        J = 50
        ' Seven liner plate rows of three values each take records 50 to 70. Row J here matches
        ' the 1-based plate index J + 1 stored in H(I, 1).
        For I = 0 To 6
            ' These plate values are copied unchanged into AIZ columns 0 to 2 for every section.
            ' For a section without a ring they are also copied into columns 9 to 11.
            FileGet(filenum, L(I, 0), J)
            FileGet(filenum, L(I, 1), J + 1)
            FileGet(filenum, L(I, 2), J + 2)
            J = J + 3
        Next
        J = 80
        ' Five ring rows of five values each take records 80 to 104. The row is the 1-based ring
        ' index minus one.
        For I = 0 To 4
            For I1 = 0 To 4
                ' Only SX columns 0, 1 and 3 feed AIZ below. Columns 2 and 4 pass through
                ' unchanged when the ring table is written back.
                FileGet(filenum, SX(I, I1), J + I1)
            Next
            J = J + 5
        Next
        J = 110
        ' Ten rows of ten values take records 110 to 209.
        For I = 0 To 9
            For I1 = 0 To 9
                FileGet(filenum, DT(I, I1), J + I1)
            Next
            J = J + 10
        Next
        J = 220
        ' D(9) entries start at record 220. When D(9) is 0 or less the loop does not run.
        For I = 0 To D(9) - 1
            FileGet(filenum, HS(I), J)
            J = J + 1
        Next
        J = 240
        For I = 0 To D(10) - 1
            For I1 = 0 To 19
                FileGet(filenum, H(I, I1), J + I1)
            Next
            J = J + 20
        Next
        FileClose(filenum)
        ' All ten rows are cleared. Rows beyond the new section count are written back as zeros,
        ' and fields left unset below (spacing when there is no ring, the ring flag when neither
        ' button is checked) stay 0.
        For I = 0 To 9
            For I1 = 0 To 19
                H(I, I1) = 0
            Next
        Next
        ' IsNumeric is checked first because assigning non-numeric text to D(10) would raise a
        ' conversion error instead of showing the message.
        If IsNumeric(TextBox501.Text) = False Then
            MsgBox("断面数は数値を入力してください", vbExclamation, "断面数の数値入力ミス")
            Exit Sub
        End If
        ' The text converts implicitly to D's numeric type. IsNumeric has already ruled out text
        ' that cannot convert.
        D(10) = TextBox501.Text
        ' Zero is rejected along with negatives, so every section loop below runs at least once.
        If D(10) <= 0 Then
            Msg = MsgBox("断面数は0以上です", vbExclamation, "断面数の入力ミス")
            Exit Sub
        End If
        ' Ten is the upper limit because H and AIZ have ten rows and the screen has ten sets of
        ' section controls.
        If D(10) > 10 Then
            Msg = MsgBox("断面数は10以下です", vbExclamation, "断面数の入力ミス")
            Exit Sub
        End If
        ' I3 is the last section index and I5 is the section count; the validation loops use the
        ' count, the calculation loops use the index.
        I3 = D(10) - 1
        I5 = D(10)
        '１．入力範囲チェック数値入力チェック
        For I = 1 To I5
            ' Section n uses TextBox(2n − 1) for depth and TextBox(2n) for ring spacing, with
            ' RadioButton(2n − 1) for a ring and RadioButton(2n) for none. All ten cases repeat
            ' the same checks, so a change to one case must be copied to every case.
            Select Case I
                Case 1
                    If IsNumeric(TextBox1.Text) = False Then
                        MsgBox("第1断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    ' Sections are checked in order and the first failure exits. Earlier sections
                    ' may therefore already hold new values in H while the file still holds the
                    ' old ones.
                    H(0, 0) = TextBox1.Text
                    ' Depth must be strictly positive. This value becomes the design depth H(0,
                    ' 12) below, and KEISAN also uses it to find the soil layer that holds the
                    ' section.
                    If H(0, 0) <= 0 Then
                        Msg = MsgBox("第1断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    ' If neither button is checked, H(0, 2) keeps the 0 set by the clearing loop,
                    ' so the section is treated as having no ring.
                    If RadioButton1.Checked = True Then
                        ' The ring flag decides whether spacing and ring type are required. It
                        ' also decides whether AIZ columns 6 to 8, 13 and 15 receive values.
                        H(0, 2) = 1
                    ElseIf RadioButton2.Checked = True Then
                        H(0, 2) = 0
                    End If
                    ' Spacing is read and required to be positive only when a ring is present.
                    ' This is what keeps the later divisions by H(I, 4) off zero, since those
                    ' divisions run only when H(I, 2) = 1.
                    If H(0, 2) = 1 Then
                        ' The spacing box is not read at all for a section without a ring, so its
                        ' text has no effect there.
                        If IsNumeric(TextBox2.Text) = False Then
                            MsgBox("第1断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        ' A spacing of 2 halves each ring value before it is added to the plate
                        ' value in columns 9 to 11.
                        H(0, 4) = TextBox2.Text
                        If H(0, 4) <= 0 Then
                            Msg = MsgBox("第1断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                ' Same pattern as section 1, using TextBox3, TextBox4, RadioButton3 and
                ' RadioButton4 and writing row 1 of H.
                Case 2
                    If IsNumeric(TextBox3.Text) = False Then
                        MsgBox("第2断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(1, 0) = TextBox3.Text
                    If H(1, 0) <= 0 Then
                        Msg = MsgBox("第2断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If RadioButton3.Checked = True Then
                        H(1, 2) = 1
                    ElseIf RadioButton4.Checked = True Then
                        H(1, 2) = 0
                    End If
                    If H(1, 2) = 1 Then
                        If IsNumeric(TextBox4.Text) = False Then
                            MsgBox("第2断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(1, 4) = TextBox4.Text
                        If H(1, 4) <= 0 Then
                            Msg = MsgBox("第2断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                ' Section 3 uses TextBox5, TextBox6, RadioButton5 and RadioButton6 and writes H
                ' row 2. In every case the H row is the section number minus one.
                Case 3
                    If IsNumeric(TextBox5.Text) = False Then
                        MsgBox("第3断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(2, 0) = TextBox5.Text
                    If H(2, 0) <= 0 Then
                        Msg = MsgBox("第3断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If RadioButton5.Checked = True Then
                        H(2, 2) = 1
                    ElseIf RadioButton6.Checked = True Then
                        H(2, 2) = 0
                    End If
                    If H(2, 2) = 1 Then
                        If IsNumeric(TextBox6.Text) = False Then
                            MsgBox("第3断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(2, 4) = TextBox6.Text
                        If H(2, 4) <= 0 Then
                            Msg = MsgBox("第3断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                Case 4
                    If IsNumeric(TextBox7.Text) = False Then
                        MsgBox("第4断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(3, 0) = TextBox7.Text
                    If H(3, 0) <= 0 Then
                        Msg = MsgBox("第4断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If RadioButton7.Checked = True Then
                        H(3, 2) = 1
                    ElseIf RadioButton8.Checked = True Then
                        H(3, 2) = 0
                    End If
                    If H(3, 2) = 1 Then
                        If IsNumeric(TextBox8.Text) = False Then
                            MsgBox("第4断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(3, 4) = TextBox8.Text
                        If H(3, 4) <= 0 Then
                            Msg = MsgBox("第4断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                Case 5
                    If IsNumeric(TextBox9.Text) = False Then
                        MsgBox("第5断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(4, 0) = TextBox9.Text
                    If H(4, 0) <= 0 Then
                        Msg = MsgBox("第5断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If RadioButton9.Checked = True Then
                        H(4, 2) = 1
                    ElseIf RadioButton10.Checked = True Then
                        H(4, 2) = 0
                    End If
                    If H(4, 2) = 1 Then
                        If IsNumeric(TextBox10.Text) = False Then
                            MsgBox("第5断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(4, 4) = TextBox10.Text
                        If H(4, 4) <= 0 Then
                            Msg = MsgBox("第5断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                Case 6
                    If IsNumeric(TextBox11.Text) = False Then
                        MsgBox("第6断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(5, 0) = TextBox11.Text
                    If H(5, 0) <= 0 Then
                        Msg = MsgBox("第6断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If RadioButton11.Checked = True Then
                        H(5, 2) = 1
                    ElseIf RadioButton12.Checked = True Then
                        H(5, 2) = 0
                    End If
                    If H(5, 2) = 1 Then
                        If IsNumeric(TextBox12.Text) = False Then
                            MsgBox("第6断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(5, 4) = TextBox12.Text
                        If H(5, 4) <= 0 Then
                            Msg = MsgBox("第6断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                Case 7
                    If IsNumeric(TextBox13.Text) = False Then
                        MsgBox("第7断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(6, 0) = TextBox13.Text
                    If H(6, 0) <= 0 Then
                        Msg = MsgBox("第7断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If RadioButton13.Checked = True Then
                        H(6, 2) = 1
                    ElseIf RadioButton14.Checked = True Then
                        H(6, 2) = 0
                    End If
                    If H(6, 2) = 1 Then
                        If IsNumeric(TextBox14.Text) = False Then
                            MsgBox("第7断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(6, 4) = TextBox14.Text
                        If H(6, 4) <= 0 Then
                            Msg = MsgBox("第7断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                ' Only sections up to the entered count are visited, so the controls of higher
                ' sections are ignored however they are filled.
                Case 8
                    If IsNumeric(TextBox15.Text) = False Then
                        MsgBox("第8断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(7, 0) = TextBox15.Text
                    If H(7, 0) <= 0 Then
                        Msg = MsgBox("第8断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If RadioButton15.Checked = True Then
                        H(7, 2) = 1
                    ElseIf RadioButton16.Checked = True Then
                        H(7, 2) = 0
                    End If
                    If H(7, 2) = 1 Then
                        If IsNumeric(TextBox16.Text) = False Then
                            MsgBox("第8断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(7, 4) = TextBox16.Text
                        If H(7, 4) <= 0 Then
                            Msg = MsgBox("第8断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If

                Case 9
                    If IsNumeric(TextBox17.Text) = False Then
                        MsgBox("第9断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(8, 0) = TextBox17.Text
                    If H(8, 0) <= 0 Then
                        Msg = MsgBox("第9断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If RadioButton17.Checked = True Then
                        H(8, 2) = 1
                    ElseIf RadioButton18.Checked = True Then
                        H(8, 2) = 0
                    End If
                    If H(8, 2) = 1 Then
                        If IsNumeric(TextBox18.Text) = False Then
                            MsgBox("第9断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(8, 4) = TextBox18.Text
                        If H(8, 4) <= 0 Then
                            Msg = MsgBox("第9断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                ' Section 10 is the last case. Since D(10) is at most 10, the Select never meets a
                ' section without a case.
                Case 10
                    If IsNumeric(TextBox19.Text) = False Then
                        MsgBox("第10断面の深さは数値を入力してください", , "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(9, 0) = TextBox19.Text
                    If H(9, 0) <= 0 Then
                        Msg = MsgBox("第10断面の深さは0以上です", , "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If RadioButton19.Checked = True Then
                        H(9, 2) = 1
                    ElseIf RadioButton20.Checked = True Then
                        H(9, 2) = 0
                    End If
                    If H(9, 2) = 1 Then
                        If IsNumeric(TextBox20.Text) = False Then
                            MsgBox("第10断面の補強リングの間隔は数値を入力してください", , "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(9, 4) = TextBox20.Text
                        If H(9, 4) <= 0 Then
                            Msg = MsgBox("第10断面の補強リングの間隔は0以上です", , "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
            End Select
        Next
        '２．ライナープレートの入力ミス
        For I = 1 To I5
            ' Section n takes its plate from ComboBox n and its ring type from ComboBox(10 + n).
            ' Both are matched by exact text.
            Select Case I
                Case 1
                    DAT1 = ComboBox1.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第1断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    ' Matching is by exact text against LINERP(1..7), and the stored value is the
                    ' 1-based position.
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(0, 1) = I1
                            Exit For
                        End If
                    Next
                    ' The ring type is looked up even when the section has no ring. It is used
                    ' only when H(0, 2) = 1.
                    DAT1 = ComboBox11.Text
                    For I1 = 1 To 5
                        ' H(0, 3) keeps the 0 from the clearing loop when no HRING entry matches.
                        ' The ring check after these loops tests for that 0.
                        If DAT1 = HRING(I1) Then
                            H(0, 3) = I1
                            Exit For
                        End If
                    Next
                ' Case 2 reads ComboBox2 and ComboBox12 into H row 1. Cases 3 to 10 follow the
                ' same offsets.
                Case 2
                    DAT1 = ComboBox2.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第2断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(1, 1) = I1
                            Exit For
                        End If
                    Next
                    DAT1 = ComboBox12.Text
                    For I1 = 1 To 5
                        If DAT1 = HRING(I1) Then
                            H(1, 3) = I1
                            Exit For
                        End If
                    Next
                Case 3
                    DAT1 = ComboBox3.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第3断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(2, 1) = I1
                            Exit For
                        End If
                    Next
                    DAT1 = ComboBox13.Text
                    For I1 = 1 To 5
                        If DAT1 = HRING(I1) Then
                            H(2, 3) = I1
                            Exit For
                        End If
                    Next
                Case 4
                    DAT1 = ComboBox4.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第4断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(3, 1) = I1
                            Exit For
                        End If
                    Next
                    DAT1 = ComboBox14.Text
                    For I1 = 1 To 5
                        If DAT1 = HRING(I1) Then
                            H(3, 3) = I1
                            Exit For
                        End If
                    Next
                Case 5
                    DAT1 = ComboBox5.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第5断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(4, 1) = I1
                            Exit For
                        End If
                    Next
                    DAT1 = ComboBox15.Text
                    For I1 = 1 To 5
                        If DAT1 = HRING(I1) Then
                            H(4, 3) = I1
                            Exit For
                        End If
                    Next
                Case 6
                    DAT1 = ComboBox6.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第6断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(5, 1) = I1
                            Exit For
                        End If
                    Next
                    DAT1 = ComboBox16.Text
                    For I1 = 1 To 5
                        If DAT1 = HRING(I1) Then
                            H(5, 3) = I1
                            Exit For
                        End If
                    Next
                Case 7
                    DAT1 = ComboBox7.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第7断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(6, 1) = I1
                            Exit For
                        End If
                    Next
                    DAT1 = ComboBox17.Text
                    For I1 = 1 To 5
                        If DAT1 = HRING(I1) Then
                            H(6, 3) = I1
                            Exit For
                        End If
                    Next
                Case 8
                    DAT1 = ComboBox8.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第8断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(7, 1) = I1
                            Exit For
                        End If
                    Next
                    DAT1 = ComboBox18.Text
                    For I1 = 1 To 5
                        If DAT1 = HRING(I1) Then
                            H(7, 3) = I1
                            Exit For
                        End If
                    Next
                Case 9
                    DAT1 = ComboBox9.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第9断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(8, 1) = I1
                            Exit For
                        End If
                    Next
                    DAT1 = ComboBox19.Text
                    For I1 = 1 To 5
                        If DAT1 = HRING(I1) Then
                            H(8, 3) = I1
                            Exit For
                        End If
                    Next
                ' Case 10 reads ComboBox10 and ComboBox20, the highest-numbered section controls.
                Case 10
                    DAT1 = ComboBox10.Text
                    If DAT1 = "" Then
                        Msg = MsgBox("第10断面のライナプレートを選んで下さい", , "ライナープレート入力ミス")
                        Exit Sub
                    End If
                    For I1 = 1 To 7
                        If DAT1 = LINERP(I1) Then
                            H(9, 1) = I1
                            Exit For
                        End If
                    Next
                    DAT1 = ComboBox20.Text
                    For I1 = 1 To 5
                        If DAT1 = HRING(I1) Then
                            H(9, 3) = I1
                            Exit For
                        End If
                    Next
            End Select
        Next
        For I = 0 To I3
            ' Because H was cleared at the start, a ring section with an empty or unmatched ring
            ' choice still has 0 here. A section without a ring passes whatever its ring combo
            ' shows.
            If H(I, 2) = 1 And H(I, 3) = 0 Then
                Msg = MsgBox("第" & I + 1 & "断面の補強リングを選んで下さい", , "補強リング入力ミス")
                Exit Sub
            End If
        Next
        ' The CBT hook is set on the current thread just before the confirmation box is shown.
        intHookProcHandle = SetWindowsHookEx(WH_CBT, HookProc, GetWindowLong(Me.Handle, GWL_HINSTANCE), GetCurrentThreadId())

        Msg = MsgBox("入力終了ＯＫ", vbYesNo)
        ' Answering No calls TextBoxCls and returns before any record is written. H still holds
        ' the checked entries in memory.
        If Msg = vbNo Then
            TextBoxCls()
            FileClose(filenum)
            Exit Sub
        End If

        ' When D(2) is 1, design depth H(I, 12) is capped at 15; for example, depth 18 gives 15
        ' and depth 12 stays 12. Otherwise design depth equals the entered depth.
        If D(2) = 1 Then
            ' The cap applies to each section separately, and KEISAN applies the same rule again
            ' when it computes.
            For I = 0 To I3
                If H(I, 0) > 15 Then
                    H(I, 12) = 15
                Else
                    H(I, 12) = H(I, 0)
                End If
            Next
        Else
            For I = 0 To I3
                H(I, 12) = H(I, 0)
            Next
        End If

        I3 = D(10) - 1
        I5 = D(10)
        ' All twenty columns are cleared, so unused sections are written back as zeros. For
        ' sections without a ring, columns 6 to 8, 13 and 15 are also written as zeros.
        For I = 0 To 9
            For I1 = 0 To 19
                AIZ(I, I1) = 0
            Next
        Next
        ' Columns 0 to 2 copy the three values of the chosen liner plate row.
        For I = 0 To I3
            ' H(I, 1) is the 1-based plate index, so subtracting one gives the L row; for example,
            ' plate 1 reads row 0.
            J = H(I, 1) - 1
            ' KEISAN reads plate values only through AIZ, never through L. These copies are
            ' therefore what reach the calculation.
            AIZ(I, 0) = L(J, 0)
            AIZ(I, 1) = L(J, 1)
            AIZ(I, 2) = L(J, 2)

        Next
        ' Columns 6 to 8 take ring values from SX columns 0, 1 and 3.
        For I = 0 To I3
            If H(I, 2) = 1 Then
                ' J1 is the SX row of the chosen ring. It is read only for sections whose ring
                ' flag is 1, so a ring type left on a section without a ring is never used.
                J1 = H(I, 3) - 1
                ' KEISAN divides columns 6 and 8 by the spacing again when it computes the ring
                ' stress. These columns therefore hold the per-ring values, not the values spread
                ' over the spacing.
                AIZ(I, 6) = SX(J1, 0)
                AIZ(I, 7) = SX(J1, 1)
                AIZ(I, 8) = SX(J1, 3)
            End If
        Next
        ' Columns 9 to 11 are the combined values: the plate value plus the ring value spread over
        ' the ring spacing. For example, plate 10, ring 60 and spacing 3 give 10 + 60 / 3 = 30.
        For I = 0 To I3
            If H(I, 2) = 0 Then
                J = H(I, 1) - 1
                AIZ(I, 9) = L(J, 0)
                AIZ(I, 10) = L(J, 1)
                AIZ(I, 11) = L(J, 2)
            Else
                J = H(I, 1) - 1
                J1 = H(I, 3) - 1
                AIZ(I, 9) = L(J, 0) + SX(J1, 0) / H(I, 4)
                ' KEISAN uses column 10 for the buckling values SL(I, 1) and SL(I, 2), so a ring
                ' raises them in proportion to 1 / spacing.
                AIZ(I, 10) = L(J, 1) + SX(J1, 1) / H(I, 4)
                AIZ(I, 11) = L(J, 2) + SX(J1, 3) / H(I, 4)
            End If
        Next
        ' Columns 12 and 13 are the plate share and ring share of combined value 9, and columns 14
        ' and 15 do the same for value 10. With plate 10, ring 60 and spacing 3, the shares are 10
        ' / 30 = 0.333 and 20 / 30 = 0.667, which sum to 1. Without a ring the plate share is 1
        ' and the ring share stays 0.
        For I = 0 To I3
            If H(I, 2) = 0 Then
                ' KEISAN multiplies the axial force by column 12 and the moment by column 14 for
                ' the plate stress. A section without a ring therefore carries all of both on the
                ' plate.
                AIZ(I, 12) = 1
                AIZ(I, 14) = 1
            Else
                AIZ(I, 12) = AIZ(I, 0) / AIZ(I, 9)
                ' Column 13 divides the ring value by the spacing before taking its share, the
                ' same way the ring value entered column 9. KEISAN uses columns 13 and 15 for the
                ' ring stress only when H(I, 2) = 1.
                AIZ(I, 13) = AIZ(I, 6) / H(I, 4) / AIZ(I, 9)
                ' Each pair sums to 1 only because columns 9 and 10 were built from the same plate
                ' values and the same spacing above. Changing one formula without the other breaks
                ' the split.
                AIZ(I, 14) = AIZ(I, 1) / AIZ(I, 10)
                AIZ(I, 15) = AIZ(I, 7) / H(I, 4) / AIZ(I, 10)
            End If
        Next
        ' Only the section count (record 13), the ring table, all ten H rows and all ten AIZ rows
        ' are rewritten. The other records keep the values read at the start.
        filenum = FreeFile()
        ' Random mode writes each value into its own record number, so records not written below
        ' keep their contents.
        FileOpen(filenum, savefile, OpenMode.Random)
        FilePut(filenum, D(10), 13)
        J = 80
        For I = 0 To 4
            For I1 = 0 To 4
                ' SX is written back with the values read at the start, since nothing in this
                ' routine changes it.
                FilePut(filenum, SX(I, I1), J + I1)
            Next
            J = J + 5
        Next
        J = 240
        For I = 0 To 9
            For I1 = 0 To 19
                FilePut(filenum, H(I, I1), J + I1)
            Next
            J = J + 20
        Next
        J = 760
        For I = 0 To 9
            For I1 = 0 To 19
                FilePut(filenum, AIZ(I, I1), J + I1)
            Next
            J = J + 20
        Next
        FileClose(filenum)
        ' NEW5 is set before Close, so the value is already in place when the form closes.
        NEW5 = 9999
        ' Closing returns control to the caller that showed this form. Form10's section button,
        ' for example, computes again once the dialog closes.
        Me.Close()
    End Sub
End Class
