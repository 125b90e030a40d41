Imports VB = Microsoft.VisualBasic
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox501 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fills the lining-section screen from the saved record file. The basic-data check runs first,
    ''' because the file is only read when NEW5 is not 999 or NEW2 is 9999.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' NEW5 = 999 marks this screen as not yet entered; with the basic data entered (NEW2 = 9999)
        ' loading goes straight on.
        If NEW5 = 999 Then '							新規ではない場合
            If NEW2 = 9999 Then GoTo LOADED5
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.OkOnly, "データ入力不足")
            ' With OkOnly the only possible answer is OK, so this branch always runs once the
            ' box is dismissed.
            If Msg = MsgBoxResult.Ok Then
                FileClose(filenum)
                ' DialogResult is set before Form2 opens modally. Exit Sub then leaves these
                ' controls unfilled and the file unread.
                DialogResult = System.Windows.Forms.DialogResult.OK

                Dim dlg = New Form2
                dlg.ShowDialog()
                Exit Sub
            End If
        End If

LOADED5:
        ' These run before any record is read. The display loop below looks up LINERP and HRING by
        ' the stored indexes.
        LINERPDATA()
        HRINGDATA()
        TextBoxCls()
        filenum = FreeFile()
        ' Random access with record length -1 keeps the default length. Every value below is read
        ' by absolute record number, so the layout must match the writer exactly.
        FileOpen(filenum, savefile, OpenMode.Random, , , -1)
        'ファイルオープン

        For I = 0 To 46
            ' Records 3 to 49 hold D(0) to D(46); records 1 and 2 are not read here.
            J = I + 3
            FileGet(filenum, D(I), J)
        Next I

        ' L is 7 rows of 3, stored row by row in records 50 to 70. Records 71 to 79 are not read.
        J = 50
        For I = 0 To 6
            FileGet(filenum, L(I, 0), J)
            FileGet(filenum, L(I, 1), J + 1)
            FileGet(filenum, L(I, 2), J + 2)
            J = J + 3
        Next I

        ' SX is 5 by 5 at records 80 to 104. For example, SX(3, 2) is record 80 + 5*3 + 2 = 97.
        J = 80
        For I = 0 To 4
            For I1 = 0 To 4
                FileGet(filenum, SX(I, I1), J + I1)
            Next I1
            J = J + 5
        Next I
        '鋼材
        J = 110
        For I = 0 To 9
            For I1 = 0 To 9
                FileGet(filenum, DT(I, I1), J + I1)
            Next I1
            J = J + 10
        Next I
        '帳票
        J = 220
        ' D(9) gives the HS count, and zero reads nothing. The space before record 240 fits 20
        ' entries; a larger D(9) reads into the H records.
        For I = 0 To D(9) - 1
            FileGet(filenum, HS(I), J)
            J = J + 1
        Next

        J = 240
        For I = 0 To D(10) - 1
            For I1 = 0 To 19
                FileGet(filenum, H(I, I1), J + I1)
            Next I1
            J = J + 20
        Next I
        ' The file is closed before any control is touched, so a display error cannot leave it
        ' open.
        FileClose(filenum)

        ' With NEWF = 999999 the arrays are loaded but the screen is left as it is.
        If NEWF = 999999 Then Exit Sub

        ' D(10) is the number of lining sections. Zero shows "0" here, and the loop below then
        ' does nothing.
        TextBox501.Text = VB.Format(D(10), "##0")
        I3 = D(10) - 1
        I5 = D(10)
        ' Only the first ten sections have controls. Rows past the tenth are still read into H but
        ' never shown.
        For I = 1 To I5
            Select Case I
                Case 1
                    ' Column 0 is the section length, shown with three decimals, e.g. 1.5 becomes
                    ' "1.500".
                    TextBox1.Text = Format(H(0, 0), "##0.000")
                    ' Column 1 is an index into LINERP and is taken as a whole number before the
                    ' lookup.
                    I1 = H(0, 1)
                    ComboBox1.Text = LINERP(I1)
                    ' Only a flag of exactly 1 means a ring is used; any other value falls to the
                    ' no-ring branch. Columns 3 and 4, ring type index and spacing, are shown only
                    ' in that case.
                    If H(0, 2) = 1 Then
                        RadioButton1.Checked = True
                        ' Aqua marks the chosen option and LightGray the other one, in every
                        ' section.
                        RadioButton1.BackColor = Color.Aqua
                        RadioButton2.BackColor = Color.LightGray
                        I1 = H(0, 3)
                        ComboBox11.Text = HRING(I1)
                        TextBox2.Text = Format(H(0, 4), "##0.000")
                    Else
                        ' With no ring, the ring type and spacing controls are disabled and keep
                        ' whatever text they had.
                        RadioButton2.Checked = True
                        ComboBox11.Enabled = False
                        TextBox2.Enabled = False
                        RadioButton2.BackColor = Color.Aqua
                        RadioButton1.BackColor = Color.LightGray
                    End If
                Case 2
                    TextBox3.Text = Format(H(1, 0), "##0.000")
                    I1 = H(1, 1)
                    ComboBox2.Text = LINERP(I1)
                    If H(1, 2) = 1 Then
                        RadioButton3.Checked = True
                        RadioButton3.BackColor = Color.Aqua
                        RadioButton4.BackColor = Color.LightGray
                        I1 = H(1, 3)
                        ComboBox12.Text = HRING(I1)
                        TextBox4.Text = Format(H(1, 4), "##0.000")
                    Else
                        RadioButton4.Checked = True
                        ComboBox12.Enabled = False
                        TextBox4.Enabled = False
                        RadioButton4.BackColor = Color.Aqua
                        RadioButton3.BackColor = Color.LightGray
                    End If

                Case 3
                    TextBox5.Text = Format(H(2, 0), "##0.000")
                    I1 = H(2, 1)
                    ComboBox3.Text = LINERP(I1)
                    If H(2, 2) = 1 Then
                        RadioButton5.Checked = True
                        RadioButton5.BackColor = Color.Aqua
                        RadioButton6.BackColor = Color.LightGray
                        I1 = H(2, 3)
                        ComboBox13.Text = HRING(I1)
                        TextBox6.Text = Format(H(2, 4), "##0.000")
                    Else
                        RadioButton6.Checked = True
                        ComboBox13.Enabled = False
                        TextBox6.Enabled = False
                        RadioButton6.BackColor = Color.Aqua
                        RadioButton5.BackColor = Color.LightGray
                    End If

                Case 4
                    TextBox7.Text = Format(H(3, 0), "##0.000")
                    I1 = H(3, 1)
                    ComboBox4.Text = LINERP(I1)
                    If H(3, 2) = 1 Then
                        RadioButton7.Checked = True
                        RadioButton7.BackColor = Color.Aqua
                        RadioButton8.BackColor = Color.LightGray
                        I1 = H(3, 3)
                        ComboBox14.Text = HRING(I1)
                        TextBox8.Text = Format(H(3, 4), "##0.000")
                    Else
                        RadioButton8.Checked = True
                        ComboBox14.Enabled = False
                        TextBox8.Enabled = False
                        RadioButton8.BackColor = Color.Aqua
                        RadioButton7.BackColor = Color.LightGray
                    End If

                Case 5
                    TextBox9.Text = Format(H(4, 0), "##0.000")
                    I1 = H(4, 1)
                    ComboBox5.Text = LINERP(I1)
                    If H(4, 2) = 1 Then
                        RadioButton9.Checked = True
                        RadioButton9.BackColor = Color.Aqua
                        RadioButton10.BackColor = Color.LightGray
                        I1 = H(4, 3)
                        ComboBox15.Text = HRING(I1)
                        TextBox10.Text = Format(H(4, 4), "##0.000")
                    Else
                        RadioButton10.Checked = True
                        ComboBox15.Enabled = False
                        TextBox10.Enabled = False
                        RadioButton10.BackColor = Color.Aqua
                        RadioButton9.BackColor = Color.LightGray
                    End If
                Case 6
                    TextBox11.Text = Format(H(5, 0), "##0.000")
                    I1 = H(5, 1)
                    ComboBox6.Text = LINERP(I1)
                    If H(5, 2) = 1 Then
                        RadioButton11.Checked = True
                        RadioButton11.BackColor = Color.Aqua
                        RadioButton12.BackColor = Color.LightGray
                        I1 = H(5, 3)
                        ComboBox16.Text = HRING(I1)
                        TextBox12.Text = Format(H(5, 4), "##0.000")
                    Else
                        RadioButton12.Checked = True
                        ComboBox16.Enabled = False
                        TextBox12.Enabled = False
                        RadioButton12.BackColor = Color.Aqua
                        RadioButton11.BackColor = Color.LightGray
                    End If
                Case 7
                    TextBox13.Text = Format(H(6, 0), "##0.000")
                    I1 = H(6, 1)
                    ComboBox7.Text = LINERP(I1)
                    If H(6, 2) = 1 Then
                        RadioButton13.Checked = True
                        RadioButton13.BackColor = Color.Aqua
                        RadioButton14.BackColor = Color.LightGray
                        I1 = H(6, 3)
                        ComboBox17.Text = HRING(I1)
                        TextBox14.Text = Format(H(6, 4), "##0.000")
                    Else
                        RadioButton14.Checked = True
                        ComboBox17.Enabled = False
                        TextBox14.Enabled = False
                        RadioButton14.BackColor = Color.Aqua
                        RadioButton13.BackColor = Color.LightGray
                    End If
                Case 8
                    TextBox15.Text = Format(H(7, 0), "##0.000")
                    I1 = H(7, 1)
                    ComboBox8.Text = LINERP(I1)
                    If H(7, 2) = 1 Then
                        RadioButton15.Checked = True
                        RadioButton15.BackColor = Color.Aqua
                        RadioButton16.BackColor = Color.LightGray
                        I1 = H(7, 3)
                        ComboBox18.Text = HRING(I1)
                        TextBox16.Text = Format(H(7, 4), "##0.000")
                    Else
                        RadioButton16.Checked = True
                        ComboBox18.Enabled = False
                        TextBox16.Enabled = False
                        RadioButton16.BackColor = Color.Aqua
                        RadioButton15.BackColor = Color.LightGray
                    End If
                Case 9
                    TextBox17.Text = Format(H(8, 0), "##0.000")
                    I1 = H(8, 1)
                    ComboBox9.Text = LINERP(I1)
                    If H(8, 2) = 1 Then
                        RadioButton17.Checked = True
                        RadioButton17.BackColor = Color.Aqua
                        RadioButton18.BackColor = Color.LightGray
                        I1 = H(8, 3)
                        ComboBox19.Text = HRING(I1)
                        TextBox18.Text = Format(H(8, 4), "##0.000")
                    Else
                        RadioButton18.Checked = True
                        ComboBox19.Enabled = False
                        TextBox18.Enabled = False
                        RadioButton18.BackColor = Color.Aqua
                        RadioButton17.BackColor = Color.LightGray
                    End If

                Case 10
                    TextBox19.Text = Format(H(9, 0), "##0.000")
                    I1 = H(9, 1)
                    ComboBox10.Text = LINERP(I1)

                    If H(9, 2) = 1 Then
                        RadioButton19.Checked = True
                        RadioButton19.BackColor = Color.Aqua
                        RadioButton20.BackColor = Color.LightGray
                        I1 = H(9, 3)
                        ComboBox20.Text = HRING(I1)
                        TextBox20.Text = Format(H(9, 4), "##0.000")
                    Else
                        RadioButton20.Checked = True
                        ComboBox20.Enabled = False
                        TextBox20.Enabled = False
                        RadioButton20.BackColor = Color.Aqua
                        RadioButton19.BackColor = Color.LightGray
                    End If
            End Select
        Next I

    End Sub

    Private Sub Button502_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button502.Click
        'データ再入力
        Msg = MsgBox("データ再入力", MsgBoxStyle.YesNo, "データ入力")
        If Msg = MsgBoxResult.No Then
            FileClose(filenum)
            Me.Close()
            Exit Sub
        End If
        Call TextBoxCls()
        NEW5 = 999
    End Sub

    Private Sub TextBoxCls()
        TextBox501.Text = ""
        For I = 1 To 20
            Controls("TextBox" & I).Text = ""
        Next
    End Sub

    ''' <summary>
    ''' 有り (odd RadioButton) or 無し (even) of section S's ring, shown as Form5_Load shows a
    ''' stored H(S - 1, 2): ring type ComboBox(10 + S) and spacing TextBox(2S) follow 有り.
    ''' </summary>
    Private Sub RingButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click, RadioButton2.Click, RadioButton3.Click, RadioButton4.Click, RadioButton5.Click, RadioButton6.Click, RadioButton7.Click, RadioButton8.Click, RadioButton9.Click, RadioButton10.Click, RadioButton11.Click, RadioButton12.Click, RadioButton13.Click, RadioButton14.Click, RadioButton15.Click, RadioButton16.Click, RadioButton17.Click, RadioButton18.Click, RadioButton19.Click, RadioButton20.Click
        Dim K As Integer = Val(Mid(sender.Name, 12))
        Dim S As Integer = (K + 1) \ 2
        Dim Have As RadioButton = Controls("RadioButton" & (2 * S - 1))
        Dim None As RadioButton = Controls("RadioButton" & (2 * S))
        Have.Checked = (K Mod 2 = 1)
        None.Checked = Not Have.Checked
        Have.BackColor = If(Have.Checked, Color.Aqua, Color.LightGray)
        None.BackColor = If(None.Checked, Color.Aqua, Color.LightGray)
        Controls("ComboBox" & (10 + S)).Enabled = Have.Checked
        Controls("TextBox" & (2 * S)).Enabled = Have.Checked
    End Sub
End Class
