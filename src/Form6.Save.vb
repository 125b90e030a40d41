Partial Public Class Form6
    Inherits Form

    ''' <summary>
    ''' Reads the general and load records, then validates up to ten sections from the form. Maps
    ''' the bar and ring names to codes and asks for confirmation. Computes the section properties
    ''' and writes D(10), SX, H and AIZ back to savefile. Any failed check or a No answer returns
    ''' before anything is written.
    ''' </summary>
    Private Sub Button601_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button601.Click
        'CHEETAH 断面データ入力
        filenum = FreeFile()
        'データファイルを開く
        FileOpen(filenum, savefile, OpenMode.Random)
        '一般データの読込
        For I = 0 To 28
            ' Random-mode records are 1-based, so D(0..28) come from records 3..31. D(2), D(20)
            ' and D(24), used in the stiffness steps, are taken from this read. D(10) sits in
            ' record 13, the record rewritten at 992.
            FileGet(filenum, D(I), I + 3)
        Next
        '外荷重データの読込
        J = 670
        ' J holds the base record 670, so the loop reads records 670 through 683 into DB(0..13). J
        ' is reused later as a bar code and as a running record number, so this value matters only
        ' inside this loop.
        For I = 0 To 13
            ' DB(0..13) come from records 670..683. This is the bar-area table indexed by bar code
            ' at 932.
            FileGet(filenum, DB(I), I + J)
        Next
        'データファイルを閉じる
        FileClose(filenum)
        '配列Ｈの初期化
        For I = 0 To 9
            ' The reset covers all ten rows regardless of the section count entered on the form,
            ' and it runs before any check. A check that exits later leaves H holding a mix of
            ' zeros and new entries in memory, but no write happens on those paths.
            For I1 = 0 To 19
                ' Clearing all ten rows makes rows beyond the section count, and columns this
                ' screen never fills, save as zero. It also makes an unchecked radio pair read as
                ' 0, meaning no rebar or no ring.
                H(I, I1) = 0
            Next
        Next
        'テキストボックスに入力されているデータを図断面データ用配列へセット
        If (Not IsNumeric(Me.TextBox601.Text)) Then
            ' IsNumeric screens the text before CDbl, so an empty box or letters produce this
            ' message instead of a conversion error. The data file was already closed after the
            ' read above, so exiting here leaves nothing open.
            MsgBox("断面数は数値を入力してください", vbOKOnly, "断面数の数値入力ミス")
            Exit Sub
        End If
        ' This overwrites the section count that was just read from the file. On any exit below,
        ' D(10) keeps the new value in memory while record 13 still holds the old one, until a
        ' completed save writes it back.
        D(10) = CDbl(TextBox601.Text)
        ' Zero is rejected as well as negatives. CDbl keeps a fractional entry, so 2.5 passes this
        ' check.
        If (D(10) <= 0) Then
            Msg = MsgBox("断面数は0以上です", vbOKOnly, "断面数の入力ミス")
            Exit Sub
        End If
        ' The upper bound of 10 matches the ten Select Case branches below and the ten rows of H
        ' and AIZ. Example: an entry of 3 passes both checks, and sections 1 to 3 are read.
        If (D(10) > 10) Then
            Msg = MsgBox("断面数は10以下です", vbOKOnly, "断面数の入力ミス")
            Exit Sub
        End If
        ' I3 is the last zero-based row index used by the calculation loops, and I5 is the
        ' one-based count used by the two input loops. Example: D(10) = 3 gives I3 = 2 and I5 = 3,
        ' so Cases 1 to 3 fill rows 0 to 2.
        I3 = D(10) - 1
        I5 = D(10)
        For I = 1 To I5
            ' Each check exits on the first failure, so sections are validated in order and a bad
            ' field in section 1 stops the handler before later sections are looked at.
            Select Case I
                Case 1
                    ' H columns filled here: 0 depth, 5 plate thickness, 6 rebar flag, 8 cover, 9
                    ' bar spacing, 10 bar count, 2 ring flag and 4 ring spacing. Columns 7 and 3
                    ' are the bar and ring codes set from the combo boxes, and 11 and 12 are
                    ' derived later.
                    If (Not IsNumeric(Me.TextBox1.Text)) Then
                        MsgBox("第1断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    ' Depth in column 0 becomes the region depth H(0,12) later, either unchanged
                    ' or capped at 15 when D(2) is 1. Example: a depth of 20 becomes 15 in that
                    ' mode.
                    H(0, 0) = CDbl(TextBox1.Text)
                    ' Zero and negative depths are both rejected, so H(I,0) is positive for every
                    ' section in use.
                    If (H(0, 0) <= 0) Then
                        Msg = MsgBox("第1断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox2.Text)) Then
                        MsgBox("第1断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    ' Thickness in column 5 drives all plate properties in AIZ columns 3 to 5,
                    ' which are computed for every section in use.
                    H(0, 5) = CDbl(TextBox2.Text)
                    If (H(0, 5) <= 0) Then
                        Msg = MsgBox("第1断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    ' RadioButton1 sets the rebar flag to 1 and RadioButton2 sets it to 0. The
                    ' flag decides whether the next three boxes are read, and whether H(0,11) is
                    ' computed from the bar table or left at 0.
                    If (Me.RadioButton1.Checked = True) Then
                        H(0, 6) = 1
                    ElseIf (Me.RadioButton2.Checked = True) Then
                        H(0, 6) = 0
                    End If
                    ' Cover, spacing and count are read only when rebar is selected. Otherwise
                    ' they stay 0 and the bar steel at 928 is 0.
                    If (H(0, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox3.Text)) Then
                            MsgBox("第1断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        ' Cover is checked and saved in column 8, but none of the calculations in
                        ' this handler read it.
                        H(0, 8) = CDbl(TextBox3.Text)
                        ' Cover and spacing accept 0, unlike the other fields. A spacing of 0
                        ' selects the count-based steel formula at 932.
                        If (H(0, 8) < 0) Then
                            Msg = MsgBox("第1断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox4.Text)) Then
                            MsgBox("第1断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        ' Spacing in column 9 selects the steel formula later: 0 uses the bar
                        ' count, and any positive value uses 1000 divided by the spacing.
                        H(0, 9) = CDbl(TextBox4.Text)
                        If (H(0, 9) < 0) Then
                            Msg = MsgBox("第1断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox5.Text)) Then
                            MsgBox("第1断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        ' The count is required even when a nonzero spacing makes the steel
                        ' formula ignore it.
                        H(0, 10) = CDbl(TextBox5.Text)
                        ' The bar count must be positive because it multiplies the bar area when
                        ' the spacing is 0.
                        If (H(0, 10) <= 0) Then
                            Msg = MsgBox("第1断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    ' RadioButton21 and RadioButton22 set the ring flag in column 2. A flag of 1
                    ' brings in the ring spacing here, the ring name check after the lookups, and
                    ' the ring terms in the AIZ calculation.
                    If (Me.RadioButton21.Checked = True) Then
                        H(0, 2) = 1
                    ElseIf (Me.RadioButton22.Checked = True) Then
                        H(0, 2) = 0
                    End If
                    ' Ring spacing is read only when a ring is selected. It must be positive
                    ' because it is a divisor at 964 and 982.
                    If (H(0, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox51.Text)) Then
                            MsgBox("第1断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        ' Ring spacing goes to column 4. When the ring flag is 0 it stays 0 and is
                        ' never used as a divisor, because every division by H(I,4) sits in a ring
                        ' branch.
                        H(0, 4) = CDbl(TextBox51.Text)
                        ' Rejecting zero here keeps the division by H(0,4) finite. The same holds
                        ' for each section's copy below.
                        If (H(0, 4) <= 0) Then
                            Msg = MsgBox("第1断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                    '-------------------------------------------------------
                Case 2
                    ' Section 2 repeats the section 1 checks against row 1, with TextBox6 to
                    ' TextBox10, RadioButton3/4, RadioButton23/24 and TextBox52. The ten branches
                    ' carry identical rules, so a change to one rule must be repeated in each of
                    ' them to keep the sections treated alike.
                    If (Not IsNumeric(Me.TextBox6.Text)) Then
                        MsgBox("第2断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(1, 0) = CDbl(TextBox6.Text)
                    If (H(1, 0) <= 0) Then
                        Msg = MsgBox("第2断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox7.Text)) Then
                        MsgBox("第2断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    H(1, 5) = CDbl(TextBox7.Text)
                    If (H(1, 5) <= 0) Then
                        Msg = MsgBox("第2断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Me.RadioButton3.Checked = True) Then
                        H(1, 6) = 1
                    ElseIf (Me.RadioButton4.Checked = True) Then
                        H(1, 6) = 0
                    End If
                    ' Rebar fields for section 2 are read only when RadioButton3 is checked.
                    ' Otherwise H(1,8) to H(1,10) stay 0 from the reset.
                    If (H(1, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox8.Text)) Then
                            MsgBox("第2断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        H(1, 8) = CDbl(TextBox8.Text)
                        If (H(1, 8) < 0) Then
                            Msg = MsgBox("第2断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox9.Text)) Then
                            MsgBox("第2断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(1, 9) = CDbl(TextBox9.Text)
                        If (H(1, 9) < 0) Then
                            Msg = MsgBox("第2断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox10.Text)) Then
                            MsgBox("第2断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        H(1, 10) = CDbl(TextBox10.Text)
                        If (H(1, 10) <= 0) Then
                            Msg = MsgBox("第2断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    If (Me.RadioButton23.Checked = True) Then
                        H(1, 2) = 1
                    ElseIf (Me.RadioButton24.Checked = True) Then
                        H(1, 2) = 0
                    End If
                    ' The ring spacing for section 2 is read from TextBox52 only when
                    ' RadioButton23 is checked.
                    If (H(1, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox52.Text)) Then
                            MsgBox("第2断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(1, 4) = CDbl(TextBox52.Text)
                        If (H(1, 4) <= 0) Then
                            Msg = MsgBox("第2断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                    '---------------------------------------------------------
                Case 3
                    ' Section 3 fills row 2 from TextBox11 to TextBox15, RadioButton5/6,
                    ' RadioButton25/26 and TextBox53.
                    If (Not IsNumeric(Me.TextBox11.Text)) Then
                        MsgBox("第3断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(2, 0) = CDbl(TextBox11.Text)
                    If (H(2, 0) <= 0) Then
                        Msg = MsgBox("第3断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox12.Text)) Then
                        MsgBox("第3断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    H(2, 5) = CDbl(TextBox12.Text)
                    If (H(2, 5) <= 0) Then
                        Msg = MsgBox("第3断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Me.RadioButton5.Checked = True) Then
                        H(2, 6) = 1
                    ElseIf (Me.RadioButton6.Checked = True) Then
                        H(2, 6) = 0
                    End If
                    If (H(2, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox13.Text)) Then
                            MsgBox("第3断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        H(2, 8) = CDbl(TextBox13.Text)
                        If (H(2, 8) < 0) Then
                            Msg = MsgBox("第3断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox14.Text)) Then
                            MsgBox("第3断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(2, 9) = CDbl(TextBox14.Text)
                        If (H(2, 9) < 0) Then
                            Msg = MsgBox("第3断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox15.Text)) Then
                            MsgBox("第3断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        H(2, 10) = CDbl(TextBox15.Text)
                        If (H(2, 10) <= 0) Then
                            Msg = MsgBox("第3断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    If (Me.RadioButton25.Checked = True) Then
                        H(2, 2) = 1
                    ElseIf (Me.RadioButton26.Checked = True) Then
                        H(2, 2) = 0
                    End If
                    If (H(2, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox53.Text)) Then
                            MsgBox("第3断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(2, 4) = CDbl(TextBox53.Text)
                        If (H(2, 4) <= 0) Then
                            Msg = MsgBox("第3断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                    '--------------------------------------------------------
                Case 4
                    ' Section 4 fills row 3 from TextBox16 to TextBox20, RadioButton7/8,
                    ' RadioButton27/28 and TextBox54.
                    If (Not IsNumeric(Me.TextBox16.Text)) Then
                        MsgBox("第4断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(3, 0) = CDbl(TextBox16.Text)
                    If (H(3, 0) <= 0) Then
                        Msg = MsgBox("第4断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox17.Text)) Then
                        MsgBox("第4断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    H(3, 5) = CDbl(TextBox17.Text)
                    If (H(3, 5) <= 0) Then
                        Msg = MsgBox("第4断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Me.RadioButton7.Checked = True) Then
                        H(3, 6) = 1
                    ElseIf (Me.RadioButton8.Checked = True) Then
                        H(3, 6) = 0
                    End If
                    If (H(3, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox18.Text)) Then
                            MsgBox("第4断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        H(3, 8) = CDbl(TextBox18.Text)
                        If (H(3, 8) < 0) Then
                            Msg = MsgBox("第4断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox19.Text)) Then
                            MsgBox("第4断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(3, 9) = CDbl(TextBox19.Text)
                        If (H(3, 9) < 0) Then
                            Msg = MsgBox("第4断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox20.Text)) Then
                            MsgBox("第4断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        H(3, 10) = CDbl(TextBox20.Text)
                        If (H(3, 10) <= 0) Then
                            Msg = MsgBox("第4断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    If (Me.RadioButton27.Checked = True) Then
                        H(3, 2) = 1
                    ElseIf (Me.RadioButton28.Checked = True) Then
                        H(3, 2) = 0
                    End If
                    If (H(3, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox54.Text)) Then
                            MsgBox("第4断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(3, 4) = CDbl(TextBox54.Text)
                        If (H(3, 4) <= 0) Then
                            Msg = MsgBox("第4断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                    '----------------------------------------------------------------
                Case 5
                    ' Section 5 fills row 4 from TextBox21 to TextBox25, RadioButton9/10,
                    ' RadioButton29/30 and TextBox55.
                    If (Not IsNumeric(Me.TextBox21.Text)) Then
                        MsgBox("第5断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(4, 0) = CDbl(TextBox21.Text)
                    If (H(4, 0) <= 0) Then
                        Msg = MsgBox("第5断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox22.Text)) Then
                        MsgBox("第5断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    H(4, 5) = CDbl(TextBox22.Text)
                    If (H(4, 5) <= 0) Then
                        Msg = MsgBox("第5断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Me.RadioButton9.Checked = True) Then
                        H(4, 6) = 1
                    ElseIf (Me.RadioButton10.Checked = True) Then
                        H(4, 6) = 0
                    End If
                    If (H(4, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox23.Text)) Then
                            MsgBox("第5断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        H(4, 8) = CDbl(TextBox23.Text)
                        If (H(4, 8) < 0) Then
                            Msg = MsgBox("第5断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox24.Text)) Then
                            MsgBox("第5断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(4, 9) = CDbl(TextBox24.Text)
                        If (H(4, 9) < 0) Then
                            Msg = MsgBox("第5断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox25.Text)) Then
                            MsgBox("第5断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        H(4, 10) = CDbl(TextBox25.Text)
                        If (H(4, 10) <= 0) Then
                            Msg = MsgBox("第5断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    If (Me.RadioButton29.Checked = True) Then
                        H(4, 2) = 1
                    ElseIf (Me.RadioButton30.Checked = True) Then
                        H(4, 2) = 0
                    End If
                    If (H(4, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox55.Text)) Then
                            MsgBox("第5断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(4, 4) = CDbl(TextBox55.Text)
                        If (H(4, 4) <= 0) Then
                            Msg = MsgBox("第5断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                    '-----------------------------------------------------------------
                Case 6
                    ' Section 6 fills row 5 from TextBox26 to TextBox30, RadioButton11/12,
                    ' RadioButton31/32 and TextBox56.
                    If (Not IsNumeric(Me.TextBox26.Text)) Then
                        MsgBox("第6断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(5, 0) = CDbl(TextBox26.Text)
                    If (H(5, 0) <= 0) Then
                        Msg = MsgBox("第6断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox27.Text)) Then
                        MsgBox("第6断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    H(5, 5) = CDbl(TextBox27.Text)
                    If (H(5, 5) <= 0) Then
                        Msg = MsgBox("第6断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Me.RadioButton11.Checked = True) Then
                        H(5, 6) = 1
                    ElseIf (Me.RadioButton12.Checked = True) Then
                        H(5, 6) = 0
                    End If
                    If (H(5, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox28.Text)) Then
                            MsgBox("第6断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        H(5, 8) = CDbl(TextBox28.Text)
                        If (H(5, 8) < 0) Then
                            Msg = MsgBox("第6断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox29.Text)) Then
                            MsgBox("第6断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(5, 9) = CDbl(TextBox29.Text)
                        If (H(5, 9) < 0) Then
                            Msg = MsgBox("第6断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox30.Text)) Then
                            MsgBox("第6断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        H(5, 10) = CDbl(TextBox30.Text)
                        If (H(5, 10) <= 0) Then
                            Msg = MsgBox("第6断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    If (Me.RadioButton31.Checked = True) Then
                        H(5, 2) = 1
                    ElseIf (Me.RadioButton32.Checked = True) Then
                        H(5, 2) = 0
                    End If
                    If (H(5, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox56.Text)) Then
                            MsgBox("第6断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(5, 4) = CDbl(TextBox56.Text)
                        If (H(5, 4) <= 0) Then
                            Msg = MsgBox("第6断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                    '-----------------------------------------------------
                Case 7
                    ' Section 7 fills row 6 from TextBox31 to TextBox35, RadioButton13/14,
                    ' RadioButton33/34 and TextBox57.
                    If (Not IsNumeric(Me.TextBox31.Text)) Then
                        MsgBox("第7断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(6, 0) = CDbl(TextBox31.Text)
                    If (H(6, 0) <= 0) Then
                        Msg = MsgBox("第7断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox32.Text)) Then
                        MsgBox("第7断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    H(6, 5) = CDbl(TextBox32.Text)
                    If (H(6, 5) <= 0) Then
                        Msg = MsgBox("第7断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Me.RadioButton13.Checked = True) Then
                        H(6, 6) = 1
                    ElseIf (Me.RadioButton14.Checked = True) Then
                        H(6, 6) = 0
                    End If
                    If (H(6, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox33.Text)) Then
                            MsgBox("第7断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        H(6, 8) = CDbl(TextBox33.Text)
                        If (H(6, 8) < 0) Then
                            Msg = MsgBox("第7断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox34.Text)) Then
                            MsgBox("第7断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(6, 9) = CDbl(TextBox34.Text)
                        If (H(6, 9) < 0) Then
                            Msg = MsgBox("第7断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox35.Text)) Then
                            MsgBox("第7断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        H(6, 10) = CDbl(TextBox35.Text)
                        If (H(6, 10) <= 0) Then
                            Msg = MsgBox("第7断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    If (Me.RadioButton33.Checked = True) Then
                        H(6, 2) = 1
                    ElseIf (Me.RadioButton34.Checked = True) Then
                        H(6, 2) = 0
                    End If
                    If (H(6, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox57.Text)) Then
                            MsgBox("第7断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(6, 4) = CDbl(TextBox57.Text)
                        If (H(6, 4) <= 0) Then
                            Msg = MsgBox("第7断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                    '-----------------------------------------------------
                Case 8
                    ' Section 8 fills row 7 from TextBox36 to TextBox40, RadioButton15/16,
                    ' RadioButton35/36 and TextBox58.
                    If (Not IsNumeric(Me.TextBox36.Text)) Then
                        MsgBox("第8断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(7, 0) = CDbl(TextBox36.Text)
                    If (H(7, 0) <= 0) Then
                        Msg = MsgBox("第8断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox37.Text)) Then
                        MsgBox("第8断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    H(7, 5) = CDbl(TextBox37.Text)
                    If (H(7, 5) <= 0) Then
                        Msg = MsgBox("第8断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Me.RadioButton15.Checked = True) Then
                        H(7, 6) = 1
                    ElseIf (Me.RadioButton16.Checked = True) Then
                        H(7, 6) = 0
                    End If
                    If (H(7, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox38.Text)) Then
                            MsgBox("第8断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        H(7, 8) = CDbl(TextBox38.Text)
                        If (H(7, 8) < 0) Then
                            Msg = MsgBox("第8断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox39.Text)) Then
                            MsgBox("第8断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(7, 9) = CDbl(TextBox39.Text)
                        If (H(7, 9) < 0) Then
                            Msg = MsgBox("第8断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox40.Text)) Then
                            MsgBox("第8断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        H(7, 10) = CDbl(TextBox40.Text)
                        If (H(7, 10) <= 0) Then
                            Msg = MsgBox("第8断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    If (Me.RadioButton35.Checked = True) Then
                        H(7, 2) = 1
                    ElseIf (Me.RadioButton36.Checked = True) Then
                        H(7, 2) = 0
                    End If
                    If (H(7, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox58.Text)) Then
                            MsgBox("第8断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(7, 4) = CDbl(TextBox58.Text)
                        If (H(7, 4) <= 0) Then
                            Msg = MsgBox("第8断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                    '-----------------------------------------------------
                Case 9
                    ' Section 9 fills row 8 from TextBox41 to TextBox45, RadioButton17/18,
                    ' RadioButton37/38 and TextBox59.
                    If (Not IsNumeric(Me.TextBox41.Text)) Then
                        MsgBox("第9断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(8, 0) = CDbl(TextBox41.Text)
                    If (H(8, 0) <= 0) Then
                        Msg = MsgBox("第9断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox42.Text)) Then
                        MsgBox("第9断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    H(8, 5) = CDbl(TextBox42.Text)
                    If (H(8, 5) <= 0) Then
                        Msg = MsgBox("第9断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Me.RadioButton17.Checked = True) Then
                        H(8, 6) = 1
                    ElseIf (Me.RadioButton18.Checked = True) Then
                        H(8, 6) = 0
                    End If
                    If (H(8, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox43.Text)) Then
                            MsgBox("第9断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        H(8, 8) = CDbl(TextBox43.Text)
                        If (H(8, 8) < 0) Then
                            Msg = MsgBox("第9断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox44.Text)) Then
                            MsgBox("第9断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(8, 9) = CDbl(TextBox44.Text)
                        If (H(8, 9) < 0) Then
                            Msg = MsgBox("第9断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox45.Text)) Then
                            MsgBox("第9断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        H(8, 10) = CDbl(TextBox45.Text)
                        If (H(8, 10) <= 0) Then
                            Msg = MsgBox("第9断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    If (Me.RadioButton37.Checked = True) Then
                        H(8, 2) = 1
                    ElseIf (Me.RadioButton38.Checked = True) Then
                        H(8, 2) = 0
                    End If
                    If (H(8, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox59.Text)) Then
                            MsgBox("第9断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(8, 4) = CDbl(TextBox59.Text)
                        If (H(8, 4) <= 0) Then
                            Msg = MsgBox("第9断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
                    '-----------------------------------------------------
                Case 10
                    ' Section 10 is reached only when the loop bound is 10. It fills row 9 from
                    ' TextBox46 to TextBox50, RadioButton19/20, RadioButton39/40 and TextBox60.
                    If (Not IsNumeric(Me.TextBox46.Text)) Then
                        MsgBox("第10断面の深さは数値を入力してください", vbOKOnly, "深さの数値入力ミス")
                        Exit Sub
                    End If
                    H(9, 0) = CDbl(TextBox46.Text)
                    If (H(9, 0) <= 0) Then
                        Msg = MsgBox("第10断面の深さは0以上です", vbOKOnly, "深さの厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Not IsNumeric(Me.TextBox47.Text)) Then
                        MsgBox("第10断面の部材厚は数値を入力してください", vbOKOnly, "部材厚の数値入力ミス")
                        Exit Sub
                    End If
                    H(9, 5) = CDbl(TextBox47.Text)
                    If (H(9, 5) <= 0) Then
                        Msg = MsgBox("第10断面の部材厚は0以上です", vbOKOnly, "部材厚さ入力ミス")
                        Exit Sub
                    End If
                    If (Me.RadioButton19.Checked = True) Then
                        H(9, 6) = 1
                    ElseIf (Me.RadioButton20.Checked = True) Then
                        H(9, 6) = 0
                    End If
                    If (H(9, 6) = 1) Then
                        If (Not IsNumeric(Me.TextBox48.Text)) Then
                            MsgBox("第10断面の鉄筋かぶりは数値を入力してください", vbOKOnly, "鉄筋かぶり数値入力ミス")
                            Exit Sub
                        End If
                        H(9, 8) = CDbl(TextBox48.Text)
                        If (H(9, 8) < 0) Then
                            Msg = MsgBox("第10断面の鉄筋かぶりは0以上です", vbOKOnly, "鉄筋かぶり入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox49.Text)) Then
                            MsgBox("第10断面の鉄筋間隔は数値を入力してください", vbOKOnly, "鉄筋間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(9, 9) = CDbl(TextBox49.Text)
                        If (H(9, 9) < 0) Then
                            Msg = MsgBox("第10断面の鉄筋間隔は0以上です", vbOKOnly, "鉄筋間隔入力ミス")
                            Exit Sub
                        End If
                        If (Not IsNumeric(Me.TextBox50.Text)) Then
                            MsgBox("第10断面の鉄筋本数は数値を入力してください", vbOKOnly, "鉄筋本数数値入力ミス")
                            Exit Sub
                        End If
                        H(9, 10) = CDbl(TextBox50.Text)
                        If (H(9, 10) <= 0) Then
                            Msg = MsgBox("第10断面の鉄筋本数は0以上です", vbOKOnly, "鉄筋本数入力ミス")
                            Exit Sub
                        End If
                    End If
                    If (Me.RadioButton39.Checked = True) Then
                        H(9, 2) = 1
                    ElseIf (Me.RadioButton40.Checked = True) Then
                        H(9, 2) = 0
                    End If
                    If (H(9, 2) = 1) Then
                        If (Not IsNumeric(Me.TextBox60.Text)) Then
                            MsgBox("第10断面の補強リングの間隔は数値を入力してください", vbOKOnly, "補強リングの間隔数値入力ミス")
                            Exit Sub
                        End If
                        H(9, 4) = CDbl(TextBox60.Text)
                        If (H(9, 4) <= 0) Then
                            Msg = MsgBox("第10断面の補強リングの間隔は0以上です", vbOKOnly, "補強リングの間隔入力ミス")
                            Exit Sub
                        End If
                    End If
            End Select
        Next I
        '鉄筋の入力に関する処理-----------------------------------------
        '鉄筋領域と鉄筋補強リングの材質データの読込
        For I = 1 To I5
            ' The lookups run in a second pass, only after every numeric check for the sections in
            ' use has passed, so a numeric error stops the handler before any combo box is read.
            ' Section n uses ComboBox n for the bar and ComboBox(10+n) for the ring.
            Select Case I
                '----------------------------------------
                Case 1
                    ' The bar lookup runs for every section, even without rebar. The code is the
                    ' 1-based position in DBAR(1..13). With no match, H(0,7) keeps the 0 from the
                    ' reset.
                    DAT1 = ComboBox1.Text
                    ' The combo text is compared as a whole string against DBAR(1) to DBAR(13).
                    ' Exit For keeps the first match, so if two entries held the same name the
                    ' lower index would be stored. Example: text equal to DBAR(4) stores 4 in
                    ' H(0,7).
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(0, 7) = I1 : Exit For
                    Next
                    ' The ring code is the 1-based position in HRING(1..5), and the same no-match
                    ' rule applies.
                    DAT1 = ComboBox11.Text
                    ' HRING is searched only at indexes 1 to 5, matching the five SX rows written
                    ' later. The stored code minus 1 selects the SX row. Example: text equal to
                    ' HRING(2) stores 2, and the calculation reads SX row 1.
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(0, 3) = I1 : Exit For
                    Next
                    '---------------------------------------
                Case 2
                    ' Section 2 uses ComboBox2 for the bar and ComboBox12 for the ring, storing
                    ' the codes in H(1,7) and H(1,3).
                    DAT1 = ComboBox2.Text
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(1, 7) = I1 : Exit For
                    Next
                    DAT1 = ComboBox12.Text
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(1, 3) = I1 : Exit For
                    Next
                    '---------------------------------------
                Case 3
                    ' Section 3 uses ComboBox3 and ComboBox13, storing the codes in H(2,7) and
                    ' H(2,3).
                    DAT1 = ComboBox3.Text
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(2, 7) = I1 : Exit For
                    Next
                    DAT1 = ComboBox13.Text
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(2, 3) = I1 : Exit For
                    Next
                    '----------------------------------------------
                Case 4
                    ' Section 4 uses ComboBox4 and ComboBox14, storing the codes in H(3,7) and
                    ' H(3,3).
                    DAT1 = ComboBox4.Text
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(3, 7) = I1 : Exit For
                    Next
                    DAT1 = ComboBox14.Text
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(3, 3) = I1 : Exit For
                    Next
                    '---------------------------------------
                Case 5
                    ' Section 5 uses ComboBox5 and ComboBox15, storing the codes in H(4,7) and
                    ' H(4,3).
                    DAT1 = ComboBox5.Text
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(4, 7) = I1 : Exit For
                    Next
                    DAT1 = ComboBox15.Text
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(4, 3) = I1 : Exit For
                    Next
                    '---------------------------------------
                Case 6
                    ' Section 6 uses ComboBox6 and ComboBox16, storing the codes in H(5,7) and
                    ' H(5,3).
                    DAT1 = ComboBox6.Text
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(5, 7) = I1 : Exit For
                    Next
                    DAT1 = ComboBox16.Text
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(5, 3) = I1 : Exit For
                    Next
                    '---------------------------------------
                Case 7
                    ' Section 7 uses ComboBox7 and ComboBox17, storing the codes in H(6,7) and
                    ' H(6,3).
                    DAT1 = ComboBox7.Text
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(6, 7) = I1 : Exit For
                    Next
                    DAT1 = ComboBox17.Text
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(6, 3) = I1 : Exit For
                    Next
                    '----------------------------------------
                Case 8
                    ' Section 8 uses ComboBox8 and ComboBox18, storing the codes in H(7,7) and
                    ' H(7,3).
                    DAT1 = ComboBox8.Text
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(7, 7) = I1 : Exit For
                    Next
                    DAT1 = ComboBox18.Text
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(7, 3) = I1 : Exit For
                    Next
                    '---------------------------------------------------
                Case 9
                    ' Section 9 uses ComboBox9 and ComboBox19, storing the codes in H(8,7) and
                    ' H(8,3).
                    DAT1 = ComboBox9.Text
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(8, 7) = I1 : Exit For
                    Next
                    DAT1 = ComboBox19.Text
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(8, 3) = I1 : Exit For
                    Next
                    '-----------------------------------------------------
                Case 10
                    ' Section 10 uses ComboBox10 and ComboBox20, storing the codes in H(9,7) and
                    ' H(9,3).
                    DAT1 = ComboBox10.Text
                    For I1 = 1 To 13
                        If (DAT1 = DBAR(I1)) Then H(9, 7) = I1 : Exit For
                    Next
                    DAT1 = ComboBox20.Text
                    For I1 = 1 To 5
                        If (DAT1 = HRING(I1)) Then H(9, 3) = I1 : Exit For
                    Next
            End Select
        Next I
        ' This pass checks each section in use after both lookups have run. A code of 0 means the
        ' combo text matched no table entry. That is an error only when the matching flag is 1, so
        ' a section without rebar or without a ring may carry any text in that combo box.
        For I = 0 To I3
            ' For each section the rebar check runs first, so when both selections are missing
            ' only the rebar message appears. The section number in the message is I + 1. Example:
            ' row 2 gives 第3断面.
            If (H(I, 6) = 1 And H(I, 7) = 0) Then
                Msg = MsgBox("第" & I + 1 & "断面の鉄筋を選んで下さい", vbOKOnly, "鉄筋入力ミス")
                Exit Sub
            ElseIf (H(I, 2) = 1 And H(I, 3) = 0) Then
                Msg = MsgBox("第" & I + 1 & "断面の補強リングを選んで下さい", vbOKOnly, "補強リング入力ミス")
                Exit Sub
            End If
        Next I
        '
        'テキストボックス入力終了ＯＫ確認
        '
        intHookProcHandle = SetWindowsHookEx(WH_CBT, HookProc, GetWindowLong(Me.Handle, GWL_HINSTANCE), GetCurrentThreadId())
        ' The CBT hook installed on this thread just before is in place while this message box
        ' window is created and shown, and its handle is kept in intHookProcHandle. Yes continues
        ' to the calculation and save, and No takes the branch below.
        Msg = MsgBox("入力終了ＯＫ", vbYesNo)
        ' No discards this entry. The text boxes are cleared, nothing is written, and NEW6 is not
        ' set.
        If (Msg = vbNo) Then
            '通常フォームでの処理
            'データファイルを閉じる
            FileClose(filenum)
            TextBoxCls()
            ' Returning here leaves the file exactly as it was before the click, because every
            ' write comes after this point.
            Exit Sub
        End If
        '
        '補強効果を考えない場合に鉄筋量から補強領域を逆算する
        If (D(2) = 1) Then
            ' D(2), read from record 5, chooses how the region depth H(I,12) is derived. With D(2)
            ' = 1 the depth is capped at 15. Otherwise it is copied unchanged.
            For I = 0 To I3
                ' Example: depth 20 gives H(I,12) = 15 and depth 12 gives 12. A depth of exactly
                ' 15 takes the Else branch with the same result.
                If (H(I, 0) > 15) Then
                    H(I, 12) = 15
                Else
                    H(I, 12) = H(I, 0)
                End If
            Next I
        Else
            ' For any D(2) other than 1, including 0, the region depth equals the entered depth.
            For I = 0 To I3
                H(I, 12) = H(I, 0)
            Next I
        End If

        ' These repeat 41 and 42 with the same D(10), so I3 and I5 are unchanged.
        I3 = D(10) - 1 '断面数-1
        I5 = D(10) '断面数

        '------------------------------------------------------------------------------
        'ファイル登録するための断面性能計算処理
        '------------------------------------------------------------------------------
        '配列ＡＩＺの初期化
        'ＡＩＺ(*,0)=Ｄ
        'ＡＩＺ(*,1)=Ｈ
        'ＡＩＺ(*,2)=Ti
        'ＡＩＺ(*,3)=I(s)
        'ＡＩＺ(*,4)=I(t)
        'ＡＩＺ(*,5)=Y(t)
        'ＡＩＺ(*,6)=I(sr)
        'ＡＩＺ(*,7)=Y(sr)
        'ＡＩＺ(*,8)=I(sa)(補正)
        'ＡＩＺ(*,9)=I(s)+I(sr)
        'ＡＩＺ(*,10)=I(t)+I(ta)
        'ＡＩＺ(*,11)=Y(t)
        'ＡＩＺ(*,12)=Y(s)/Y(t)
        'ＡＩＺ(*,13)=(Y(sr)/Y(t))*(ES * Y(t)/Ecs)
        'ＡＩＺ(*,14)=Y(s)/Y(t)
        'ＡＩＺ(*,15)=(Y(ta)/Y(t))*(ES * Y(t)/Ecs)
        'ＡＩＺ(*,16)=Y(sr)
        'ＡＩＺ(*,17)=Qd/Et
        'ＡＩＺ(*,18)=M(e)/Et
        'ＡＩＺ(*,19)=Ｑ*Y(t)/Et
        '
        For I = 0 To 9
            ' The loops below fill AIZ columns 3 to 15 only. Columns 0 to 2 and 16 to 19 stay 0 in
            ' every row and are saved as zero.
            For I1 = 0 To 19
                ' AIZ is cleared for the same reason. All ten rows are written at 1010, and the
                ' no-ring rows rely on zeros in columns 6 to 8, 13 and 15.
                AIZ(I, I1) = 0
            Next
        Next
        '
        'Ｓｉｇｍaｒａθ計算式での１セル当り鉄筋量(Σｒ)の計算
        'セル鉄筋量＝円形セルの場合 : H(0,11)=
        'DBi(mm2)＊H(I,10)(本/リング)
        'セル鉄筋量＝楕円形セルの場合 : H(0,11)=DBi(mm2)
        '＊(H(0.9)(mm)/1000(mm) )
        '
        For I = 0 To I3
            ' Steel per cell is 0 when the section has no rebar.
            If (H(I, 6) = 0) Then
                ' A section without rebar contributes no steel. This column is saved with the row,
                ' but the AIZ calculation below does not read it.
                H(I, 11) = 0
            Else
                ' H(I,7) is the 1-based bar code from the lookup at 754, so DB(1..13) are the bar
                ' records 671..683.
                J = H(I, 7)  '鉄筋マスタレコード番号を変数に格納
                ' Only sections with rebar reach here, and the check after the lookups ensures
                ' H(I,7) is between 1 and 13. DB(0), from record 670, is therefore never used as a
                ' bar area by this formula.
                If (H(I, 9) = 0) Then
                    ' With spacing 0, the cell steel is the bar area times the bar count. Example:
                    ' DB(J) = 100 with 6 bars gives 600. With a spacing, 1000 / spacing gives bars
                    ' per metre. Example: DB(J) = 100 at 250 mm gives 100 * 4 = 400.
                    H(I, 11) = DB(J) * H(I, 10)
                Else
                    ' The 1000 / spacing factor counts bars over a 1000 mm length, so a spacing
                    ' larger than 1000 gives a fraction of one bar. Example: DB(J) = 100 at a 2000
                    ' mm spacing gives 100 * 0.5 = 50.
                    H(I, 11) = DB(J) * (1000 / H(I, 9))
                End If
            End If
        Next
        '
        '-------------------------------------------------------------------------------
        'セルの材質データに関する計算
        '------------------------------------------------------------------------

        For I = 0 To I3
            '区間幅(H(I,5))の断面性能とする
            AIZ(I, 3) = H(I, 5) * 1000 'Is (mm4)
            ' With the lines around it, this gives plate values for a strip 1000 wide: thickness
            ' times 1000, 1000 t^3 / 12 and 1000 t^2 / 6. Example: t = 10 gives 10000, 83333.3 and
            ' 16666.7 in AIZ columns 3, 4 and 5.
            AIZ(I, 4) = H(I, 5) ^ 3 * 1000 / 12
            AIZ(I, 5) = H(I, 5) ^ 2 * 1000 / 6
        Next
        '
        'ＡＩＺ(*,9)=I(s)+I(sr)、ＡＩＺ(*,10)=I(t)+I(ta)、ＡＩＺ(*,11)=Y(t)を求める
        For I = 0 To I3
            ' With no ring, the combined values equal the plate values, and columns 6 to 8 stay 0.
            If H(I, 2) = 0 Then  '補強リングなしの場合はリング補強考えない
                J = H(I, 1) - 1
                ' Columns 9 to 11 hold the combined values for every section in use. Without a
                ' ring they are simply the plate values from columns 3 to 5.
                AIZ(I, 9) = AIZ(I, 3)
                AIZ(I, 10) = AIZ(I, 4)
                AIZ(I, 11) = AIZ(I, 5)
            Else
                J = H(I, 1) - 1 '区間コードより区間番号を得る
                ' Ring codes are stored 1-based by the lookup at 758, so subtracting 1 gives SX
                ' rows 0..4.
                J1 = H(I, 3) - 1 '補強リングコードよりリング材質定数を得る
                ' SX is not read from the file in this handler, so its five rows must already hold
                ' the ring properties when Yes is answered. They are written back unchanged to
                ' records 80 to 104. Column 0 feeds AIZ(I,6), column 1 feeds AIZ(I,7) and column 3
                ' feeds AIZ(I,8).
                AIZ(I, 6) = SX(J1, 0) 'Isr(mm4)
                AIZ(I, 7) = SX(J1, 1) 'Y(sr)mm)
                ' Each combined value below adds a ring term: an SX entry divided by the ring
                ' spacing, times D(20)/D(24), from records 23 and 27. Example: SX(J1,0) = 500000,
                ' spacing 500 and D(20)/D(24) = 2 give 500000 / 500 * 2 = 2000, so a plate value
                ' of 10000 becomes 12000 in AIZ(I,9).
                AIZ(I, 8) = SX(J1, 3) 'Isa2(mm4)
                'Is+Isr
                AIZ(I, 9) = AIZ(I, 3) + (SX(J1, 0) / H(I, 4) * D(20) / D(24))
                'It＋Ita
                AIZ(I, 10) = AIZ(I, 4) + (SX(J1, 1) / H(I, 4) * D(20) / D(24))
                'Y(t)
                AIZ(I, 11) = AIZ(I, 5) + (SX(J1, 3) / H(I, 4) * D(20) / D(24))
            End If
        Next
        '
        'ＡＩＺ(*,12)=Y(s)/Y(t)、ＡＩＺ(*,13)=(Y(sr)/Y(t))*(ES * Y(t)/Ecs)を求める
        'Y(s)/Y(t)
        '
        For I = 0 To I3
            ' With no ring, both plate shares are set to 1. AIZ(I,13) and AIZ(I,15) stay 0 from
            ' the reset at 916, so each pair still sums to 1.
            If H(I, 2) = 0 Then  'リング補強考えない場合
                AIZ(I, 12) = 1  'Y(s)/Y(t)
                ' AIZ(I,14) is the counterpart of AIZ(I,12) built on column 4. In ring rows it
                ' pairs with AIZ(I,15) the same way, because AIZ(I,10) adds the same SX(J1,1) term
                ' that forms AIZ(I,15). Example: a plate value of 83333.3 and a ring term of
                ' 16666.7 give 0.833 and 0.167.
                AIZ(I, 14) = 1
            Else
                ' Plate share of the combined stiffness. It pairs with AIZ(I,13): AIZ(I,9) is
                ' AIZ(I,3) plus the same ring term that forms AIZ(I,13), so the two always sum to
                ' 1. Example: plate 10000 and ring term 2000 give 10000/12000 = 0.833 here and
                ' 0.167 below.
                AIZ(I, 12) = AIZ(I, 3) / AIZ(I, 9) 'Y(s)/Y(t)
                'Y(sr)/Y(t)
                AIZ(I, 13) = AIZ(I, 6) / H(I, 4) * D(20) / D(24) / AIZ(I, 9)
                'Y(s)/Y(t)付着の場合
                AIZ(I, 14) = AIZ(I, 4) / AIZ(I, 10)
                'Y(ta)/Y(t)
                AIZ(I, 15) = AIZ(I, 7) / H(I, 4) * D(20) / D(24) / AIZ(I, 10)
            End If
        Next
        '区間断面データをファイルに保存
        filenum = FreeFile()
        ' A fresh file number is taken because the earlier one was closed after the read. Random
        ' mode writes each FilePut record in place, so records outside the ranges written below
        ' keep their existing contents.
        FileOpen(filenum, savefile, OpenMode.Random)
        ' The count goes back to record 13, the same record D(10) was read from at 16, so the two
        ' stay in step.
        FilePut(filenum, D(10), 13)
        'CHEETAH用データの書き込み
        '断面数の書き込み(I5の代りにD(10)を書き込んでいる)
        J = 80
        For I = 0 To 4
            For I1 = 0 To 4
                FilePut(filenum, SX(I, I1), J + I1)
            Next
            ' J advances by the row width of 5 after each row, so any entry lands at record 80 +
            ' 5I + I1.
            J = J + 5
        Next I
        ' H rows take 20 records each from 240, covering records 240 to 439. Example: H(3,11) goes
        ' to 240 + 60 + 11 = 311. All ten rows are written, so rows beyond the section count
        ' overwrite whatever an earlier save left there with zeros.
        J = 240
        For I = 0 To 9
            For I1 = 0 To 19
                FilePut(filenum, H(I, I1), J + I1)
            Next
            J = J + 20
        Next
        ' AIZ(I,I1) goes to record 760 + 20I + I1. Example: AIZ(9,19) goes to 760 + 180 + 19 =
        ' 959, the last record written.
        J = 760
        ' AIZ rows follow the same 20-record layout at 760..959. This range must not overlap the
        ' load records 670..683 read at 21.
        For I = 0 To 9
            For I1 = 0 To 19
                FilePut(filenum, AIZ(I, I1), J + I1)
            Next
            J = J + 20
        Next
        'データファイルを閉じる
        FileClose(filenum)
        ' NEW6 is set only on this path, after a completed save. Validation exits and a No answer
        ' leave it untouched.
        NEW6 = 9999  '終了フラグ
        ' The form closes only after the file has been written and closed.
        Me.Close()

    End Sub

End Class
