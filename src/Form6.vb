' Reads a random-access save file into shared arrays and fills this form with up to ten rows. Each
' row has two numeric boxes, a 有り/無し pair for a DBAR selection with three more boxes, and a 有り/無し
' pair for an HRING selection with one box. Form6_Load either hands over to Form2 when the shared
' NEW6/NEW2 flags say basic data is missing, or reads the file and lays each H row onto its
' controls. OptionButton_Click keeps each pair's check marks, colors and dependent controls in
' step with the user's choice. Button602_Click clears the boxes and sets NEW6 to the value the
' load check tests, and all methods share module-level state (filenum, Msg, counters I, J, I1 and
' the data arrays) instead of passing values.
Option Strict Off
Option Explicit On
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every load and refills the arrays from savefile. Only the entries the loops reach
    ''' are overwritten, so H rows at or past D(10) keep whatever they held before.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both conditions must hold: NEW6 must be 999, the value Button602_Click sets, while NEW2
        ' is anything but 9999. On this path nothing is read from the file.
        If NEW6 = 999 And NEW2 <> 9999 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.OkOnly, "データ入力不足")
            ' With MsgBoxStyle.OkOnly the only result the box can return is OK,
            ' so this branch runs once the user dismisses the message.
            If Msg = MsgBoxResult.Ok Then
                ' Closes the shared file number before handing over; filenum still holds whatever
                ' number the last FreeFile gave, since the FreeFile call below has not run yet.
                FileClose(filenum)
                ' If this form was opened with ShowDialog, setting DialogResult makes it close
                ' once Load returns. Form2 is shown modally first, so Load does not return until
                ' Form2 is closed.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Dim NEWFORM2 As Form2
                NEWFORM2 = New Form2
                NEWFORM2.ShowDialog()
                ' Leaving here skips all file reading, so the controls keep their designer state.
                Exit Sub
            End If
        End If
        ' DBDATA and HRINGDATA run before the loop below indexes DBAR and HRING. TextBoxCls
        ' empties the boxes so that rows which are not filled show blank.
        DBDATA()
        HRINGDATA()
        TextBoxCls()
        ' FreeFile returns a file number not currently in use. It goes into the shared filenum so
        ' that Button602_Click can close the same number.
        filenum = FreeFile()
        ' Random mode reads records by 1-based record number, so each FileGet below names its
        ' record and the blocks can leave gaps: D at 3–49, L at 50–70, SX at 80–104, DT at
        ' 110–209, HS from 220, H from 240.
        FileOpen(filenum, savefile, OpenMode.Random)
        ' D(I) comes from record I + 3, so D(0) is record 3 and D(46) is record 49. This block
        ' must be read first because D(9) and D(10) set the sizes of the HS and H loops further
        ' down.
        For I = 0 To 46
            J = I + 3
            FileGet(filenum, D(I), J)
        Next
        ' L(I, k) is record 50 + 3I + k; for example L(2, 1) is 50 + 6 + 1 = 57, and the last one,
        ' L(6, 2), is record 70.
        J = 50
        For I = 0 To 6
            FileGet(filenum, L(I, 0), J)
            FileGet(filenum, L(I, 1), J + 1)
            FileGet(filenum, L(I, 2), J + 2)
            J = J + 3
        Next
        ' SX(I, I1) is record 80 + 5I + I1, with J stepping by the row width 5, so SX(4, 4) lands
        ' on 80 + 20 + 4 = 104.
        J = 80
        For I = 0 To 4
            For I1 = 0 To 4
                FileGet(filenum, SX(I, I1), J + I1)
            Next
            J = J + 5
        Next
        ' DT(I, I1) is record 110 + 10I + I1, ending with DT(9, 9) at record 209.
        J = 110
        For I = 0 To 9
            For I1 = 0 To 9
                FileGet(filenum, DT(I, I1), J + I1)
            Next
            J = J + 10
        Next
        ' One HS entry per record from 220, D(9) of them. When D(9) is 0 the range 0 To -1 is
        ' empty and nothing is read; records up to 239 lie before the H block.
        J = 220
        For I = 0 To D(9) - 1
            FileGet(filenum, HS(I), J)
            J = J + 1
        Next
        ' H(I, I1) is record 240 + 20I + I1, so H(2, 7) is 240 + 40 + 7 = 287. D(10) rows are read
        ' with all 20 columns each, while the display below uses only columns 0 and 2 to 10.
        J = 240
        For I = 0 To D(10) - 1
            For I1 = 0 To 19
                FileGet(filenum, H(I, I1), J + I1)
            Next
            J = J + 20
        Next
        FileClose(filenum)
        ' TextBox601 shows the row count D(10). The format "##0" prints a whole number with at
        ' least one digit, for example 7 as "7".
        TextBox601.Text = Format(D(10), "##0")
        I3 = D(10) - 1
        I5 = D(10)
        For I = 1 To I5
            ' Every Case n follows one layout. TextBox(5n - 4) and TextBox(5n - 3) get columns 0
            ' and 5; RadioButton(2n - 1)/(2n), ComboBox n and TextBox(5n - 2) to TextBox(5n)
            ' follow column 6; RadioButton(2n + 19)/(2n + 20), ComboBox(10 + n) and TextBox(50 +
            ' n) follow column 2.
            Select Case I
                Case 1
                    ' "##0.000" keeps three decimals and "##0.0" keeps one, so 2.5 shows as
                    ' "2.500" in the first box and "2.5" in the second.
                    TextBox1.Text = Format(H(0, 0), "##0.000")
                    TextBox2.Text = Format(H(0, 5), "##0.0")
                    ' Only the exact value 1 means 有り; 0 or any other value takes the 無し branch.
                    If H(0, 6) = 1 Then
                        RadioButton1.Checked = True
                        RadioButton1.BackColor = Color.Aqua
                        RadioButton2.BackColor = Color.LightGray
                        ' Column 7 is converted implicitly (Option Strict Off) to an index into
                        ' DBAR, and that entry becomes the combo text. Checks and colors match
                        ' what OptionButton_Click sets for the same choice.
                        I1 = H(0, 7)
                        ComboBox1.Text = DBAR(I1)
                        TextBox3.Text = Format(H(0, 8), "##0.0")
                        TextBox4.Text = Format(H(0, 9), "##0.0")
                        TextBox5.Text = Format(H(0, 10), "##0.000")
                    Else
                        RadioButton2.Checked = True
                        ' The 無し branch disables the dependent controls but leaves their contents.
                        ' The 有り branch never sets Enabled, so it depends on the controls starting
                        ' out enabled.
                        ComboBox1.Enabled = False
                        TextBox3.Enabled = False
                        TextBox4.Enabled = False
                        TextBox5.Enabled = False
                        RadioButton2.BackColor = Color.Aqua
                        RadioButton1.BackColor = Color.LightGray
                    End If
                    ' Column 2 is the second flag, again with 1 meaning 有り. It drives the HRING
                    ' pair independently of column 6.
                    If H(0, 2) = 1 Then
                        RadioButton21.Checked = True
                        RadioButton21.BackColor = Color.Aqua
                        RadioButton22.BackColor = Color.LightGray
                        ' Column 3 indexes HRING for the combo text, and column 4 fills TextBox51
                        ' with three decimals.
                        I1 = H(0, 3)
                        ComboBox11.Text = HRING(I1)
                        TextBox51.Text = Format(H(0, 4), "##0.000")
                    Else
                        RadioButton22.Checked = True
                        ComboBox11.Enabled = False
                        TextBox51.Enabled = False
                        RadioButton22.BackColor = Color.Aqua
                        RadioButton21.BackColor = Color.LightGray
                    End If
                ' For n = 2: TextBox6/7, RadioButton3/4 with ComboBox2 and TextBox8–10, and
                ' RadioButton23/24 with ComboBox12 and TextBox52, all taken from H row 1.
                Case 2
                    TextBox6.Text = Format(H(1, 0), "##0.000")
                    TextBox7.Text = Format(H(1, 5), "##0.0")
                    If H(1, 6) = 1 Then
                        RadioButton3.Checked = True
                        RadioButton3.BackColor = Color.Aqua
                        RadioButton4.BackColor = Color.LightGray
                        I1 = H(1, 7)
                        ComboBox2.Text = DBAR(I1)
                        TextBox8.Text = Format(H(1, 8), "##0.0")
                        TextBox9.Text = Format(H(1, 9), "##0.0")
                        TextBox10.Text = Format(H(1, 10), "##0.000")
                    Else
                        RadioButton4.Checked = True
                        ComboBox2.Enabled = False
                        TextBox8.Enabled = False
                        TextBox9.Enabled = False
                        TextBox10.Enabled = False
                        RadioButton4.BackColor = Color.Aqua
                        RadioButton3.BackColor = Color.LightGray
                    End If
                    If H(1, 2) = 1 Then
                        RadioButton23.Checked = True
                        RadioButton23.BackColor = Color.Aqua
                        RadioButton24.BackColor = Color.LightGray
                        I1 = H(1, 3)
                        ComboBox12.Text = HRING(I1)
                        TextBox52.Text = Format(H(1, 4), "##0.000")
                    Else
                        RadioButton24.Checked = True
                        ComboBox12.Enabled = False
                        TextBox52.Enabled = False
                        RadioButton24.BackColor = Color.Aqua
                        RadioButton23.BackColor = Color.LightGray
                    End If

                Case 3
                    TextBox11.Text = Format(H(2, 0), "##0.000")
                    TextBox12.Text = Format(H(2, 5), "##0.0")
                    If H(2, 6) = 1 Then
                        RadioButton5.Checked = True
                        RadioButton5.BackColor = Color.Aqua
                        RadioButton6.BackColor = Color.LightGray
                        I1 = H(2, 7)
                        ComboBox3.Text = DBAR(I1)
                        TextBox13.Text = Format(H(2, 8), "##0.0")
                        TextBox14.Text = Format(H(2, 9), "##0.0")
                        TextBox15.Text = Format(H(2, 10), "##0.000")
                    Else
                        RadioButton6.Checked = True
                        ComboBox3.Enabled = False
                        TextBox13.Enabled = False
                        TextBox14.Enabled = False
                        TextBox15.Enabled = False
                        RadioButton6.BackColor = Color.Aqua
                        RadioButton5.BackColor = Color.LightGray
                    End If
                    If H(2, 2) = 1 Then
                        RadioButton25.Checked = True
                        RadioButton25.BackColor = Color.Aqua
                        RadioButton26.BackColor = Color.LightGray
                        I1 = H(2, 3)
                        ComboBox13.Text = HRING(I1)
                        TextBox53.Text = Format(H(2, 4), "##0.000")
                    Else
                        RadioButton26.Checked = True
                        ComboBox13.Enabled = False
                        TextBox53.Enabled = False
                        RadioButton26.BackColor = Color.Aqua
                        RadioButton25.BackColor = Color.LightGray
                    End If

                Case 4
                    TextBox16.Text = Format(H(3, 0), "##0.000")
                    TextBox17.Text = Format(H(3, 5), "##0.0")
                    If H(3, 6) = 1 Then
                        RadioButton7.Checked = True
                        RadioButton7.BackColor = Color.Aqua
                        RadioButton8.BackColor = Color.LightGray
                        I1 = H(3, 7)
                        ComboBox4.Text = DBAR(I1)
                        TextBox18.Text = Format(H(3, 8), "##0.0")
                        TextBox19.Text = Format(H(3, 9), "##0.0")
                        TextBox20.Text = Format(H(3, 10), "##0.000")
                        TextBox20.Text = Format(H(3, 10), "##0.000")
                    Else
                        RadioButton8.Checked = True
                        ComboBox4.Enabled = False
                        TextBox18.Enabled = False
                        TextBox19.Enabled = False
                        TextBox20.Enabled = False
                        RadioButton8.BackColor = Color.Aqua
                        RadioButton7.BackColor = Color.LightGray
                    End If
                    If H(3, 2) = 1 Then
                        RadioButton27.Checked = True
                        RadioButton27.BackColor = Color.Aqua
                        RadioButton28.BackColor = Color.LightGray
                        I1 = H(3, 3)
                        ComboBox14.Text = HRING(I1)
                        TextBox54.Text = Format(H(3, 4), "##0.000")
                    Else
                        RadioButton28.Checked = True
                        ComboBox14.Enabled = False
                        TextBox54.Enabled = False
                        RadioButton28.BackColor = Color.Aqua
                        RadioButton27.BackColor = Color.LightGray
                    End If

                ' For n = 5: TextBox21/22, RadioButton9/10 with ComboBox5 and TextBox23–25, and
                ' RadioButton29/30 with ComboBox15 and TextBox55, all taken from H row 4.
                Case 5
                    TextBox21.Text = Format(H(4, 0), "##0.000")
                    TextBox22.Text = Format(H(4, 5), "##0.0")
                    If H(4, 6) = 1 Then
                        RadioButton9.Checked = True
                        RadioButton9.BackColor = Color.Aqua
                        RadioButton10.BackColor = Color.LightGray
                        I1 = H(4, 7)
                        ComboBox5.Text = DBAR(I1)
                        TextBox23.Text = Format(H(4, 8), "##0.0")
                        TextBox24.Text = Format(H(4, 9), "##0.0")
                        TextBox25.Text = Format(H(4, 10), "##0.000")
                    Else
                        RadioButton10.Checked = True
                        ComboBox5.Enabled = False
                        TextBox23.Enabled = False
                        TextBox24.Enabled = False
                        TextBox25.Enabled = False
                        RadioButton10.BackColor = Color.Aqua
                        RadioButton9.BackColor = Color.LightGray
                    End If
                    If H(4, 2) = 1 Then
                        RadioButton29.Checked = True
                        RadioButton29.BackColor = Color.Aqua
                        RadioButton30.BackColor = Color.LightGray
                        I1 = H(4, 3)
                        ComboBox15.Text = HRING(I1)
                        TextBox55.Text = Format(H(4, 4), "##0.000")
                    Else
                        RadioButton30.Checked = True
                        ComboBox15.Enabled = False
                        TextBox55.Enabled = False
                        RadioButton30.BackColor = Color.Aqua
                        RadioButton29.BackColor = Color.LightGray
                    End If

                Case 6
                    TextBox26.Text = Format(H(5, 0), "##0.000")
                    TextBox27.Text = Format(H(5, 5), "##0.0")
                    If H(5, 6) = 1 Then
                        RadioButton11.Checked = True
                        RadioButton11.BackColor = Color.Aqua
                        RadioButton12.BackColor = Color.LightGray
                        I1 = H(5, 7)
                        ComboBox6.Text = DBAR(I1)
                        TextBox28.Text = Format(H(5, 8), "##0.0")
                        TextBox29.Text = Format(H(5, 9), "##0.0")
                        TextBox30.Text = Format(H(5, 10), "##0.000")
                    Else
                        RadioButton12.Checked = True
                        ComboBox6.Enabled = False
                        TextBox28.Enabled = False
                        TextBox29.Enabled = False
                        TextBox30.Enabled = False
                        RadioButton12.BackColor = Color.Aqua
                        RadioButton11.BackColor = Color.LightGray
                    End If
                    If H(5, 2) = 1 Then
                        RadioButton31.Checked = True
                        RadioButton31.BackColor = Color.Aqua
                        RadioButton32.BackColor = Color.LightGray
                        I1 = H(5, 3)
                        ComboBox16.Text = HRING(I1)
                        TextBox56.Text = Format(H(5, 4), "##0.000")
                    Else
                        RadioButton32.Checked = True
                        ComboBox16.Enabled = False
                        TextBox56.Enabled = False
                        RadioButton32.BackColor = Color.Aqua
                        RadioButton31.BackColor = Color.LightGray
                    End If

                Case 7
                    TextBox31.Text = Format(H(6, 0), "##0.000")
                    TextBox32.Text = Format(H(6, 5), "##0.0")
                    If H(6, 6) = 1 Then
                        RadioButton13.Checked = True
                        RadioButton13.BackColor = Color.Aqua
                        RadioButton14.BackColor = Color.LightGray
                        I1 = H(6, 7)
                        ComboBox7.Text = DBAR(I1)
                        TextBox33.Text = Format(H(6, 8), "##0.0")
                        TextBox34.Text = Format(H(6, 9), "##0.0")
                        TextBox35.Text = Format(H(6, 10), "##0.000")
                    Else
                        RadioButton14.Checked = True
                        ComboBox7.Enabled = False
                        TextBox33.Enabled = False
                        TextBox34.Enabled = False
                        TextBox35.Enabled = False
                        RadioButton14.BackColor = Color.Aqua
                        RadioButton13.BackColor = Color.LightGray
                    End If
                    If H(6, 2) = 1 Then
                        RadioButton33.Checked = True
                        RadioButton33.BackColor = Color.Aqua
                        RadioButton34.BackColor = Color.LightGray
                        I1 = H(6, 3)
                        ComboBox17.Text = HRING(I1)
                        TextBox57.Text = Format(H(6, 4), "##0.000")
                    Else
                        RadioButton34.Checked = True
                        ComboBox17.Enabled = False
                        TextBox57.Enabled = False
                        RadioButton34.BackColor = Color.Aqua
                        RadioButton33.BackColor = Color.LightGray
                    End If

                Case 8
                    TextBox36.Text = Format(H(7, 0), "##0.000")
                    TextBox37.Text = Format(H(7, 5), "##0.0")
                    If H(7, 6) = 1 Then
                        RadioButton15.Checked = True
                        RadioButton15.BackColor = Color.Aqua
                        RadioButton16.BackColor = Color.LightGray
                        I1 = H(7, 7)
                        ComboBox8.Text = DBAR(I1)
                        TextBox38.Text = Format(H(7, 8), "##0.0")
                        TextBox39.Text = Format(H(7, 9), "##0.0")
                        TextBox40.Text = Format(H(7, 10), "##0.000")
                    Else
                        RadioButton16.Checked = True
                        ComboBox8.Enabled = False
                        TextBox38.Enabled = False
                        TextBox39.Enabled = False
                        TextBox40.Enabled = False
                        RadioButton16.BackColor = Color.Aqua
                        RadioButton15.BackColor = Color.LightGray
                    End If
                    If H(7, 2) = 1 Then
                        RadioButton35.Checked = True
                        RadioButton35.BackColor = Color.Aqua
                        RadioButton36.BackColor = Color.LightGray
                        I1 = H(7, 3)
                        ComboBox18.Text = HRING(I1)
                        TextBox58.Text = Format(H(7, 4), "##0.000")
                    Else
                        RadioButton36.Checked = True
                        ComboBox18.Enabled = False
                        TextBox58.Enabled = False
                        RadioButton36.BackColor = Color.Aqua
                        RadioButton35.BackColor = Color.LightGray
                    End If

                Case 9
                    TextBox41.Text = Format(H(8, 0), "##0.000")
                    TextBox42.Text = Format(H(8, 5), "##0.0")
                    If H(8, 6) = 1 Then
                        RadioButton17.Checked = True
                        RadioButton17.BackColor = Color.Aqua
                        RadioButton18.BackColor = Color.LightGray
                        I1 = H(8, 7)
                        ComboBox9.Text = DBAR(I1)
                        TextBox43.Text = Format(H(8, 8), "##0.0")
                        TextBox44.Text = Format(H(8, 9), "##0.0")
                        TextBox45.Text = Format(H(8, 10), "##0.000")
                    Else
                        RadioButton18.Checked = True
                        ComboBox9.Enabled = False
                        TextBox43.Enabled = False
                        TextBox44.Enabled = False
                        TextBox45.Enabled = False
                        RadioButton18.BackColor = Color.Aqua
                        RadioButton17.BackColor = Color.LightGray
                    End If
                    If H(8, 2) = 1 Then
                        RadioButton37.Checked = True
                        RadioButton37.BackColor = Color.Aqua
                        RadioButton38.BackColor = Color.LightGray
                        I1 = H(8, 3)
                        ComboBox19.Text = HRING(I1)
                        TextBox59.Text = Format(H(8, 4), "##0.000")
                    Else
                        RadioButton38.Checked = True
                        ComboBox19.Enabled = False
                        TextBox59.Enabled = False
                        RadioButton38.BackColor = Color.Aqua
                        RadioButton37.BackColor = Color.LightGray
                    End If
                ' Last row, n = 10: TextBox46 to TextBox50, RadioButton19/20 and 39/40,
                ' ComboBox10, ComboBox20 and TextBox60, all taken from H row 9. TextBox60 is the
                ' highest box TextBoxCls clears.
                Case 10
                    TextBox46.Text = Format(H(9, 0), "##0.000")
                    TextBox47.Text = Format(H(9, 5), "##0.0")
                    If H(9, 6) = 1 Then
                        RadioButton19.Checked = True
                        RadioButton19.BackColor = Color.Aqua
                        RadioButton20.BackColor = Color.LightGray
                        I1 = H(9, 7)
                        ComboBox10.Text = DBAR(I1)
                        TextBox48.Text = Format(H(9, 8), "##0.0")
                        TextBox49.Text = Format(H(9, 9), "##0.0")
                        TextBox50.Text = Format(H(9, 10), "##0.000")
                    Else
                        RadioButton20.Checked = True
                        ComboBox10.Enabled = False
                        TextBox48.Enabled = False
                        TextBox49.Enabled = False
                        TextBox50.Enabled = False
                        RadioButton20.BackColor = Color.Aqua
                        RadioButton19.BackColor = Color.LightGray
                    End If
                    If H(9, 2) = 1 Then
                        RadioButton39.Checked = True
                        RadioButton39.BackColor = Color.Aqua
                        RadioButton40.BackColor = Color.LightGray
                        I1 = H(9, 3)
                        ComboBox20.Text = HRING(I1)
                        TextBox60.Text = Format(H(9, 4), "##0.000")
                    Else
                        RadioButton40.Checked = True
                        ComboBox20.Enabled = False
                        TextBox60.Enabled = False
                        RadioButton40.BackColor = Color.Aqua
                        RadioButton39.BackColor = Color.LightGray
                    End If
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Asks whether to re-enter the data. No closes the shared file number and the form; Yes keeps
    ''' the form open.
    ''' </summary>
    Private Sub Button602_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button602.Click
        'データ再入力
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        ' A YesNo box returns only Yes or No, so any result that is not No is handled as Yes.
        If Msg = MsgBoxResult.No Then
            FileClose(filenum)
            Me.Close()
            Exit Sub
        End If
        ' Only box text is cleared; check marks, colors, Enabled states and combo texts stay as
        ' they were.
        Call TextBoxCls()
        ' 999 is the value Form6_Load tests. The next time this form loads, unless NEW2 is 9999,
        ' it shows the missing-data message and opens Form2 instead of reading the file.
        NEW6 = 999
    End Sub

    ''' <summary>
    ''' Empties TextBox601 and TextBox1 to TextBox60, looking each one up by name. The string
    ''' indexer of Controls searches only the form's direct children and yields Nothing for a
    ''' missing name, so every numbered box must sit directly on the form.
    ''' </summary>
    Private Sub TextBoxCls()
        TextBox601.Text = ""
        ' The 60 boxes are ten rows of five, TextBox1 to TextBox50, plus the ten single boxes
        ' TextBox51 to TextBox60.
        For I = 1 To 60
            Controls("TextBox" & I).Text = ""
        Next
    End Sub

    ''' <summary>
    ''' 有り (odd RadioButton) or 無し (even), shown as Form6_Load shows a stored value. Buttons 1 to
    ''' 20 are row S's bars: ComboBox(S) and TextBox(5S - 2) to TextBox(5S) follow 有り. Buttons 21
    ''' to 40 are row S's ring: ComboBox(10 + S) and TextBox(50 + S) follow 有り.
    ''' </summary>
    Private Sub OptionButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click, RadioButton2.Click, RadioButton3.Click, RadioButton4.Click, RadioButton5.Click, RadioButton6.Click, RadioButton7.Click, RadioButton8.Click, RadioButton9.Click, RadioButton10.Click, RadioButton11.Click, RadioButton12.Click, RadioButton13.Click, RadioButton14.Click, RadioButton15.Click, RadioButton16.Click, RadioButton17.Click, RadioButton18.Click, RadioButton19.Click, RadioButton20.Click, RadioButton21.Click, RadioButton22.Click, RadioButton23.Click, RadioButton24.Click, RadioButton25.Click, RadioButton26.Click, RadioButton27.Click, RadioButton28.Click, RadioButton29.Click, RadioButton30.Click, RadioButton31.Click, RadioButton32.Click, RadioButton33.Click, RadioButton34.Click, RadioButton35.Click, RadioButton36.Click, RadioButton37.Click, RadioButton38.Click, RadioButton39.Click, RadioButton40.Click
        ' "RadioButton" is 11 characters, so Mid from position 12 leaves just the number; for
        ' example "RadioButton27" gives 27. Reading sender.Name late-bound is allowed under Option
        ' Strict Off.
        Dim K As Integer = Val(Mid(sender.Name, 12))
        ' Buttons 21 to 40 form the HRING pairs. Subtracting 20 below maps them onto the same row
        ' numbers, 1 to 10, as buttons 1 to 20.
        Dim Ring As Boolean = K > 20
        ' Row number: K = 27 gives (27 - 20 + 1) \ 2 = 4, and K = 8 gives (8 + 1) \ 2 = 4 as well.
        ' Both members of a pair therefore share one S.
        Dim S As Integer = (K - If(Ring, 20, 0) + 1) \ 2
        ' First is the odd 有り button of the pair: K = 27 gives 20 + 8 - 1 = 27 and K = 8 gives 7,
        ' so the 無し button is 28 or 8.
        Dim First As Integer = If(Ring, 20, 0) + 2 * S - 1
        Dim Have As RadioButton = Controls("RadioButton" & First)
        Dim None As RadioButton = Controls("RadioButton" & (First + 1))
        ' An odd K is a 有り click. Both buttons are set explicitly, so the pair never ends up with
        ' both or neither checked, whichever member was clicked.
        Have.Checked = (K Mod 2 = 1)
        None.Checked = Not Have.Checked
        ' Same color scheme as Form6_Load: Aqua for the chosen button, LightGray for the other.
        Have.BackColor = If(Have.Checked, Color.Aqua, Color.LightGray)
        None.BackColor = If(None.Checked, Color.Aqua, Color.LightGray)
        ' Unlike Form6_Load, this both enables and disables. K = 27 toggles ComboBox14 and
        ' TextBox54, the same controls Case 4 fills from columns 3 and 4.
        If Ring Then
            Controls("ComboBox" & (10 + S)).Enabled = Have.Checked
            Controls("TextBox" & (50 + S)).Enabled = Have.Checked
        Else
            ' K = 8 disables ComboBox4 and TextBox18 to TextBox20 (5 × 4 - 2 = 18), the boxes Case
            ' 4 fills from columns 8 to 10.
            Controls("ComboBox" & S).Enabled = Have.Checked
            For I1 = 5 * S - 2 To 5 * S
                Controls("TextBox" & I1).Enabled = Have.Checked
            Next
        End If
    End Sub

End Class
