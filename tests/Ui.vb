Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Works the program as a user would: answers its modal boxes in order, keeps what they said,
''' and starts each test on a new working file as 新規作成 makes it.
''' </summary>
Public Module Ui

    Public Replies As New Queue(Of Object)
    Public Said As New List(Of String)
    Private WithEvents Ticker As Timer

    ''' <summary>
    ''' The replies to the next modal boxes, in order, OK once they run out: a DialogResult, or
    ''' the name to give a file dialog.
    ''' </summary>
    Public Sub Answer(ParamArray R() As Object)
        Replies = New Queue(Of Object)(R)
        Said.Clear()
        If Ticker Is Nothing Then
            Ticker = New Timer With {.Interval = 30}
            Ticker.Start()
        End If
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each F As Form In Application.OpenForms.Cast(Of Form).ToArray()
            ' a box shown again (Mono's print dialog) still holds its last answer
            If F.Modal AndAlso F.Visible Then
                Dim Text As FieldInfo = F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Said.Add(If(Text Is Nothing, F.Text, CStr(Text.GetValue(F))))
                Dim Reply As Object = If(Replies.Count > 0, Replies.Dequeue(), DialogResult.OK)
                If TypeOf Reply Is String Then
                    Dim Name As Control = All(F).First(Function(C) TypeOf C Is ComboBox AndAlso CType(C, ComboBox).DropDownStyle = ComboBoxStyle.DropDown)
                    Name.Text = Reply
                    CType(F.AcceptButton, Button).PerformClick()
                Else
                    F.DialogResult = Reply
                End If
            End If
        Next
    End Sub

    Private Function All(ByVal Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control).SelectMany(Function(C) All(C).Concat({C}))
    End Function

    ''' <summary>
    ''' Calls a handler of a form that is not a control's (a menu item's) as its event would.
    ''' </summary>
    Public Sub Raise(ByVal Target As Object, ByVal Handler As String)
        Target.GetType().GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, {Target, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' 新規作成 (the save dialog cancelled, so only the working file is made), then 基本データ.
    ''' </summary>
    Public Sub NewFile(ByVal Lining As Integer, Optional ByVal Pressure As Integer = 1, Optional ByVal Distribution As Integer = 2)
        savefile = IO.Path.GetTempFileName()
        APPATH = IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)
        Using F1 As New Form1
            Answer(DialogResult.Cancel)
            Raise(F1, "MenuItem2_Click")
        End Using
        Using F2 As New Form2
            F2.Show()
            F2.TextBox201.Text = "テスト工事"
            CType(F2.Controls.Find("RadioButton" & Lining, True)(0), RadioButton).Checked = True
            CType(F2.Controls.Find("RadioButton" & (3 + Pressure), True)(0), RadioButton).Checked = True
            CType(F2.Controls.Find("RadioButton" & (5 + Distribution), True)(0), RadioButton).Checked = True
            F2.Button201.PerformClick()
        End Using
        NEWF = 9999999
    End Sub

    Public Function Rec(ByVal N As Integer) As Double
        Dim F As Integer = FreeFile()
        FileOpen(F, savefile, OpenMode.Random)
        FileGet(F, Rec, N)
        FileClose(F)
    End Function

    Public Sub Put(ByVal N As Integer, ByVal Value As Double)
        Dim F As Integer = FreeFile()
        FileOpen(F, savefile, OpenMode.Random)
        FilePut(F, Value, N)
        FileClose(F)
    End Sub

End Module
