' Holds the program's shared state as public module-level variables, fills four name lists, and
' wraps a few Win32 calls. The numeric arrays, screen and print coordinates, strings and flags are
' readable and writable from every form and module. getServicePack fills an OSVERSIONINFO through
' GetVersionExA and returns its service-pack text. CBTProc is a CBT hook that moves the next
' activated window to a fixed screen position and then removes itself, so the handle from
' SetWindowsHookEx must be stored in intHookProcHandle before that window activates. LINERP,
' HRING, DBAR and SOIL hold Nothing until LINERPDATA, HRINGDATA, DBDATA and SOILDATA run.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Module Module1

    ''' <summary>
    ''' Every name in a multi-name declaration takes the trailing As Double, and each bound is an
    ''' upper bound, so D(46) has 47 elements indexed 0 to 46.
    ''' </summary>
    Public D(46), A, D1, D2, D3, GX, GX1, GY, FX1, FX2 As Double
    Public RCX1, RCX2, RCX3, RCX4, U1, U2, U3, C1, Q, Q11 As Double
    Public L(6, 2), QT1, QT2, Q29, Q33 As Double
    Public ST1, ST2, T1, T2, T3, TK, K1 As Double
    ''' <summary>
    ''' DT(9, 9) is a 10 by 10 grid and SX(5, 4) is 6 by 5, both zero-based.
    ''' </summary>
    Public DT(9, 9), ER, FF, SI, S, SX(5, 4) As Double
    Public SVIEW(20), L11, R33, L22 As Double
    ''' <summary>
    ''' H and SL share the 10 by 20 shape of AIZ below, so the same (i, j) pair indexes all three.
    ''' </summary>
    Public LMAX, HS(20), H(9, 19), SL(9, 19) As Double
    Public DB(51), SN(10) As Double
    Public AIZ(9, 19), MN(9, 9), DOATU(10, 2) As Double
    ''' <summary>
    ''' R has 1301 elements, indexed 0 to 1300.
    ''' </summary>
    Public R(1300) As Double
    Public Q11_T, U_T, T_T, A_T, K_T, D_T, C_T As Boolean
    Public L11_T, L22_T, R33_T, Q_T As Boolean
    Public PONPCO, EIKYO As Double
    Public PLANXMIN, PLANYMIN As Double
    Public DWPXMIN, DWPYMIN As Double
    Public XMAX As Double
    Public YMAX As Double
    Public XMAX2 As Double
    Public YMAX2 As Double
    Public SSCALE As Double
    Public XSCALE As Double
    Public YSCALE As Double
    Public XSSCALE As Double
    Public YSSCALE As Double
    Public P As Double
    Public P15 As Double
    Public FC As Double
    Public SECNO As Integer
    Public X1 As Integer
    Public X2 As Integer
    Public Y1 As Integer
    Public Y2 As Integer
    Public X3 As Integer
    Public Y3 As Integer
    Public X4 As Integer
    Public Y4 As Integer
    Public X5 As Integer
    Public Y5 As Integer
    Public X6 As Integer
    Public Y6 As Integer
    Public X7 As Integer
    Public X8 As Integer
    Public X9 As Integer
    Public X10 As Integer
    Public X11 As Integer
    Public X12 As Integer
    Public X13 As Integer
    Public X14 As Integer
    Public X15 As Integer
    Public X16 As Integer
    Public X17 As Integer
    Public X18 As Integer
    Public X19 As Integer
    Public X20 As Integer
    Public X21 As Integer
    Public X22 As Integer
    Public X23 As Integer
    Public X24 As Integer
    Public X25 As Integer
    Public X26 As Integer
    Public X27 As Integer
    Public X28 As Integer
    Public PLANX As Integer
    Public PLANY As Integer
    Public PLANX1 As Integer
    Public WAKUSEN As Integer
    Public LINE1 As Integer
    Public LINE2 As Integer
    Public LINE3 As Integer
    Public LINE4 As Integer
    Public LINE5 As Integer
    Public LINE6 As Integer
    Public LINE7 As Integer
    Public LINE8 As Integer
    Public LINE9 As Integer
    Public LINE10 As Integer
    Public LINE11 As Integer
    Public LINE12 As Integer
    Public LINE13 As Integer
    Public PNO As Integer
    Public CHP As Integer
    Public I As Integer
    Public I1 As Integer
    Public I2 As Integer
    Public I3 As Integer
    Public I4 As Integer
    Public I5 As Integer
    Public I6 As Integer
    Public I7 As Integer
    Public I8 As Integer
    Public I9 As Integer
    Public I999 As Integer
    Public I222 As Integer
    Public J As Integer
    Public J1 As Integer
    Public J2 As Integer
    Public J3 As Integer
    Public J4 As Integer
    Public J5 As Integer
    Public J6 As Integer
    Public J7 As Integer
    Public J8 As Integer
    Public J9 As Integer
    Public J10 As Integer
    Public J11 As Integer
    Public J12 As Integer
    Public J13 As Integer
    Public J14 As Integer
    Public J15 As Integer
    Public J16 As Integer
    Public J17 As Integer
    Public J18 As Integer
    Public JR As Integer
    Public JRP As Integer
    Public PLANSIZEX As Integer
    Public PLANSIZEY As Integer
    Public PLANY1 As Integer
    Public NEWF As Integer
    Public NEW1 As Integer
    Public NEW2 As Integer
    Public NEW3 As Integer
    Public NEW4 As Integer
    Public NEW5 As Integer
    Public NEW6 As Integer
    Public NEW7 As Integer
    Public OLD As Integer
    Public PAGENO As Integer
    Public TITLE As String
    Public PONP As String
    Public DAT1 As String
    Public DAT2 As String
    Public DAT3 As String
    Public DAT4 As String
    Public DAT5 As String
    Public DAT6 As String
    Public DAT7 As String
    Public DAT8 As String
    Public DAT9 As String
    Public DAT10 As String
    Public DAT11 As String
    Public DAT12 As String
    Public DAT13 As String
    Public DAT14 As String
    Public DAT15 As String
    Public DAT16 As String
    Public DAT17 As String
    Public DAT18 As String
    Public DAT19 As String
    Public DAT20 As String
    Public DAT21 As String
    Public ANS1 As String
    Public ANS2 As String
    Public ANS3 As String
    Public ANS4 As String
    Public ANS5 As String
    Public ANS6 As String
    Public ANS7 As String
    Public ANS8 As String
    Public ANS9 As String
    Public ANS10 As String
    Public ANS11 As String
    Public ANS12 As String
    Public PNAME As String
    Public BSE1 As String
    Public BSE2 As String
    Public BSE3 As String
    Public BSE4 As String
    Public BSE5 As String
    Public BSE6 As String
    Public BSE7 As String
    Public BSE8 As String
    Public BSE9 As String
    Public BSE10 As String
    Public BSE11 As String
    Public BSE12 As String
    Public RING As String
    Public filename As String
    Public DirName As String
    Public NEWorOLD As String
    Public savefile As String
    Public ComName As String
    Public TBNO As String
    Public TBNOX As String
    Public TBNOY As String
    Public filenum As Integer
    Public prifile As String
    Public printers As String
    Public pStrings As String
    Public xprfile As String
    Public xprprifile As String
    Public DAYSFor As String
    Public UserID As String
    Public KEY001 As String
    Public Msg As Integer
    Public ErrorNo000 As Boolean
    Public UserKeyOn As Boolean
    Public EndDate As Date
    ''' <summary>
    ''' KEY_ has 11 slots, 0 to 10.
    ''' </summary>
    Public KEY_(10) As String
    Public chars As Integer
    Public lines As Integer
    Public DIR00001 As String
    Public LR As Double
    Public YR As Double
    Public DefaultSettingX As Integer
    Public DefaultSettingY As Integer
    Public SavefileName001 As String
    Public SAVEINI As String
    Public CreateAndLastWritetime As Boolean
    Public GraphicOn As Boolean
    Public NextPage As Boolean
    Public GraphicDefault As Boolean
    Public ExcelDefault As Boolean
    Public XXX As Integer
    Public YYY As Integer
    Public SCAL As Integer
    Public XSCAL As Integer
    Public YSCAL As Integer
    Public XYPLUS As Integer
    Public SCALPLUS As Integer
    Public YAM As Integer
    Public PLUSZERO As Integer
    Public Dec As Integer
    Public RowNo As Integer
    Public VXAX As Double
    Public VXAY As Double
    Public PictureSizeX As Integer
    Public PictureSizeY As Integer
    Public PrintX As Integer
    Public PrintY As Integer
    ''' <summary>
    ''' DBDATA fills DBAR(0) to DBAR(13), so slots 14 to 20 stay Nothing.
    ''' </summary>
    Public DBAR(20) As String
    Public MFO2 As Boolean
    Public MFO3 As Boolean
    Public MFO3A As Boolean
    Public MFO4 As Boolean
    Public MFO41 As Boolean
    Public PMFO4 As Boolean
    Public MKFO4 As Boolean
    Public MFO5 As Boolean
    Public MFO6 As Boolean
    Public MFO6A As Boolean
    Public MFO7 As Boolean
    Public MFO7A As Boolean
    Public MFO7B As Boolean
    Public MFO8 As Boolean
    Public MFO8A As Boolean
    Public MFO9 As Boolean
    Public MFO9D As Boolean
    Public MFO9A As Boolean
    Public MFO9B As Boolean
    Public MFO9C As Boolean
    Public TextNo_001 As Double
    Public PageCount(40) As Integer
    ''' <summary>
    ''' PR has 1201 slots and PTEXT 201, both zero-based.
    ''' </summary>
    Public PR(1200) As String
    Public PTEXT(200) As String
    ''' <summary>
    ''' PageIndex is 61 rows by 3 columns.
    ''' </summary>
    Public PageIndex(60, 2) As Integer
    Public A000 As String
    Public A001 As String
    Public A002 As String
    Public A003 As String
    Public A004 As String
    Public A005 As String
    Public A006 As String
    Public A007 As String
    Public A008 As String
    Public A009 As String
    Public A010 As String
    Public A011 As String
    Public A012 As String
    Public A013 As String
    Public A014 As String
    Public A015 As String
    Public A016 As String
    Public A017 As String
    Public A018 As String
    Public A019 As String
    Public A020 As String
    Public A021 As String
    ''' <summary>
    ''' SOILDATA fills SOIL(0) to SOIL(4), and slots 5 to 10 stay Nothing.
    ''' </summary>
    Public SOIL(10) As String
    ''' <summary>
    ''' LINERPDATA fills indexes 0 to 7, and HRINGDATA fills HRING indexes 0 to 5.
    ''' </summary>
    Public LINERP(10) As String
    Public HRING(10) As String
    Public Folder As String
    Public CurFolder As String
    Public APPATH As String
    Public HELPPATH As String
    Public GRAPPATH As String
    Public GRAPPATH1 As String
    Public GRAPPATH2 As String
    Public GRAPPATH3 As String
    Public GRAPPATH4 As String
    Public GRAPPATH5 As String
    Public GRAPPATH6 As String
    Public LINEX(40) As Integer
    Public LINEY(40) As Integer
    Public vxslo_(220) As Double
    Public VIEWX(20) As Integer
    Public VIEWY(20) As Integer
    Public TABSET(20) As Integer
    Public TAB(80) As String
    Public B(1) As Integer
    Public TABLEX(30) As Integer
    Public T_(50) As Double
    Public E_(50) As Double
    Public Y_(50) As Double
    Public G_(50) As Double

    Public Drive As Char
    Public CurDrive As Char

    Public TBNMX As String
    Public TBNMY As String
    Public TBX As String
    Public TBY As String
    Public TBX1 As String
    Public TBY1 As String
    Public Tx As String
    Public Ty As String
    Public drawflag As Boolean
    Public frm10 As Boolean
    ''' <summary>
    ''' Layout passed to GetVersionExA: five 4-byte integers followed by a 128-character in-place
    ''' buffer, marshalled as ANSI by the Declare.
    ''' </summary>
    Private Structure OSVERSIONINFO
        Public dwOSVersionInfoSize As Integer
        Public dwMajorVersion As Integer
        Public dwMinorVersion As Integer
        Public dwBuildNumber As Integer
        Public dwPlatformId As Integer
        <VBFixedString(128), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=128)> Public szCSDVersion As String
    End Structure

    ''' <summary>
    ''' Declare defaults to ANSI marshalling, so szCSDVersion is copied as 128 single-byte
    ''' characters.
    ''' </summary>
    Private Declare Function GetVersionExA Lib "kernel32" (ByRef lpVersionInformation As OSVERSIONINFO) As Short

    Public Function getServicePack() As String
        Dim osvi As OSVERSIONINFO
        osvi = New OSVERSIONINFO
        ' The size field must match the marshalled layout: 5 integers times 4 bytes is 20, plus
        ' the 128-byte text buffer gives 148.
        osvi.dwOSVersionInfoSize = 148
        GetVersionExA(osvi)
        ' VB Len returns 0 for both an empty string and Nothing, so either case yields the
        ' no-service-pack text.
        If VB.Len(osvi.szCSDVersion) = 0 Then
            getServicePack = "No Service Pack Installed"
        Else : getServicePack = osvi.szCSDVersion
        End If
    End Function

    ''' <summary>
    ''' GWL_HINSTANCE is the GetWindowLong index for a window's instance handle, and WH_CBT is the
    ''' hook type whose callback receives HCBT_ACTIVATE codes.
    ''' </summary>
    Public Const GWL_HINSTANCE = (-6)
    Public Const WH_CBT = 5
    Public Const HCBT_ACTIVATE = 5
    ''' <summary>
    ''' These bit flags are OR-ed in CBTProc into 1 + 4 + 16 = &amp;H15. SetWindowPos then only
    ''' moves the window: it ignores the size arguments, keeps the z-order and leaves activation
    ''' unchanged.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOZORDER = &H4
    Public Const SWP_NOACTIVATE = &H10

    ''' <summary>
    ''' Holds the handle returned by SetWindowsHookEx. CBTProc unhooks with this value, so it must
    ''' be set before the hooked window activates, and it is not cleared afterwards.
    ''' </summary>
    Public intHookProcHandle As Integer
    ' The hook's delegate is held here, so the collector leaves it while native code holds it.
    Public HookProc As tagCBTProc = AddressOf CBTProc

    ''' <summary>
    ''' With GWL_HINSTANCE it returns the instance handle of the given window, the kind of value
    ''' SetWindowsHookEx takes as hMod.
    ''' </summary>
    Public Declare Function GetWindowLong Lib "user32.dll" Alias "GetWindowLongA" (ByVal hWnd As IntPtr, ByVal nIndex As Integer) As IntPtr
    ''' <summary>
    ''' Supplies the thread id that limits a hook to the calling thread's windows.
    ''' </summary>
    Public Declare Function GetCurrentThreadId Lib "kernel32.dll" () As Integer

    ''' <summary>
    ''' lpfn is typed as tagCBTProc so the delegate is marshalled to a native function pointer.
    ''' Passing HookProc keeps the delegate that native code calls reachable.
    ''' </summary>
    Public Declare Function SetWindowsHookEx Lib "user32.dll" Alias "SetWindowsHookExA" (ByVal idHook As Integer, ByVal lpfn As tagCBTProc, ByVal hMod As IntPtr, ByVal dwThreadId As Integer) As Integer
    Public Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As Integer) As Integer

    ''' <summary>
    ''' Shape of a CBT hook procedure. For HCBT_ACTIVATE, wParam carries the handle of the window
    ''' being activated.
    ''' </summary>
    Public Delegate Function tagCBTProc(ByVal nCode As Integer, ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer
    Public Declare Function UnhookWindowsHookEx Lib "user32.dll" _
            (ByVal hhk As Integer) As Integer

    ''' <summary>
    ''' Runs for each CBT event on the hooked thread. Only the first HCBT_ACTIVATE moves a window,
    ''' because the hook removes itself in the same step, so one installation repositions one
    ''' window.
    ''' </summary>
    Public Function CBTProc(ByVal nCode As Integer, _
       ByVal wParam As IntPtr, _
       ByVal lParam As Integer) As Integer

        ' Any error from the two API calls is skipped, and the procedure still reaches the 0
        ' return.
        On Error Resume Next

        ' ｼｽﾃﾑﾒｯｾｰｼﾞﾎﾞｯｸｽの位置を設定

        If nCode = HCBT_ACTIVATE Then

            ' Places the window's top-left corner at screen point (400, 610). Nothing becomes a
            ' zero handle, and both it and the 0, 0 size are ignored under SWP_NOZORDER and
            ' SWP_NOSIZE.
            SetWindowPos(wParam, Nothing, 400, 610, 0, 0, _
               SWP_NOSIZE Or SWP_NOZORDER Or SWP_NOACTIVATE)

            ' Unhooking inside the callback means later activations on this thread reach no
            ' CBTProc call.
            UnhookWindowsHookEx(intHookProcHandle)
        End If

        ' For HCBT_ACTIVATE, a zero return lets the activation go ahead.
        CBTProc = 0
    End Function
    ''' <summary>
    ''' Name lists shown by the section screens and printed by the report. Each is 1-based, as the
    ''' codes stored in H are, and equals its screen's combo items exactly.
    ''' </summary>
    Public Sub LINERPDATA()
        ' Names(0) is an empty string so the first size lands at index 1. CopyTo overwrites
        ' LINERP(0) to LINERP(7) and leaves 8 to 10 as they were, so repeated calls store the same
        ' values.
        Dim Names() As String = {"", "t=2.7㎜", "t=3.2㎜", "t=4.0㎜", "t=4.5㎜", "t=5.3㎜", "t=6.0㎜", "t=7.0㎜"}
        Names.CopyTo(LINERP, 0)
    End Sub

    Public Sub HRINGDATA()
        ' Six entries, index 0 empty, are copied into HRING(0) to HRING(5) of its 11 slots.
        Dim Names() As String = {"", "H-100*100*6/8", "H-125*125*6.5/9", "H-150*150*7/10", "H-175*175*7.5/11", "H-200*200*8/12"}
        Names.CopyTo(HRING, 0)
    End Sub

    Public Sub DBDATA()
        ' Fourteen entries, index 0 empty, so the D6 to D51 bar names occupy DBAR(1) to DBAR(13).
        Dim Names() As String = {"", "D6", "D10", "D13", "D16", "D19", "D22", "D25", "D29", "D32", "D35", "D38", "D41", "D51"}
        Names.CopyTo(DBAR, 0)
    End Sub

    Public Sub SOILDATA()
        ' Five entries, index 0 empty, so the four soil names occupy SOIL(1) to SOIL(4).
        Dim Names() As String = {"", "粘性土", "砂質土", "礫質土", "軟岩"}
        Names.CopyTo(SOIL, 0)
    End Sub
End Module
