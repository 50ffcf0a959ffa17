''' <summary>
''' The settings, paths and student details that every form shares, and the routines they call.
''' </summary>
Module modFIS

    Public sApppath As String
    Public sDbasepath As String
    Public dbname As String
    Public sSitename As String
    Public sYear As String
    Public sUsername As String
    Public sLogon As String
    Public sRights As String
    Public lStudentpassed As Long
    Public sStudentpassed As String
    Public sYearpassed As String
    Public iYearpassed As Integer
    Public bFirst_entry As Boolean
    Public bPriraLio As Boolean
    Public bKamar As Boolean
    Public sCMPath As String
    Public sStarPath As String
    Public sGatewayPath As String
    Public lMainsizex As Integer
    Public lMainsizey As Integer
    Public lButtonColour As Color
    Public lbuttonfore As Color
    Public lchosenbackcolour As Color = SystemColors.Control

    ' A student's record by field index (the pairs that WDABase.save_student uses) and the
    ' [Students] field name of each index.
    Public sDetails(201) As String
    Public sFieldnames(201) As String

    ' An appointment by field index, and the user who made it (WDABase.save_appointment).
    Public sAppDetails(13) As String
    Public sAppuser As String

    ' The letters and digits that a stored password is made of.
    Private Const sPasswordchars As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ"

    Public Function sLeft(ByVal sText As String, ByVal iLength As Integer) As String
        Return Microsoft.VisualBasic.Left(sText, iLength)
    End Function

    Public Function sRight(ByVal sText As String, ByVal iLength As Integer) As String
        Return Microsoft.VisualBasic.Right(sText, iLength)
    End Function

    ''' <summary>
    ''' The setting sName from the [Defaults] table; empty where it is not set.
    ''' </summary>
    Public Function get_default(ByVal sName As String) As String
        Dim WDA As New WDABase
        WDA.OpenConnection()
        WDA.SQL = "Select [Value] from [Defaults] where [Setting] = ?"
        WDA.InitialiseCommand()
        WDA.Command.Parameters.AddWithValue("Setting", sName)
        WDA.InitialiseDataAdapter()
        Dim dt As New DataTable
        WDA.FillDataTable(dt)
        WDA.Dispose()

        get_default = ""
        If dt.Rows.Count > 0 Then get_default = "" & dt.Rows(0).Item(0)
        dt.Dispose()
    End Function

    ''' <summary>
    ''' Lists the two columns of the query that WDA holds in grd, a row each under two headings
    ''' (column 0 is hidden); a date shows as dd/MM/yyyy. WDA is disposed.
    ''' </summary>
    Public Sub list_in_grid(ByVal grd As FlexCell.Grid, ByVal WDA As WDABase, ByVal sHeading1 As String, ByVal iWidth1 As Integer, ByVal sHeading2 As String)
        Dim i As Integer
        Dim j As Integer

        With grd
            .Cols = 3
            .Rows = 1
            .Column(0).Width = 0
            .Column(1).Width = iWidth1
            .Cell(0, 1).Text = sHeading1
            .Cell(0, 2).Text = sHeading2
            .ExtendLastCol = True
            .DisplayFocusRect = False
        End With

        WDA.InitialiseDataAdapter()
        Dim dt As New DataTable
        WDA.FillDataTable(dt)

        grd.Rows = dt.Rows.Count + 1
        For i = 0 To dt.Rows.Count - 1
            For j = 0 To 1
                If TypeOf dt.Rows(i).Item(j) Is Date Then
                    grd.Cell(i + 1, j + 1).Text = Format(dt.Rows(i).Item(j), "dd/MM/yyyy")
                Else
                    grd.Cell(i + 1, j + 1).Text = "" & dt.Rows(i).Item(j)
                End If
            Next j
        Next i

        dt.Dispose()
        WDA.Dispose()
    End Sub

    ''' <summary>
    ''' The main window's panel colour from the setting "Background colour" (a colour number);
    ''' the default stays where none is stored.
    ''' </summary>
    Public Sub retrieve_colours()
        Dim sColour As String = get_default("Background colour")
        If sColour <> "" Then lchosenbackcolour = ColorTranslator.FromOle(CInt(Val(sColour)))
    End Sub

    Public Sub add_to_audit(ByVal sDate As String, ByVal sTime As String, ByVal sUser As String, ByVal sStudent As String, ByVal sAction As String)
        Dim WDA As New WDABase
        WDA.OpenConnection()
        WDA.SQL = "INSERT INTO [Audit] ([Date], [Time], [User], [Student], [Action]) VALUES (?,?,?,?,?)"
        WDA.InitialiseCommand()
        WDA.Command.Parameters.AddWithValue("Date", sDate)
        WDA.Command.Parameters.AddWithValue("Time", sTime)
        WDA.Command.Parameters.AddWithValue("User", sUser)
        WDA.Command.Parameters.AddWithValue("Student", sStudent)
        WDA.Command.Parameters.AddWithValue("Action", sAction)
        WDA.Command.ExecuteNonQuery()
        WDA.Dispose()
    End Sub

    ''' <summary>
    ''' A random PIN with the number of digits in the setting "Pin digits" (4 where none is set).
    ''' </summary>
    Public Function get_pin() As String
        Dim iDigits As Integer = CInt(Val(get_default("Pin digits")))
        Dim n As Integer
        If iDigits = 0 Then iDigits = 4
        Randomize()
        get_pin = ""
        For n = 1 To iDigits
            get_pin = get_pin & CStr(Int(Rnd() * 10))
        Next n
    End Function

    ''' <summary>
    ''' The stored form of a password, at most 10 characters: each letter or digit moves on along
    ''' sPasswordchars by its position; any other character stays as it is. bNULL tells that the
    ''' password was empty.
    ''' </summary>
    Public Sub encode_password(ByVal sPin As String, ByRef sPassword As String, ByRef bNULL As Boolean)
        sPassword = shift_password(sLeft(UCase(Trim("" & sPin)), 10), 1)
        bNULL = (sPassword = "")
    End Sub

    ''' <summary>
    ''' The password that encode_password stored, without the spaces that pad it.
    ''' </summary>
    Public Function decode_password(ByVal sStored As String) As String
        Return shift_password(RTrim("" & sStored), -1)
    End Function

    Private Function shift_password(ByVal sText As String, ByVal iDirection As Integer) As String
        Dim n As Integer
        Dim pos As Integer
        Dim iLen As Integer = Len(sPasswordchars)
        shift_password = ""
        For n = 1 To Len(sText)
            pos = InStr(sPasswordchars, Mid(sText, n, 1)) - 1
            If pos < 0 Then
                shift_password = shift_password & Mid(sText, n, 1)
            Else
                shift_password = shift_password & Mid(sPasswordchars, ((pos + iDirection * (7 * n + 3)) Mod iLen + iLen) Mod iLen + 1, 1)
            End If
        Next n
    End Function

    ''' <summary>
    ''' Fills sFieldnames: the [Students] field of each sDetails index.
    ''' </summary>
    Public Sub load_student_fieldnames()
        Dim sYearfields() As String = {"Interests", "Skills", "Favsubjects", "Bestsubjects", "Qualities", "Values", "Achievements", "Goals", "Ideas"}
        Dim iYear As Integer
        Dim n As Integer

        sFieldnames(1) = "[SMS Number]"
        sFieldnames(2) = "[Family name]"
        sFieldnames(4) = "[Preferred name]"
        sFieldnames(5) = "[First names]"
        sFieldnames(6) = "[Class]"
        sFieldnames(9) = "[Yearlevel]"
        sFieldnames(10) = "[Gender]"
        sFieldnames(11) = "[Ethnicity]"
        sFieldnames(13) = "[Date of Birth]"
        sFieldnames(14) = "[NSID]"
        sFieldnames(15) = "[Home phone]"
        sFieldnames(16) = "[Cell phone]"
        sFieldnames(17) = "[Email]"
        For n = 1 To 4
            sFieldnames(17 + n) = "[Address" & n & "]"
            sFieldnames(167 + n) = "[CG1Add" & n & "]"
            sFieldnames(172 + n) = "[CG2Add" & n & "]"
        Next n
        sFieldnames(22) = "[Postcode]"
        sFieldnames(23) = "[Logon]"
        sFieldnames(24) = "[Password]"
        sFieldnames(25) = "[Mailto]"
        For n = 1 To 2
            sFieldnames(22 + 4 * n) = "[CG" & n & "Hphone]"
            sFieldnames(23 + 4 * n) = "[CG" & n & "Wphone]"
            sFieldnames(24 + 4 * n) = "[CG" & n & "Cphone]"
            sFieldnames(25 + 4 * n) = "[CG" & n & "Email]"
            sFieldnames(162 + 5 * n) = "[CG" & n & "Name]"
            sFieldnames(186 + n) = "[CG" & n & "Relat]"
        Next n
        For iYear = 7 To 14
            For n = 0 To 8
                sFieldnames(IIf(iYear = 14, 191, 61 + 9 * (iYear - 7)) + n) = "[" & sYearfields(n) & iYear & "]"
            Next n
            sFieldnames(IIf(iYear = 14, 200, 34 + iYear)) = "[Dest" & iYear & "]"
            If iYear >= 8 And iYear <= 13 Then sFieldnames(153 + iYear) = "[Yr" & iYear & "opts]"
        Next iYear
        sFieldnames(185) = "[Yr14opts]"
        sFieldnames(48) = "[Medical]"
        sFieldnames(49) = "[NZQA]"
        sFieldnames(51) = "[General_Notes]"
        sFieldnames(52) = "[Events]"
        sFieldnames(53) = "[Star]"
        sFieldnames(54) = "[Gateway]"
        sFieldnames(55) = "[Others]"
        sFieldnames(56) = "[Sensitive]"
        sFieldnames(177) = "[CGComments]"
        sFieldnames(178) = "[Date left]"
        sFieldnames(179) = "[Destination]"
        sFieldnames(180) = "[Achievements]"
        sFieldnames(181) = "[Employments]"
        sFieldnames(182) = "[Contact details]"
        sFieldnames(183) = "[Changed data]"
        sFieldnames(184) = "[Experiences]"
        sFieldnames(186) = "[NCEACalc]"
        sFieldnames(189) = "[Doctor]"
        sFieldnames(190) = "[Docphone]"
        sFieldnames(201) = "[Group]"
    End Sub

End Module
