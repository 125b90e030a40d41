Imports Microsoft.Win32


Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handed to PageSetupDialog1 in MenuItem8_Click, so the page choices made in that dialog are
    ''' kept in this one object and reappear the next time the dialog opens.
    ''' </summary>
    Dim Prisetting As New System.Drawing.Printing.PageSettings()
    Dim Strings As String
    Dim PriFont As New System.Drawing.Font("MS UI Gothic", 11)
    ''' <summary>
    ''' Backing field for the shared Instance property; holds the last GOPRI created through it
    ''' until that form is disposed.
    ''' </summary>
    Private Shared _instance As GOPRI
    ''' <summary>
    ''' Receives the middle comma-separated part of the registry "Key" value. Form1_Load compares it
    ''' with the ten KEY_ entries and blanks it again when none matches.
    ''' </summary>
    Dim KEY002 As String             '[.NET]文字列型(String)－－－KEY05
    ''' <summary>
    ''' Three start/end pairs from three sources: 01/02 from the LINERPLATEKey registry value, 03/04
    ''' from the text file in the system folder, 05/06 from Key01 and Key02. Form1_Load accepts the
    ''' period only when all three pairs agree, and uses 01 as the start and 02 as the end.
    ''' </summary>
    Dim DateTimeStrZ01 As Date
    Dim DateTimeStrZ02 As Date
    Dim DateTimeStrZ03 As Date
    Dim DateTimeStrZ04 As Date
    Dim DateTimeStrZ05 As Date
    Dim DateTimeStrZ06 As Date
    ''' <summary>
    ''' Set by any of the three date readers on failure and never reset in this class, so once it is
    ''' True, Form1_Load closes the form after the error report.
    ''' </summary>
    Dim LoadingError As Boolean
    ''' <summary>
    ''' True only when today is after the end date; a date before the start leaves it False.
    ''' Timer1_Tick reads it.
    ''' </summary>
    Dim TimeOver As Boolean
    ''' <summary>
    ''' One flag per failure point. ErrorMsgBox turns each set flag into its own numbered line and
    ''' then clears them all, while LoadingError stays set.
    ''' </summary>
    Dim ErrorNo00101, ErrorNo00102, ErrorNo00103, ErrorNo00104, ErrorNo00105 As Boolean
    Dim ErrorNo66601, ErrorNo66602, ErrorNo66605, ErrorNo66606 As Boolean


    ''' <summary>
    ''' Loads the ten accepted key strings into KEY_. It must run before the comparison in
    ''' Form1_Load, which only reads KEY_ and never fills it.
    ''' </summary>
    Private Sub PassWordCheck()
        KEY_(0) = "LI-9tBFS-PIUHH"
        KEY_(1) = "LI-TD6c5-4w4RR"
        KEY_(2) = "LI-PVWYL-i4NC4"
        KEY_(3) = "LI-7FX7X-8rRW9"
        KEY_(4) = "LI-IQHVI-38vS3"
        KEY_(5) = "LI-Z3HJ2-UF7aJ"
        KEY_(6) = "LI-E9YL3-V75Jn"
        KEY_(7) = "LI-TEEMC-1Yp0G"
        KEY_(8) = "LI-SHMUO-4w4RR"
        KEY_(9) = "LI-7855V-w356W"
    End Sub
    ''' <summary>
    ''' Reads the binary "Key" value, turns each byte pair into one character through a lookup
    ''' table, and stores the middle comma-separated field in KEY001 and KEY002. A missing registry
    ''' key or value leaves both unchanged.
    ''' </summary>
    Private Sub PassWordCheckRegistry()

        Dim KEY() As Byte                      '[.NET]バイト型配列(Byte)－－－KEY

        Const MaxStringSize As Short = 10      '[.NET]定数宣言(Const）－－配列の大きさを定義（減少）

        Dim KEY_Length As Integer              '[.NET]整数型(Integer)--KEY_の長さ

        Dim KEY_ As String                     '[.NET]文字列型(String）－－－KEY_

        Dim NewKEY() As String                   '[.NET]文字列型(String）－－－NewKEY

        Dim KEY_BIN() As String = New String(2000) {}
        Dim KEY16_() As String = New String(2000) {}

        Dim loop1 As Integer
        Dim loop2 As Integer
        Dim NewKeyKen As Integer


        Dim Registry5 As RegistryKey
        ' Opened read-only under HKEY_CURRENT_USER. OpenSubKey returns Nothing when the key does
        ' not exist, and the empty Then branch then skips all work.
        Registry5 = Registry.CurrentUser.OpenSubKey("Software\Talvenor\LINERPLATE", False)

        If Registry5 Is Nothing Then
        Else

            KEY_ = ""
            ' GetValue returns Nothing for an absent value name; a binary registry value comes
            ' back as a byte array.
            KEY = Registry5.GetValue("Key")
            If KEY Is Nothing Then
            Else
                ' Last even start index. A 6-byte value gives 4, so pairs start at 0, 2 and 4. An
                ' odd trailing byte is never read, and a 0- or 1-byte value runs no pass at all.
                KEY_Length = KEY.Length - 2
                For loop1 = 0 To KEY_Length Step 2
                    loop2 = loop1 + 1
                    ' Hex gives upper-case digits without a leading zero, so bytes 0x12 and 0xAB
                    ' give "12AB" while 0x05 and 0xAB give "5AB". The Select below must match that
                    ' exact text. Results are stored only at even indices of KEY_BIN.
                    KEY_BIN(loop1) = Hex(KEY.GetValue(loop1)) & Hex(KEY.GetValue(loop2))
                    ' This table has no Case Else, so a pair text with no matching Case stays in
                    ' KEY_BIN as its hex digits and is copied into the result unchanged.
                    Select Case KEY_BIN(loop1)
                        Case "23F7"
                            KEY_BIN(loop1) = "A"
                        Case "A86F"
                            KEY_BIN(loop1) = "B"
                        Case "E75D"
                            KEY_BIN(loop1) = "C"
                        Case "4E65"
                            KEY_BIN(loop1) = "D"
                        Case "A6E0"
                            KEY_BIN(loop1) = "E"
                        Case "B2EA"
                            KEY_BIN(loop1) = "F"
                        Case "25C3"
                            KEY_BIN(loop1) = "G"
                        Case "32AE"
                            KEY_BIN(loop1) = "H"
                        Case "3514"
                            KEY_BIN(loop1) = "I"
                        Case "EF45"
                            KEY_BIN(loop1) = "J"
                        Case "D862"
                            KEY_BIN(loop1) = "K"
                        Case "6F56"
                            KEY_BIN(loop1) = "L"
                        Case "DADA"
                            KEY_BIN(loop1) = "M"
                        Case "8684"
                            KEY_BIN(loop1) = "N"
                        Case "3E83"
                            KEY_BIN(loop1) = "O"
                        Case "BBEB"
                            KEY_BIN(loop1) = "P"
                        Case "EA73"
                            KEY_BIN(loop1) = "Q"
                        Case "A0EB"
                            KEY_BIN(loop1) = "R"
                        Case "FA65"
                            KEY_BIN(loop1) = "S"
                        Case "32EA"
                            KEY_BIN(loop1) = "T"
                        Case "E654"
                            KEY_BIN(loop1) = "U"
                        Case "DFBD"
                            KEY_BIN(loop1) = "V"
                        Case "486F"
                            KEY_BIN(loop1) = "W"
                        Case "AE46"
                            KEY_BIN(loop1) = "X"
                        Case "4EA6"
                            KEY_BIN(loop1) = "Y"
                        Case "A646"
                            KEY_BIN(loop1) = "Z"
                        Case "1866"
                            KEY_BIN(loop1) = "a"
                        Case "A690"
                            KEY_BIN(loop1) = "b"
                        Case "E08F"
                            KEY_BIN(loop1) = "c"
                        Case "B650"
                            KEY_BIN(loop1) = "d"
                        Case "20E0"
                            KEY_BIN(loop1) = "e"
                        Case "F53A"
                            KEY_BIN(loop1) = "f"
                        Case "AB53"
                            KEY_BIN(loop1) = "g"
                        Case "A253"
                            KEY_BIN(loop1) = "h"
                        Case "4387"
                            KEY_BIN(loop1) = "i"
                        Case "EE98"
                            KEY_BIN(loop1) = "j"
                        Case "3AB0"
                            KEY_BIN(loop1) = "k"
                        Case "64B0"
                            KEY_BIN(loop1) = "l"
                        Case "6C70"
                            KEY_BIN(loop1) = "m"
                        Case "49AA"
                            KEY_BIN(loop1) = "n"
                        Case "4A30"
                            KEY_BIN(loop1) = "o"
                        Case "484C"
                            KEY_BIN(loop1) = "p"
                        Case "486C"
                            KEY_BIN(loop1) = "q"
                        Case "1874"
                            KEY_BIN(loop1) = "r"
                        Case "4794"
                            KEY_BIN(loop1) = "s"
                        Case "E328"
                            KEY_BIN(loop1) = "t"
                        Case "A084"
                            KEY_BIN(loop1) = "u"
                        Case "387A"
                            KEY_BIN(loop1) = "v"
                        Case "B763"
                            KEY_BIN(loop1) = "w"
                        Case "C387"
                            KEY_BIN(loop1) = "x"
                        Case "4870"
                            KEY_BIN(loop1) = "y"
                        Case "A387"
                            KEY_BIN(loop1) = "z"
                        Case "7689"
                            KEY_BIN(loop1) = "0"
                        Case "398B"
                            KEY_BIN(loop1) = "1"
                        Case "9B38"
                            KEY_BIN(loop1) = "2"
                        Case "D890"
                            KEY_BIN(loop1) = "3"
                        Case "94B4"
                            KEY_BIN(loop1) = "4"
                        Case "CFD4"
                            KEY_BIN(loop1) = "5"
                        Case "DF98"
                            KEY_BIN(loop1) = "6"
                        Case "36FC"
                            KEY_BIN(loop1) = "7"
                        Case "BF30"
                            KEY_BIN(loop1) = "8"
                        Case "CE78"
                            KEY_BIN(loop1) = "9"
                        Case "FFDD"
                            KEY_BIN(loop1) = "-"
                        Case "DDFF"
                            KEY_BIN(loop1) = ","
                    End Select
                    ' Prepending reverses the pair order: pairs that decode to a, b, c in that
                    ' order build "cba", so the stored value holds its characters last-first.
                    KEY_ = KEY_BIN(loop1) & KEY_
                Next

                Registry5.Close()


                ReDim NewKEY(MaxStringSize)
                ReDim KEY16_(MaxStringSize)

                NewKEY = KEY_.Split(",")

                ' UBound of 2 means exactly three parts. "x,y,z" gives NewKEY(1) = "y". Any other
                ' count, including text with no comma, leaves KEY001 and KEY002 as they were.
                NewKeyKen = UBound(NewKEY)
                If NewKeyKen = 2 Then
                    KEY001 = NewKEY(1)
                    KEY002 = NewKEY(1)
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Sets ErrorNo000, shows a warning box reporting a startup-settings file read error 000, and
    ''' asks the form to close. Form1_Load can call it up to four times in one run, showing one box
    ''' per call, and checks ErrorNo000 later to leave Load.
    ''' </summary>
    Private Sub Error_000()

        ErrorNo000 = True

        Dim Message(1) As String
        Message(1) = Format("起動設定 ファイル", "") & vbCrLf
        Message(1) = Message(1) & Format("読込エラー Error:000", "") & vbCrLf
        ' 48 is the MsgBox exclamation-icon style; the title is a "caution" caption.
        MsgBox(Message(1), 48, "注意")
        Me.Close()

    End Sub


    ''' <summary>
    ''' Reads the binary LINERPLATEKey value and decodes its byte pairs in stored order into one
    ''' long text. It picks 24 characters at fixed positions and deals them into three 8-character
    ''' strings. The first two become the start and end dates (Z01, Z02) and the third builds
    ''' UserID. If the application key itself is missing, nothing is set and no flag is raised.
    ''' </summary>
    Private Sub RegistryDateAlphaA()

        Dim Registry1122 As RegistryKey
        Dim DateTimeStr As String

        Dim Everyday() As Byte                 '[.NET]バイト型配列(Byte)－－－Everyday

        Dim EverydayLength As Integer          '[.NET]整数型(Integer)--Everydayの長さ
        Dim TodayKey16() As String             '[.NET]文字列型(String）－－－TodayKey16

        Dim NewEveryday() As String               '[.NET]文字列型(String）－－－NewEveryday

        Const MaxStringSize As Short = 8000    '[.NET]定数宣言(Const）－－配列の大きさを定義（減少）

        Dim Key16_(8000) As String
        Dim FF(8000) As String
        Dim FFFF() As String   '配列変数

        Dim loop1, EndVariable As Integer
        Dim loop2 As Integer

        Dim ValueNameFFFF As String

        Dim NewDateTimeStr As String
        Dim NewDateTimeStr1 As String
        Dim NewDateTimeStr2 As String

        Registry1122 = Registry.CurrentUser.OpenSubKey("Software\Talvenor\LINERPLATE", False)

        If Registry1122 Is Nothing Then
        Else

            DateTimeStr = ""
            ' A missing value name jumps to the 001.01 failure, which sets LoadingError.
            Everyday = Registry1122.GetValue("LINERPLATEKey")

            If Everyday Is Nothing Then
                GoTo Error_00000003
            Else

                ' Same pairing rule as in PassWordCheckRegistry: the last even index, with an odd
                ' trailing byte ignored.
                EverydayLength = Everyday.Length - 2

                For loop1 = 0 To EverydayLength Step 2

                    loop2 = loop1 + 1

                    Key16_(loop1) = Hex(Everyday.GetValue(loop1)) & Hex(Everyday.GetValue(loop2))

                    Select Case Key16_(loop1)

                        Case "23F7"
                            Key16_(loop1) = "A"
                        Case "A86F"
                            Key16_(loop1) = "B"
                        Case "E75D"
                            Key16_(loop1) = "C"
                        Case "4E65"
                            Key16_(loop1) = "D"
                        Case "A6E0"
                            Key16_(loop1) = "E"
                        Case "B2EA"
                            Key16_(loop1) = "F"
                        Case "25C3"
                            Key16_(loop1) = "G"
                        Case "32AE"
                            Key16_(loop1) = "H"
                        Case "3514"
                            Key16_(loop1) = "I"
                        Case "EF45"
                            Key16_(loop1) = "J"
                        Case "D862"
                            Key16_(loop1) = "K"
                        Case "6F56"
                            Key16_(loop1) = "L"
                        Case "DADA"
                            Key16_(loop1) = "M"
                        Case "8684"
                            Key16_(loop1) = "N"
                        Case "3E83"
                            Key16_(loop1) = "O"
                        Case "BBEB"
                            Key16_(loop1) = "P"
                        Case "EA73"
                            Key16_(loop1) = "Q"
                        Case "A0EB"
                            Key16_(loop1) = "R"
                        Case "FA65"
                            Key16_(loop1) = "S"
                        Case "32EA"
                            Key16_(loop1) = "T"
                        Case "E654"
                            Key16_(loop1) = "U"
                        Case "DFBD"
                            Key16_(loop1) = "V"
                        Case "486F"
                            Key16_(loop1) = "W"
                        Case "AE46"
                            Key16_(loop1) = "X"
                        Case "4EA6"
                            Key16_(loop1) = "Y"
                        Case "A646"
                            Key16_(loop1) = "Z"
                        Case "1866"
                            Key16_(loop1) = "a"
                        Case "A690"
                            Key16_(loop1) = "b"
                        Case "E08F"
                            Key16_(loop1) = "c"
                        Case "B650"
                            Key16_(loop1) = "d"
                        Case "20E0"
                            Key16_(loop1) = "e"
                        Case "F53A"
                            Key16_(loop1) = "f"
                        Case "AB53"
                            Key16_(loop1) = "g"
                        Case "A253"
                            Key16_(loop1) = "h"
                        Case "4387"
                            Key16_(loop1) = "i"
                        Case "EE98"
                            Key16_(loop1) = "j"
                        Case "3AB0"
                            Key16_(loop1) = "k"
                        Case "64B0"
                            Key16_(loop1) = "l"
                        Case "6C70"
                            Key16_(loop1) = "m"
                        Case "49AA"
                            Key16_(loop1) = "n"
                        Case "4A30"
                            Key16_(loop1) = "o"
                        Case "484C"
                            Key16_(loop1) = "p"
                        Case "486C"
                            Key16_(loop1) = "q"
                        Case "1874"
                            Key16_(loop1) = "r"
                        Case "4794"
                            Key16_(loop1) = "s"
                        Case "E328"
                            Key16_(loop1) = "t"
                        Case "A084"
                            Key16_(loop1) = "u"
                        Case "387A"
                            Key16_(loop1) = "v"
                        Case "B763"
                            Key16_(loop1) = "w"
                        Case "C387"
                            Key16_(loop1) = "x"
                        Case "4870"
                            Key16_(loop1) = "y"
                        Case "A387"
                            Key16_(loop1) = "z"
                        Case "7689"
                            Key16_(loop1) = "0"
                        Case "398B"
                            Key16_(loop1) = "1"
                        Case "9B38"
                            Key16_(loop1) = "2"
                        Case "D890"
                            Key16_(loop1) = "3"
                        Case "94B4"
                            Key16_(loop1) = "4"
                        Case "CFD4"
                            Key16_(loop1) = "5"
                        Case "DF98"
                            Key16_(loop1) = "6"
                        Case "36FC"
                            Key16_(loop1) = "7"
                        Case "BF30"
                            Key16_(loop1) = "8"
                        Case "CE78"
                            Key16_(loop1) = "9"
                        Case "FFDD"
                            Key16_(loop1) = "-"
                        Case "DDFF"
                            Key16_(loop1) = ","
                    End Select

                    ' Appended rather than prepended, so here the decoded text keeps the byte
                    ' order. The two other registry readers reverse it.
                    DateTimeStr = DateTimeStr & Key16_(loop1)

                Next

            End If

            Registry1122.Close()

            ReDim NewEveryday(MaxStringSize)
            ReDim TodayKey16(MaxStringSize)

            ReDim FFFF(100)

            NewDateTimeStr = ""
            NewDateTimeStr1 = ""
            NewDateTimeStr2 = ""

            ' Each character gets its own slot so that fixed positions can be picked below.
            ' NewEveryday has 8001 slots; a position past the end of the decoded text stays
            ' Nothing.
            EndVariable = DateTimeStr.Length - 1

            For loop1 = 0 To EndVariable

                NewEveryday(loop1) = DateTimeStr.Substring(loop1, 1)

            Next

            ' Only these 24 positions are used, and every other character of the decoded text is
            ' ignored. The text must reach at least position 2468 for all of them to be filled.
            FFFF(0) = NewEveryday(128)
            FFFF(1) = NewEveryday(256)
            FFFF(2) = NewEveryday(336)
            FFFF(3) = NewEveryday(409)
            FFFF(4) = NewEveryday(562)
            FFFF(5) = NewEveryday(645)
            FFFF(6) = NewEveryday(734)
            FFFF(7) = NewEveryday(863)
            FFFF(8) = NewEveryday(948)
            FFFF(9) = NewEveryday(1096)
            FFFF(10) = NewEveryday(1137)
            FFFF(11) = NewEveryday(1289)
            FFFF(12) = NewEveryday(1385)
            FFFF(13) = NewEveryday(1423)
            FFFF(14) = NewEveryday(1598)
            FFFF(15) = NewEveryday(1678)
            FFFF(16) = NewEveryday(1756)
            FFFF(17) = NewEveryday(1823)
            FFFF(18) = NewEveryday(1947)
            FFFF(19) = NewEveryday(2089)
            FFFF(20) = NewEveryday(2123)
            FFFF(21) = NewEveryday(2278)
            FFFF(22) = NewEveryday(2393)
            FFFF(23) = NewEveryday(2468)

            ' loop1 is raised twice inside the body and once more by Next, so each pass uses three
            ' entries and starts at 0, 3, …, 21, which makes eight passes. Entries 0, 3, 6 … feed
            ' NewDateTimeStr, entries 1, 4, 7 … feed NewDateTimeStr1, and entries 2, 5, 8 … feed
            ' NewDateTimeStr2, so each ends with 8 characters.
            For loop1 = 0 To 23

                NewDateTimeStr = NewDateTimeStr & FFFF(loop1)

                ValueNameFFFF = FFFF(loop1)

                ' Only the first two streams are checked. A non-digit or empty slot jumps to
                ' Error_066002A, which reports 666.01, while the third stream is never checked.
                Select Case ValueNameFFFF
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                    Case Else
                        GoTo Error_066002A
                End Select

                loop1 = loop1 + 1

                NewDateTimeStr1 = NewDateTimeStr1 & FFFF(loop1)

                ValueNameFFFF = FFFF(loop1)

                Select Case ValueNameFFFF
                    Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                    Case Else
                        GoTo Error_066002A
                End Select

                loop1 = loop1 + 1

                NewDateTimeStr2 = NewDateTimeStr2 & FFFF(loop1)

            Next


            ' Eight digits d1…d8 become "d1d2d3d4/d5d6/d7d8", which CDate reads as year/month/day.
            ' NewDateTimeStr1 gives the end date in the same way.
            DateTimeStrZ01 = CDate(NewDateTimeStr.Substring(0, 4) & "/" & NewDateTimeStr.Substring(4, 2) & "/" & NewDateTimeStr.Substring(6, 2))
            DateTimeStrZ02 = CDate(NewDateTimeStr1.Substring(0, 4) & "/" & NewDateTimeStr1.Substring(4, 2) & "/" & NewDateTimeStr1.Substring(6, 2))


            ' The third stream gets an "LP-" prefix and is not checked for digits.
            UserID = "LP-" & NewDateTimeStr2

            ' This jumps to the Error_000 label at the end of this Sub, not to the Error_000
            ' method, and skips both failure blocks. Labels are local to their procedure.
            GoTo Error_000

        End If

' Reached only when the LINERPLATEKey value is missing. The GoTo below skips the 666.01 block so
' that only 001.01 is raised.
Error_00000003:

        ErrorNo00101 = True
        LoadingError = True

        GoTo Error_000

' Reached from either digit check, and it falls through to the end of the Sub.
Error_066002A:

        ErrorNo66601 = True
        LoadingError = True

Error_000:

    End Sub

    ''' <summary>
    ''' Reads the text file LINERPLATEdate.dll from the Windows system folder, removes spaces, and
    ''' cuts each line into four-character codes. It requires exactly 251 lines and 2002 codes.
    ''' Even-position codes give the start-date digits and odd-position codes give the end-date
    ''' digits (Z03, Z04). A missing file raises 001.02, and wrong counts raise 666.02.
    ''' </summary>
    Private Sub LoadingDateCheckALPHA()

        Dim i As Integer, ii, STARTi, ENDTi As Integer
        Dim Key16 As Integer
        Dim LoadingDateURL As String
        Dim SplitStr2() As String = New String(2000) {}
        Dim SplitStr0002 As String
        Dim CodeS01() As String = New String(2000) {}   '[.NET]文字

        Dim ValueName As String
        Dim ValueName2 As String

        Const MaxStringSize As Short = 10    '[.NET]定数宣言(Const）－－配列の大きさを定義（減少）

        Dim NewSplitStrKey As String()   '[.NET]文字列型(String）－－－NewSplitStr
        Dim NewSplitStrKen As Integer     '[.NET]整数型(Integer)－－NewSplitStrの個数

        Dim NewDateTimeStr As String
        Dim NewDateTimeStr1 As String
        Dim KeyEndDate2 As String

        Dim SplitStr11() As String = New String(2000) {}  '配列変数 
        Dim SplitStr12() As String = New String(2000) {}  '配列変数
        Dim SplitStr21() As String  '配列変数
        Dim SplitStr22() As String  '配列変数 

        Dim KenSu3 As Integer

        Dim intPos1 As Integer
        Dim FF002() As String = New String(2000) {}
        Dim SplitStr2AL2 As String          '配列変数 

        LoadingDateURL = Environment.GetFolderPath(Environment.SpecialFolder.System) & "\LINERPLATEdate.dll"
        ' Dir returns an empty string when no file matches the path.
        If Dir(LoadingDateURL) <> "" Then
            ' Encoding.Default is the system ANSI code page, so the file is read as plain text
            ' lines.
            Dim objReader As New System.IO.StreamReader(LoadingDateURL, System.Text.Encoding.Default)

            KeyEndDate2 = ""

            KenSu3 = 0

            ' Peek returns -1 at end of stream. KenSu3 counts the lines read and indexes
            ' SplitStr2.
            Do While objReader.Peek() <> -1

                SplitStr2(KenSu3) = objReader.ReadLine()

                SplitStr0002 = ""

                STARTi = SplitStr2(KenSu3).Length - 1

                For i = 0 To STARTi

                    intPos1 = 1

                    FF002(i) = SplitStr2(KenSu3).Substring(i, 1)

                    ' On a one-character string, IndexOf(" ") is 0 only when that character is a
                    ' space and -1 otherwise, so the test keeps every non-space character. "AB CD"
                    ' becomes "ABCD".
                    intPos1 = FF002(i).IndexOf(" ")

                    If intPos1 <> 0 Then
                        SplitStr0002 = SplitStr0002 & FF002(i)
                    End If

                Next

                SplitStr2AL2 = ""

                ' The division yields a Double that is rounded when assigned to an Integer. A
                ' 12-character line gives 2, so chunks start at 0, 4 and 8. The code therefore
                ' expects each line's non-space length to be a multiple of four.
                ENDTi = (SplitStr0002.Length / 4) - 1

                For ii = 0 To ENDTi

                    ' Every chunk carries a trailing comma, so the text collected from all lines
                    ' ends with a comma.
                    FF002(ii) = SplitStr0002.Substring(ii * 4, 4) & ","

                    SplitStr2AL2 = SplitStr2AL2 & FF002(ii)

                Next

                KeyEndDate2 = KeyEndDate2 & SplitStr2AL2

                KenSu3 = KenSu3 + 1

            Loop

            ' The final comma produces one empty last element, so UBound equals the number of
            ' codes. Eight codes give nine elements and UBound 8.
            NewSplitStrKey = KeyEndDate2.Split(",")
            NewSplitStrKen = UBound(NewSplitStrKey)

            NewDateTimeStr = ""
            NewDateTimeStr1 = ""

            ' Both counts must match: 251 lines and 2002 codes. Any other file goes to the 666.02
            ' failure.
            If KenSu3 = 251 And NewSplitStrKen = 2002 Then

                ' The bound (2002-1)/2 is 1000.5, so i runs from 0 to 1000. The 1001 passes read
                ' codes 2i and 2i+1, up to index 2001, which uses all 2002 codes.
                For i = 0 To (NewSplitStrKen - 1) / 2

                    Key16 = i * 2

                    SplitStr11(i) = NewSplitStrKey(Key16)

                    Key16 = i * 2 + 1

                    SplitStr12(i) = NewSplitStrKey(Key16)

                    ValueName = SplitStr11(i)

                    ' Even-position codes go through one digit table. Any unmatched code becomes
                    ' an empty string, so it adds nothing and only matching codes contribute
                    ' digits.
                    Select Case ValueName
                        Case "7689"
                            SplitStr11(i) = "0"
                        Case "398B"
                            SplitStr11(i) = "1"
                        Case "9B08"
                            SplitStr11(i) = "2"
                        Case "0890"
                            SplitStr11(i) = "3"
                        Case "94B4"
                            SplitStr11(i) = "4"
                        Case "CFD4"
                            SplitStr11(i) = "5"
                        Case "DF98"
                            SplitStr11(i) = "6"
                        Case "36FC"
                            SplitStr11(i) = "7"
                        Case "BF30"
                            SplitStr11(i) = "8"
                        Case "CE78"
                            SplitStr11(i) = "9"
                        Case Else
                            SplitStr11(i) = ""
                    End Select


                    ValueName2 = SplitStr12(i)

                    ' Odd-position codes use a second, separate digit table with the same rule:
                    ' unmatched codes vanish.
                    Select Case ValueName2
                        Case "D067"
                            SplitStr12(i) = "0"
                        Case "8694"
                            SplitStr12(i) = "1"
                        Case "A69D"
                            SplitStr12(i) = "2"
                        Case "7532"
                            SplitStr12(i) = "3"
                        Case "864E"
                            SplitStr12(i) = "4"
                        Case "486D"
                            SplitStr12(i) = "5"
                        Case "8434"
                            SplitStr12(i) = "6"
                        Case "E870"
                            SplitStr12(i) = "7"
                        Case "D8FE"
                            SplitStr12(i) = "8"
                        Case "753C"
                            SplitStr12(i) = "9"
                        Case Else
                            SplitStr12(i) = ""
                    End Select

                    ' Prepending reverses the order, so the last digit-bearing code supplies the
                    ' first digit of each date.
                    NewDateTimeStr = SplitStr11(i) & NewDateTimeStr
                    NewDateTimeStr1 = SplitStr12(i) & NewDateTimeStr1

                Next

                ReDim SplitStr21(MaxStringSize)
                ReDim SplitStr22(MaxStringSize)
                ' KenSu3 is reused here as the last index. Each stream must end with exactly 8
                ' digits after unmatched codes are dropped, or the 666.02 failure is raised.
                KenSu3 = NewDateTimeStr.Length - 1

                If KenSu3 = 7 Then

                    For i = 0 To KenSu3

                        SplitStr21(i) = NewDateTimeStr.Substring(i, 1)

                    Next

                    KenSu3 = NewDateTimeStr1.Length - 1

                    If KenSu3 = 7 Then

                        For i = 0 To KenSu3

                            SplitStr22(i) = NewDateTimeStr1.Substring(i, 1)

                        Next

                        ' Same year/month/day layout as the registry dates: digits 0–3, then 4–5,
                        ' then 6–7, joined with slashes.
                        DateTimeStrZ03 = CDate(SplitStr21(0) & SplitStr21(1) & SplitStr21(2) & SplitStr21(3) & "/" & SplitStr21(4) & SplitStr21(5) & "/" & SplitStr21(6) & SplitStr21(7))
                        DateTimeStrZ04 = CDate(SplitStr22(0) & SplitStr22(1) & SplitStr22(2) & SplitStr22(3) & "/" & SplitStr22(4) & SplitStr22(5) & "/" & SplitStr22(6) & SplitStr22(7))

                        objReader.Close()

                    Else
                        GoTo Error_66003A
                    End If

                Else
                    GoTo Error_66003A
                End If

            Else
                GoTo Error_66003A
            End If

        Else
            ' Taken when Dir found no file. The reader is never opened in this case.
            LoadingError = True

            ErrorNo00102 = True

        End If

        ' The success path and the missing-file path both skip the 666.02 block.
        GoTo EndDate

Error_66003A:

        LoadingError = True

        ErrorNo66602 = True

EndDate:

    End Sub

    ''' <summary>
    ''' Reads the binary Key01 and Key02 values and decodes each byte pair through a digit table, a
    ''' different table for each value. Only digits are kept, and each value must give eight of them
    ''' to set Z05 and Z06. The failure flags are: missing application key 001.03, missing Key01
    ''' 001.04, missing Key02 001.05, and wrong digit counts 666.05 or 666.06.
    ''' </summary>
    Private Sub RegistryDateA()

        Dim Registry1122 As RegistryKey  '[.NET]レジストリー型（RegistryKey)

        Dim KEY01() As Byte                  '[.NET]バイト型配列(Byte)－－－KEY
        Dim KEY02() As Byte                  '[.NET]バイト型配列(Byte)－－－KEY
        Dim KEY01_Length As Integer              '[.NET]整数型(Integer)--KEY01の長さ
        Dim KEY02_Length As Integer              '[.NET]整数型(Integer)--KEY02の長さ

        Dim KEY01_BIN() As String = New String(2000) {}
        Dim KEY02_BIN() As String = New String(2000) {}


        Dim KEY16_01 As String          '[.NET]文字列型(String）－－－

        Dim KEY16_02 As String               '[.NET]文字列型(String）－－－

        Dim FFStrX0Length As Integer
        Dim FFStr0XLength As Integer

        Dim NewKey0010() As String      '文字列配列
        Dim NewKey0020() As String      '文字列配列

        Dim loop1 As Integer
        Dim loop2 As Integer

        Registry1122 = Registry.CurrentUser.OpenSubKey("Software\Talvenor\LINERPLATE", False)

        ' When the application key is missing, the Then branch is empty and control falls into the
        ' Error_000 label below, which raises 001.03. The other two readers stay silent in this
        ' case.
        If Registry1122 Is Nothing Then
        Else

            KEY16_01 = ""
            KEY16_02 = ""


            KEY01 = Registry1122.GetValue("Key01")
            If KEY01 Is Nothing Then
                GoTo Error_00000005
            Else
                KEY01_Length = KEY01.Length - 2
                ' Same pair stepping as the other registry readers; an odd trailing byte is
                ' ignored.
                For loop1 = 0 To KEY01_Length Step 2
                    loop2 = loop1 + 1
                    KEY01_BIN(loop1) = Hex(KEY01.GetValue(loop1)) & Hex(KEY01.GetValue(loop2))
                    Select Case KEY01_BIN(loop1)
                        Case "7689"
                            KEY01_BIN(loop1) = "0"
                        Case "398B"
                            KEY01_BIN(loop1) = "1"
                        Case "9B38"
                            KEY01_BIN(loop1) = "2"
                        Case "D890"
                            KEY01_BIN(loop1) = "3"
                        Case "94B4"
                            KEY01_BIN(loop1) = "4"
                        Case "CFD4"
                            KEY01_BIN(loop1) = "5"
                        Case "DF98"
                            KEY01_BIN(loop1) = "6"
                        Case "36FC"
                            KEY01_BIN(loop1) = "7"
                        Case "BF30"
                            KEY01_BIN(loop1) = "8"
                        Case "CE78"
                            KEY01_BIN(loop1) = "9"
                        ' Case Else turns any non-digit pair into an empty string, so that pair
                        ' adds nothing to KEY16_01.
                        Case Else
                            KEY01_BIN(loop1) = ""
                    End Select

                    ' Prepending reverses the order: the last digit pair in the value becomes the
                    ' first digit.
                    KEY16_01 = KEY01_BIN(loop1) & KEY16_01
                Next
            End If

            KEY02 = Registry1122.GetValue("Key02")
            If KEY02 Is Nothing Then
                GoTo Error_00000006
            Else
                KEY02_Length = KEY02.Length - 2
                For loop1 = 0 To KEY02_Length Step 2
                    loop2 = loop1 + 1
                    ' Key02 uses its own table, so a byte pair that means a digit in Key01 is
                    ' dropped here unless it also appears in this table.
                    KEY02_BIN(loop1) = Hex(KEY02.GetValue(loop1)) & Hex(KEY02.GetValue(loop2))
                    Select Case KEY02_BIN(loop1)
                        Case "D067"
                            KEY02_BIN(loop1) = "0"
                        Case "8694"
                            KEY02_BIN(loop1) = "1"
                        Case "A69D"
                            KEY02_BIN(loop1) = "2"
                        Case "7532"
                            KEY02_BIN(loop1) = "3"
                        Case "864E"
                            KEY02_BIN(loop1) = "4"
                        Case "486D"
                            KEY02_BIN(loop1) = "5"
                        Case "8434"
                            KEY02_BIN(loop1) = "6"
                        Case "E870"
                            KEY02_BIN(loop1) = "7"
                        Case "D8FE"
                            KEY02_BIN(loop1) = "8"
                        Case "753C"
                            KEY02_BIN(loop1) = "9"
                        Case Else
                            KEY02_BIN(loop1) = ""
                    End Select

                    KEY16_02 = KEY02_BIN(loop1) & KEY16_02
                Next
            End If
            Registry1122.Close()


            ReDim NewKey0010(10)
            ReDim NewKey0020(10)

            FFStrX0Length = KEY16_01.Length - 1
            ' The Key01 text must hold exactly eight digits, or the 666.05 failure is raised
            ' before Key02's length is checked.
            If FFStrX0Length = 7 Then
                For loop1 = 0 To FFStrX0Length Step 1

                    NewKey0010(loop1) = KEY16_01.Substring(loop1, 1)

                Next

                FFStr0XLength = KEY16_02.Length - 1
                If FFStr0XLength = 7 Then
                    For loop1 = 0 To FFStr0XLength Step 1

                        NewKey0020(loop1) = KEY16_02.Substring(loop1, 1)

                    Next


                    DateTimeStrZ05 = CDate(NewKey0010(0) & NewKey0010(1) & NewKey0010(2) & NewKey0010(3) & "/" & NewKey0010(4) & NewKey0010(5) & "/" & NewKey0010(6) & NewKey0010(7))
                    DateTimeStrZ06 = CDate(NewKey0020(0) & NewKey0020(1) & NewKey0020(2) & NewKey0020(3) & "/" & NewKey0020(4) & NewKey0020(5) & "/" & NewKey0020(6) & NewKey0020(7))

                    ' The success path jumps to the empty label at the end, past every failure
                    ' block.
                    GoTo Error_00000007

                Else
                    GoTo Error_66006A
                End If
            Else
                GoTo Error_66005A
            End If

        End If

' Reached only by falling through when the application registry key is missing.
Error_000:
        LoadingError = True
        ErrorNo00103 = True

        Exit Sub

Error_00000005:
        LoadingError = True
        ErrorNo00104 = True
        Exit Sub

Error_00000006:
        LoadingError = True
        ErrorNo00105 = True
        Exit Sub

Error_66005A:

        LoadingError = True

        ErrorNo66605 = True

        Exit Sub

Error_66006A:

        LoadingError = True

        ErrorNo66606 = True

        Exit Sub

Error_00000007:

    End Sub

    ''' <summary>
    ''' When LoadingError is set, turns the form background red and shows one box with a line for
    ''' each raised flag. It always clears the flags afterwards, but LoadingError stays set.
    ''' ErrorNo000 is not listed here, because the Error_000 method shows its own box.
    ''' </summary>
    Private Sub ErrorMsgBox()

        If LoadingError = True Then

            Me.BackColor = System.Drawing.Color.Red
            Dim Message(1) As String
            Message(1) = Format("Error", "") & vbCrLf & vbCrLf
            If ErrorNo00101 = True Then
                Message(1) = Message(1) & Format("Error 001.01 が発生しました。", "") & vbCrLf
            End If
            If ErrorNo00102 = True Then
                Message(1) = Message(1) & Format("Error 001.02 が発生しました。", "") & vbCrLf
            End If
            If ErrorNo00103 = True Then
                Message(1) = Message(1) & Format("Error 001.03 が発生しました。", "") & vbCrLf
            End If
            If ErrorNo00104 = True Then
                Message(1) = Message(1) & Format("Error 001.04 が発生しました。", "") & vbCrLf
            End If
            If ErrorNo00105 = True Then
                Message(1) = Message(1) & Format("Error 001.05 が発生しました。", "") & vbCrLf
            End If
            If ErrorNo66601 = True Then
                Message(1) = Message(1) & Format("Error 666.01 が発生しました。", "") & vbCrLf
            End If
            If ErrorNo66602 = True Then
                Message(1) = Message(1) & Format("Error 666.02 が発生しました。", "") & vbCrLf
            End If
            If ErrorNo66605 = True Then
                Message(1) = Message(1) & Format("Error 666.05 が発生しました。", "") & vbCrLf
            End If
            If ErrorNo66606 = True Then
                Message(1) = Message(1) & Format("Error 666.06 が発生しました。", "") & vbCrLf
            End If

            MsgBox(Message(1), 48, "注意")

        End If

        ' Runs even when nothing was shown, so each later report starts from cleared flags.
        ErrorMsgBoxClear()

    End Sub

    Private Sub ErrorMsgBoxClear()
        ErrorNo00101 = False
        ErrorNo00102 = False
        ErrorNo00103 = False
        ErrorNo00104 = False
        ErrorNo00105 = False
        ErrorNo66601 = False
        ErrorNo66602 = False
        ErrorNo66605 = False
        ErrorNo66606 = False

    End Sub


    ''' <summary>
    ''' Order matters: KEY_ is filled before the comparison, and the key check decides whether any
    ''' date reader beyond RegistryDateAlphaA runs. RegistryDateAlphaA runs in both cases, but its
    ''' flags are reported only when the key does not match.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SAVEINI = Application.StartupPath & "\Setting.ini"

        Call PassWordCheck()
        Call RegistryDateAlphaA()
        Call PassWordCheckRegistry()


        ' A match with any of the ten entries marks the user as licensed and skips every period
        ' check. Flags already raised by RegistryDateAlphaA are then never shown.
        If KEY_(0) = KEY002 Or KEY_(1) = KEY002 Or KEY_(2) = KEY002 Or KEY_(3) = KEY002 Or KEY_(4) = KEY002 Or KEY_(5) = KEY002 Or KEY_(6) = KEY002 Or KEY_(7) = KEY002 Or KEY_(8) = KEY002 Or KEY_(9) = KEY002 Then
            UserKeyOn = True
        Else


            ' The two remaining readers add their own dates and flags, and ErrorMsgBox then
            ' reports the flags of all three readers together in one box.
            Call LoadingDateCheckALPHA()
            Call RegistryDateA()

            Call ErrorMsgBox()

            ' Any reader failure closes the form before the dates are compared, so no comparison
            ' ever runs with unset dates.
            If LoadingError = True Then
                Me.Close()

                Exit Sub
            End If

            Dim DateTimeNow As Date

            DateTimeNow = Today
            EndDate = DateTimeStrZ02
            ' DateDiff with "d" counts whole days from today to the end date. An end date 5 days
            ' ahead gives 5, and an end date already passed gives a negative number.
            DAYSFor = DateDiff("d", DateTimeNow, DateTimeStrZ02)

            ' A start date in the future matches neither branch and leaves TimeOver False. The
            ' next check rejects that case anyway.
            If DateTimeStrZ01 <= DateTimeNow And DateTimeNow <= DateTimeStrZ02 Then
                TimeOver = False
            ElseIf DateTimeNow > DateTimeStrZ02 Then
                TimeOver = True
            End If

            ' Three rejections: the start date is still ahead, more than 20 days remain, or the
            ' whole period is longer than 20 days. With a start 3 days ago and an end 15 days
            ' ahead, the values 15 and 18 both pass. An end 25 days ahead fails.
            If DateTimeStrZ01 > DateTimeNow Or DAYSFor > 20 Or DateDiff("d", DateTimeStrZ01, DateTimeStrZ02) > 20 Then
                Call Error_000()
            End If

            ' The registry pair must equal the file pair; the next two checks compare the registry
            ' pair with Key01/Key02 and the file pair with Key01/Key02. Each failed check calls
            ' Error_000 separately, so one run can show several boxes.
            If DateTimeStrZ01 = DateTimeStrZ03 And DateTimeStrZ02 = DateTimeStrZ04 Then
            Else
                Call Error_000()
            End If

            If DateTimeStrZ01 = DateTimeStrZ05 And DateTimeStrZ02 = DateTimeStrZ06 Then
            Else
                Call Error_000()
            End If

            If DateTimeStrZ03 = DateTimeStrZ05 And DateTimeStrZ04 = DateTimeStrZ06 Then
            Else
                Call Error_000()
            End If

        End If

        ' For an unlicensed run the keys are blanked and Form16 is shown modally. This happens
        ' before the ErrorNo000 check, so Form16 appears even after an Error_000 call.
        If UserKeyOn <> True Then
            KEY001 = ""
            KEY002 = ""

            Dim ofom16 As New Form16()
            ofom16.ShowDialog()

        End If

        If ErrorNo000 = True Then

            Me.Close()
            Exit Sub

        End If

        ' Drive takes the first character of the current directory and Folder the whole path.
        Drive = CurDir()(0)
        Folder = CurDir()
        APPATH = Application.StartupPath
        ' savefile is the working copy next to the executable. New and Open write into it, and
        ' Save copies it over the user's file.
        savefile = APPATH & "\LINERDAT.LIR"

        ' 999 is the marker tested by the buttons and menus. It is applied only when NEWF is at or
        ' below 999, so larger values keep their state.
        If NEWF <= 999 Then

            NEW1 = 999
            NEWF = 999

        End If

    End Sub
    Private Sub GroupBox101_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox101.Enter

    End Sub
    Private Sub GroupBox102_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox102.Enter

    End Sub
    ''' <summary>
    ''' Each button first checks NEWF. The message is OK-only, so the Msg test is always met and the
    ''' handler exits without opening its screen.
    ''' </summary>
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click

        If NEWF = 999 Then
            Msg = MsgBox("保存ファイルの作成・指定が未入力です", MsgBoxStyle.Exclamation, "保存ファイル作成・指定")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Dim Form2 As New Form2()
        Form2.ShowDialog()

    End Sub
    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click

        If NEWF = 999 Then
            Msg = MsgBox("保存ファイルの作成・指定が未入力です", MsgBoxStyle.Exclamation, "保存ファイル作成・指定")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        ' NEW2 still at 999 means New has run but the base data has not been entered. Open and
        ' Save As replace it with 9999.
        If NEW2 = 999 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.Exclamation, "データ入力不足")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Dim Form3 As New Form3()
        Form3.ShowDialog()

    End Sub
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click

        If NEWF = 999 Then
            Msg = MsgBox("保存ファイルの作成・指定が未入力です", MsgBoxStyle.Exclamation, "保存ファイル作成・指定")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        If NEW2 = 999 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.Exclamation, "データ入力不足")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Dim Form4 As New Form4()
        Form4.ShowDialog()

    End Sub
    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click

        If NEWF = 999 Then
            Msg = MsgBox("保存ファイルの作成・指定が未入力です", MsgBoxStyle.Exclamation, "保存ファイル作成・指定")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        If NEW2 = 999 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.Exclamation, "データ入力不足")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        ' D(0) picks the screen: 0 exits silently, 1 opens Form5, and any other value does
        ' nothing.
        If D(0) = 0 Then
            Exit Sub

        ElseIf D(0) = 1 Then

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Dim Form5 As New Form5()
            Form5.ShowDialog()

        End If


    End Sub
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        If NEWF = 999 Then
            Msg = MsgBox("保存ファイルの作成・指定が未入力です", MsgBoxStyle.Exclamation, "保存ファイル作成・指定")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        If NEW2 = 999 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.Exclamation, "データ入力不足")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If


        ' The opposite branching: every D(0) value except 1 opens Form6.
        If D(0) = 1 Then
            Exit Sub
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Dim Form6 As New Form6()
            Form6.ShowDialog()
        End If

    End Sub
    Private Sub Button107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button107.Click

        If NEWF = 999 Then
            Msg = MsgBox("保存ファイルの作成・指定が未入力です", MsgBoxStyle.Exclamation, "保存ファイル作成・指定")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        If NEW2 = 999 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.Exclamation, "データ入力不足")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If


        ' Three ways: 0 shows the same missing-data message, 1 opens Form9, and anything else
        ' opens Form10. Both forms open non-modally.
        If D(0) = 0 Then
            Msg = MsgBox("基本データが未入力です", MsgBoxStyle.Exclamation, "データ入力不足")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        ElseIf D(0) = 1 Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            ' Clearing TopMost lets the non-modal window come in front of this form.
            Me.TopMost = False
            Dim Form9 As New Form9()
            Form9.Show()
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.TopMost = False
            Dim Form10 As New Form10()
            Form10.Show()
        End If


    End Sub
    Private Sub Button108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button108.Click

        If NEWF = 999 Then
            Msg = MsgBox("印刷データがありません", MsgBoxStyle.Exclamation, "印刷データのファイルを指定")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If

        ' An owned form stays above Form1 and is minimised and closed with it. A new GOPRI is made
        ' on every click rather than through Instance.
        Dim Gopri As New GOPRI
        Me.AddOwnedForm(Gopri)
        Gopri.Show()

    End Sub
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

    End Sub
    ''' <summary>
    ''' New file: resets TITLE, ComName and R, optionally writes them to a chosen file, and always
    ''' rebuilds the working copy with the fixed constants from DATA.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        TITLE = "LINERPLATE"        ' DATA
        ComName = ""                      ' DATA
        I = 0                             ' DATA
        ' Clears R(0) to R(1100), which is three more slots than the 1098 written to the file
        ' below.
        While I <= 1100                   ' DATA
            R(I) = 0                      '変数クリア
            I = I + 1                   ' DATA
        End While

        Dim Dlg As New SaveFileDialog
        Dlg.Filter = "data files (*.LIR)|*.LIR"
        Dlg.RestoreDirectory = True
        Dlg.ShowDialog()  ' shows the save file dialog

        ' A cancelled dialog leaves FileName empty. The chosen file is then skipped, but the
        ' working copy below is still rebuilt.
        If Dlg.FileName <> "" Then
            filenum = FreeFile()
            filename = Dlg.FileName
            FileOpen(filenum, filename, OpenMode.Random)
            FilePut(filenum, TITLE, 1)    ' DATA
            FilePut(filenum, ComName, 2)  ' DATA
            I = 0                         ' DATA
            ' Record layout: TITLE in record 1, ComName in record 2, and R(i) in record i+3, so
            ' R(1097) lands in record 1100.
            While I <= 1097               ' DATA
                J = I + 3                 ' DATA
                FilePut(filenum, R(I), J)    ' DATA
                I = I + 1               ' DATA
            End While

        End If

        FileClose(filenum)

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FilePut(filenum, TITLE, 1)    ' DATA
        FilePut(filenum, ComName, 2)  ' DATA
        I = 0                         ' DATA
        While I <= 1097               ' DATA
            J = I + 3                 ' DATA
            FilePut(filenum, R(I), J)    ' DATA
            I = I + 1               ' DATA
        End While

        ' DATA refills its constants, and selected entries then overwrite records in the working
        ' copy. D(i) follows the same i+3 rule as R, so D(20) goes to record 23.
        DATA()

        FilePut(filenum, D(20), 23)  ' DATA  'LSc
        FilePut(filenum, D(23), 26)  ' DATA  'LSt1
        FilePut(filenum, D(24), 27)  ' DATA  'LSt2
        FilePut(filenum, D(27), 30)  ' DATA  'Fck2
        FilePut(filenum, D(28), 31)  ' DATA  'Ln

        ' Seven rows of three values go to records 50 to 70.
        J = 50                 ' DATA
        I = 0                  ' DATA
        While I <= 6              ' DATA 'LB
            FilePut(filenum, L(I, 0), J)    ' DATA
            FilePut(filenum, L(I, 1), J + 1)    ' DATA
            FilePut(filenum, L(I, 2), J + 2)    ' DATA
            J = J + 3                 ' DATA
            I = I + 1                 ' DATA
        End While

        J = 80                 ' DATA
        I = 0                  ' DATA
        While I <= 4                              ' DATA
            I1 = 0                              ' DATA
            While I1 <= 4                           ' DATA 
                FilePut(filenum, SX(I, I1), J + I1)  ' DATA
                I1 = I1 + 1                      ' DATA
            End While
            J = J + 5                              ' DATA
            I = I + 1                             ' DATA
        End While


        ' DB(0) to DB(13) go to records 670 to 683. DATA sets DB(0) to 0.
        J = 670                 ' DATA
        I = 0                  ' DATA
        While I <= 13               ' DATA
            FilePut(filenum, DB(I), J + I)    ' DATA
            I = I + 1                 ' DATA
        End While

        FileClose(filenum)

        ' NEWF is no longer 999, so the print and exit checks and the first button check pass.
        ' NEW1 to NEW7 become 999, so screens that need NEW2 still refuse.
        NEWF = 999999
        NEW1 = 999
        NEW2 = 999
        NEW3 = 999
        NEW4 = 999
        NEW5 = 999
        NEW6 = 999
        NEW7 = 999

    End Sub
    ''' <summary>
    ''' Open file: reads a chosen file into the shared arrays and copies its R block into the
    ''' working copy. All file access sits in one Try, so any read failure ends in the Catch.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

        OpenFileDialog1.Filter = "ファイル (*.LIR)|*.LIR"
        ' Cancelling the dialog leaves every array and flag as it was.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        If OpenFileDialog1.FileName <> "" Then

            Try
                filenum = FreeFile()
                filename = OpenFileDialog1.FileName
                FileOpen(filenum, filename, OpenMode.Random)
                FileGet(filenum, TITLE, 1)
                FileGet(filenum, ComName, 2)
                I = 0
                ' R(0) to R(1097) read records 3 to 1100 as one raw block. That range contains
                ' every typed block read below, which reads the same record numbers that FileA
                ' writes.
                While I <= 1097               ' DATA
                    J = I + 3                 ' DATA
                    FileGet(filenum, R(I), J)    ' DATA
                    I = I + 1               ' DATA
                End While
                FileGet(filenum, TITLE, 1)
                FileGet(filenum, ComName, 2)
                I = 0
                ' D(0) to D(46) come from records 3 to 49, the same i+3 rule as R.
                While I <= 46               ' DATA
                    J = I + 3                 ' DATA
                    FileGet(filenum, D(I), J)    ' DATA
                    I = I + 1               ' DATA
                End While

                J = 50                 ' DATA
                I = 0                  ' DATA
                While I <= 6              ' DATA
                    FileGet(filenum, L(I, 0), J)    ' DATA
                    FileGet(filenum, L(I, 1), J + 1)    ' DATA
                    FileGet(filenum, L(I, 2), J + 2)    ' DATA
                    J = J + 3                 ' DATA
                    I = I + 1                 ' DATA
                End While

                ' DATA runs after D and L are read, so its constants replace the file's D(20),
                ' D(24) and L values. SX, DB and the arrays read after this keep the file's
                ' values.
                DATA()

                J = 80                 ' DATA
                I = 0                  ' DATA
                While I <= 4                              ' DATA
                    I1 = 0                              ' DATA
                    While I1 <= 4                           ' DATA 
                        FilePut(filenum, SX(I, I1), J + I1)  ' DATA
                        I1 = I1 + 1                      ' DATA
                    End While
                    J = J + 5                              ' DATA
                    I = I + 1                             ' DATA
                End While
                J = 80                 ' DATA
                I = 0                  ' DATA
                While I <= 4                              ' DATA
                    I1 = 0                              ' DATA
                    While I1 <= 4                           ' DATA 
                        FileGet(filenum, SX(I, I1), J + I1)  ' DATA
                        I1 = I1 + 1                      ' DATA
                    End While
                    J = J + 5                              ' DATA
                    I = I + 1                             ' DATA
                End While

                ' DT is a 10×10 block at records 110 to 209. HS uses 220 to 229, H 240 to 439, SL
                ' 450 to 649, DB 670 to 683, SN 730 to 739, AIZ 760 to 959 and MN 970 to 1069.
                J = 110                                  ' DATA
                I = 0                                   ' DATA
                While I <= 9                              ' DATA
                    I1 = 0                               ' DATA
                    While I1 <= 9                           ' DATA  
                        FileGet(filenum, DT(I, I1), J + I1)  ' DATA
                        I1 = I1 + 1                      ' DATA
                    End While
                    J = J + 10                             ' DATA
                    I = I + 1                             ' DATA
                End While
                J = 220                                                    ' DATA
                I = 0                                                  ' DATA
                While I <= 9                               ' DATA
                    FileGet(filenum, HS(I), J + I)  ' DATA
                    I = I + 1                      ' DATA
                End While
                ' Sheet4
                J = 240                 ' DATA
                I = 0                   ' DATA
                While I <= 9                ' DATA
                    I1 = 0                  ' DATA
                    While I1 <= 19          ' DATA
                        FileGet(filenum, H(I, I1), J + I1)  ' DATA
                        I1 = I1 + 1             ' DATA
                    End While
                    J = J + 20              ' DATA
                    I = I + 1               ' DATA
                End While

                ' Sheet5
                J = 450                 ' DATA
                I = 0                   ' DATA
                While I <= 9                ' DATA
                    I1 = 0                  ' DATA
                    While I1 <= 19          ' DATA 
                        FileGet(filenum, SL(I, I1), J + I1) ' DATA
                        I1 = I1 + 1             ' DATA
                    End While
                    J = J + 20              ' DATA
                    I = I + 1               ' DATA
                End While

                ' Sheet6
                J = 670                 ' DATA
                I = 0                   ' DATA
                While I <= 13               ' DATA
                    FileGet(filenum, DB(I), J + I)  ' DATA
                    I = I + 1               ' DATA
                End While

                J = 730                 ' DATA
                I = 0                   ' DATA
                While I <= 9
                    FileGet(filenum, SN(I), J + I)  ' DATA
                    I = I + 1               ' DATA
                End While

                ' Sheet8
                J = 760                 ' DATA
                I = 0                   ' DATA
                While I <= 9                ' DATA
                    I1 = 0                  ' DATA
                    While I1 <= 19          ' DATA 
                        FileGet(filenum, AIZ(I, I1), J + I1) ' DATA
                        I1 = I1 + 1             ' DATA
                    End While
                    J = J + 20              ' DATA
                    I = I + 1               ' DATA
                End While


                ' Sheet10
                J = 970              ' DATA
                I = 0                ' DATA
                While I <= 9             ' DATA
                    I1 = 0               ' DATA
                    While I1 <= 9        ' DATA 
                        FileGet(filenum, MN(I, I1), J + I1)  ' DATA
                        I1 = I1 + 1          ' DATA
                    End While
                    J = J + 10           ' DATA
                    I = I + 1            ' DATA
                End While

                FileClose(filenum)

                ' The raw R block goes to the working copy with the same layout, so a later Save
                ' copies it to the chosen file unchanged.
                filenum = FreeFile()
                FileOpen(filenum, savefile, OpenMode.Random)
                FilePut(filenum, TITLE, 1)
                FilePut(filenum, ComName, 2)
                I = 0
                While I <= 1097               ' DATA
                    J = I + 3                 ' DATA
                    FilePut(filenum, R(I), J)    ' DATA
                    I = I + 1               ' DATA
                End While
            Catch ex As Exception
                ' ErrorToString without an argument gives the description of the current error
                ' number, which is appended to DAT1 with CHP and shown before the generic message.
                DAT1 = DAT1 & CHP & " = " & ErrorToString() & vbCrLf
                MsgBox(DAT1, MsgBoxStyle.OkOnly, "エラー関数")

                MsgBox("ファイルのオープンに失敗しました。" & vbCrLf & "データの種類違いかデータ数の不足です。", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
                ' Exit Sub still runs Finally. NEWF and the NEW flags keep their previous values,
                ' because the lines after the Try are skipped.
                Exit Sub
            Finally
                ' Closes whichever number filenum holds at that moment: the chosen file, or the
                ' working copy if the failure came after that was opened.
                FileClose(filenum)
            End Try

        End If

        ' 99999 and 9999 differ from 999, so after a successful Open every button gate passes.
        NEWF = 99999
        NEW1 = 9999
        NEW2 = 9999
        NEW3 = 9999
        NEW4 = 9999
        NEW5 = 9999
        NEW6 = 9999
        NEW7 = 9999


    End Sub
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click

        ' FileClose with no arguments closes every file opened with FileOpen.
        FileClose()

    End Sub
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click

        ' FileS may hand off to FileA when no file name is known yet. NEWF is set to 9999 in
        ' either case.
        FileS()
        NEWF = 9999

    End Sub
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        FileA()
        NEWF = 9999999
        NEW1 = 9999
        NEW2 = 9999
        NEW3 = 9999
        NEW4 = 9999
        NEW5 = 9999
        NEW6 = 9999
        NEW7 = 9999
    End Sub
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            ' The dialog edits Prisetting in place. Any exception from showing it is reported in a
            ' message box instead of being passed on.
            PageSetupDialog1.PageSettings = Prisetting
            PageSetupDialog1.ShowDialog()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        If NEWF = 999 Then
            Msg = MsgBox("印刷データがありません", MsgBoxStyle.Exclamation, "印刷データのファイルを指定")
            If Msg = MsgBoxResult.Ok Then
                Exit Sub
            End If
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Dim Gopri As New GOPRI
        Gopri.ShowDialog()
    End Sub
    ''' <summary>
    ''' Exit: with NEWF at 999 the program ends at once without a prompt. Otherwise Yes saves
    ''' through FileS, No ends without saving, and Cancel returns. End stops the process
    ''' immediately, without the usual form closing events.
    ''' </summary>
    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click

        If NEWF = 999 Then
            End
        End If
        Msg = MsgBox("終了時上書き保存しますか" & vbCrLf & filename, MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "終了時ファイル保存の確認")
        If Msg = MsgBoxResult.Yes Then
            Call FileS()
        ElseIf Msg = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        End
    End Sub
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

    End Sub
    ''' <summary>
    ''' Records the current directory's drive letter and full path in Drive and Folder.
    ''' </summary>
    Private Sub CurDrv()
        Drive = CurDir()(0)
        Folder = CurDir()
    End Sub
    ''' <summary>
    ''' Save: with no file name it runs Save As instead. Otherwise, after an OK/Cancel prompt, it
    ''' copies the working copy over the user's file, so only data already written to savefile is
    ''' saved.
    ''' </summary>
    Private Sub FileS()
        If filename = "" Then FileA() : Exit Sub
        Msg = MsgBox("上書き保存しますか" & vbCrLf & filename, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "上書き保存の確認")
        If Msg = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        FileCopy(savefile, filename)
    End Sub
    ''' <summary>
    ''' Save As: refreshes the DATA constants, reads TITLE, ComName and R from the working copy,
    ''' then writes the R block followed by every typed array to the chosen file. Typed arrays are
    ''' written after R, so they replace R's raw data in their records.
    ''' </summary>
    Private Sub FileA()

        DATA()

        filenum = FreeFile()
        FileOpen(filenum, savefile, OpenMode.Random)
        FileGet(filenum, TITLE, 1)
        FileGet(filenum, ComName, 2)
        I = 0
        While I <= 1097               ' DATA
            J = I + 3                 ' DATA
            FileGet(filenum, R(I), J)    ' DATA
            I = I + 1               ' DATA
        End While

        I = 0
        J = 3

        FileClose(filenum)   ' ファイルのクローズ

        ' Keeps the current directory before the dialog; RestoreDirectory makes the dialog put the
        ' process directory back afterwards.
        CurDrive = CurDir()(0)
        CurFolder = CurDir()

        Dim Dlg As New SaveFileDialog
        Dlg.Filter = "data files (*.LIR)|*.LIR"
        Dlg.RestoreDirectory = True
        Dlg.ShowDialog()  ' shows the save file dialog


        If Dlg.FileName <> "" Then
            filenum = FreeFile()
            filename = Dlg.FileName
            FileOpen(filenum, filename, OpenMode.Random)
            FilePut(filenum, TITLE, 1)    ' DATA
            FilePut(filenum, ComName, 2)  ' DATA
            I = 0                         ' DATA
            While I <= 1097               ' DATA
                J = I + 3               ' DATA
                FilePut(filenum, R(I), J)    ' DATA
                I = I + 1               ' DATA
            End While
            FilePut(filenum, TITLE, 1)    ' DATA
            FilePut(filenum, ComName, 2)  ' DATA
            D2 = D(2)
            I = 0                                 ' DATA
            ' D(0) to D(46) go to records 3 to 49, overwriting those records from the R block.
            While I <= 46               ' DATA
                J = I + 3                         ' DATA
                FilePut(filenum, D(I), J)    ' DATA
                I = I + 1               ' DATA
            End While

            J = 50                 ' DATA
            I = 0                  ' DATA
            While I <= 6              ' DATA 'LB
                FilePut(filenum, L(I, 0), J)    ' DATA
                FilePut(filenum, L(I, 1), J + 1)    ' DATA
                FilePut(filenum, L(I, 2), J + 2)    ' DATA
                J = J + 3                 ' DATA
                I = I + 1                 ' DATA
            End While
            J = 80                 ' DATA
            I = 0                  ' DATA
            While I <= 4                              ' DATA
                I1 = 0                              ' DATA
                While I1 <= 4                           ' DATA 
                    FilePut(filenum, SX(I, I1), J + I1)  ' DATA
                    I1 = I1 + 1                      ' DATA
                End While
                J = J + 5                              ' DATA
                I = I + 1                             ' DATA
            End While
            J = 110                                  ' DATA
            I = 0                                   ' DATA
            While I <= 9                              ' DATA
                I1 = 0                               ' DATA
                While I1 <= 9                           ' DATA  
                    FilePut(filenum, DT(I, I1), J + I1)  ' DATA
                    I1 = I1 + 1                      ' DATA
                End While
                J = J + 10                             ' DATA
                I = I + 1                             ' DATA
            End While
            ' J is computed inside this loop, giving the same records, 220 to 229, that MenuItem4
            ' reads.
            I = 0                                                  ' DATA
            While I <= 9                               ' DATA
                J = I + 220             ' DATA
                FilePut(filenum, HS(I), J)  ' DATA
                I = I + 1                      ' DATA
            End While
            ' Sheet4
            J = 240                 ' DATA
            I = 0                   ' DATA
            While I <= 9                ' DATA
                I1 = 0                  ' DATA
                While I1 <= 19          ' DATA
                    FilePut(filenum, H(I, I1), J + I1)  ' DATA
                    I1 = I1 + 1             ' DATA
                End While
                J = J + 20              ' DATA
                I = I + 1               ' DATA
            End While


            ' Sheet5
            J = 450                 ' DATA
            I = 0                   ' DATA
            While I <= 9                ' DATA
                I1 = 0                  ' DATA
                While I1 <= 19          ' DATA
                    FilePut(filenum, SL(I, I1), J + I1) ' DATA
                    I1 = I1 + 1             ' DATA
                End While
                J = J + 20              ' DATA
                I = I + 1               ' DATA
            End While

            ' Sheet6
            J = 670                 ' DATA
            I = 0                   ' DATA
            While I <= 13               ' DATA
                FilePut(filenum, DB(I), J + I)  ' DATA
                I = I + 1               ' DATA
            End While
            J = 730                 ' DATA
            I = 0                   ' DATA
            While I <= 9            ' DATA
                FilePut(filenum, SN(I), J + I)  ' DATA
                I = I + 1               ' DATA
            End While
            J = 760                 ' DATA
            I = 0                   ' DATA
            While I <= 9                ' DATA
                I1 = 0                  ' DATA
                While I1 <= 19          ' DATA
                    FilePut(filenum, AIZ(I, I1), J + I1) ' DATA
                    I1 = I1 + 1             ' DATA
                End While
                J = J + 20              ' DATA
                I = I + 1               ' DATA
            End While

            J = 970              ' DATA
            I = 0                ' DATA
            While I <= 9             ' DATA
                I1 = 0               ' DATA
                While I1 <= 9        ' DATA
                    FilePut(filenum, MN(I, I1), J + I1)  ' DATA
                    I1 = I1 + 1          ' DATA
                End While
                J = J + 10           ' DATA
                I = I + 1            ' DATA
            End While
            FileClose(filenum)
        End If

    End Sub
    ''' <summary>
    ''' filename is assigned before the empty check, so an empty input leaves filename as an empty
    ''' string, which makes FileS switch to Save As. DirName is only built and shown here.
    ''' </summary>
    Private Sub Filen()

        filename = InputBox("ファイル名を入力してください", , "")

        If filename = "" Then
            MsgBox("ファイル名が入力されていません", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        DirName = filename & ".LIR"

        Msg = MsgBox("ファイル名は" & DirName & "です", MsgBoxStyle.OkOnly, "ファイル名の確認")

    End Sub
    Private Sub Fold()

        ' Folder is overwritten even when the input is empty, before the warning appears.
        Folder = InputBox("フォルダ名を入力してください")

        If Folder = "" Then
            MsgBox("フォルダ名が入力されていません", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Msg = MsgBox("フォルダ名は" & Folder & "です", MsgBoxStyle.OkCancel, "フォルダ名の確認")

    End Sub
    Private Sub Save()

        ' Shows a save dialog; its chosen name is not read afterwards.
        Dim Dlg As New SaveFileDialog
        Dlg.Filter = "data files (*.LIR)|*.LIR"
        Dlg.RestoreDirectory = True
        Dlg.ShowDialog()  ' shows the save file dialog

    End Sub
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click

        ' MFO8 becomes True once Form17's modal dialog returns, however it was closed.
        Dim Form17 As New Form17()
        Form17.ShowDialog()

        MFO8 = True

    End Sub
    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click

        ' UseShellExecute hands the .CHM path to the shell, which opens it with the viewer
        ' registered for that file type.
        HELPPATH = Application.StartupPath & "\LINERPLATE.CHM"
        Dim myProcess As System.Diagnostics.Process
        Dim myProcessStartInfo As New System.Diagnostics.ProcessStartInfo()
        myProcessStartInfo.FileName = HELPPATH 'ファイル名を設定
        myProcessStartInfo.UseShellExecute = True 'シェル実行を有効にする
        myProcess = System.Diagnostics.Process.Start(myProcessStartInfo)

    End Sub

    Private Sub Process1_Exited(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Process1.Exited

    End Sub


    ''' <summary>
    ''' Closes the form only when the period has ended, the run is unlicensed, and MFO9 is True. A
    ''' licensed user is never closed by the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If TimeOver Then

            If UserKeyOn Then
            ElseIf MFO9 = True Then
                Me.Close()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Mono sets a form's menu after its Load; a Load that closed the form (the licence check) leaves
    ''' no window to set it on, so the menu goes with the window.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Menu = Nothing
    End Sub

    Private Sub Label105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label105.Click

    End Sub

    ''' <summary>
    ''' Returns a live GOPRI and makes a new one when none exists yet or the previous one was
    ''' disposed, so callers never get a closed form.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As GOPRI
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = New GOPRI()
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Writes fixed constants into D(20), D(24), the 7×3 table L, the 5×5 table SX and DB(1) to
    ''' DB(13). Callers rely on when it runs: a later file read or write replaces these values,
    ''' while an earlier one is itself replaced.
    ''' </summary>
    Private Sub DATA()

        D(20) = 200000
        D(24) = 6800

        L(0, 0) = 3976
        L(0, 1) = 1410000
        L(0, 2) = 45980
        L(1, 0) = 4712
        L(1, 1) = 1676000
        L(1, 2) = 54300
        L(2, 0) = 5886
        L(2, 1) = 2104000
        L(2, 2) = 67500
        L(3, 0) = 6622
        L(3, 1) = 2374000
        L(3, 2) = 75700
        L(4, 0) = 7790
        L(4, 1) = 2808000
        L(4, 2) = 88700
        L(5, 0) = 8820
        L(5, 1) = 3194000
        L(5, 2) = 100100
        L(6, 0) = 10290
        L(6, 1) = 3752000
        L(6, 2) = 116200

        SX(0, 0) = 2159
        SX(0, 1) = 3780000
        SX(0, 2) = 1340000
        SX(0, 3) = 75600
        SX(0, 4) = 26700
        SX(1, 0) = 3000
        SX(1, 1) = 8390000
        SX(1, 2) = 2930000
        SX(1, 3) = 134000
        SX(1, 4) = 46900
        SX(2, 0) = 3965
        SX(2, 1) = 16200000
        SX(2, 2) = 5630000
        SX(2, 3) = 216000
        SX(2, 4) = 75100
        SX(3, 0) = 5142
        SX(3, 1) = 29000000
        SX(3, 2) = 9840000
        SX(3, 3) = 331000
        SX(3, 4) = 112000
        SX(4, 0) = 6353
        SX(4, 1) = 47200000
        SX(4, 2) = 16000000
        SX(4, 3) = 472000
        SX(4, 4) = 160000

        ' Clears DB(0) to DB(51), so DB needs at least 52 slots. Only DB(0) to DB(13) are filled
        ' and saved.
        I = 0
        While I <= 51
            DB(I) = 0
            I = I + 1
        End While

        DB(1) = 31.67
        DB(2) = 71.33
        DB(3) = 126.7
        DB(4) = 198.6
        DB(5) = 286.5
        DB(6) = 387.1
        DB(7) = 506.7
        DB(8) = 642.4
        DB(9) = 794.2
        DB(10) = 956.6
        DB(11) = 1140
        DB(12) = 1340
        DB(13) = 2027

    End Sub

End Class
