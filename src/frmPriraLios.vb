''' <summary>
''' Shows one student's [Students] record across many controls and tab pages, and writes the edited
''' text back when the form closes. On load, the record fills the shared sDetails by the names in
''' sFieldnames, and show_field passes each control its value. On closing, the text of text boxes
''' and combo boxes is copied into sDetails, and WDABase.save_student is called with the names of
''' those fields. bLoaded ties the two steps, so a save follows only a load that found the record.
''' </summary>
Public Class frmPriraLios

    ' The [Students] ID of the record shown; frmFISMain sets it before Show.
    Public lStudentrec As Long

    ' Each control that shows a [Students] field, followed by the sDetails index of that field
    ' (sFieldnames gives its name). Text boxes, combo boxes and rich text boxes are saved back.
    Private oFields() As Object
    ''' <summary>
    ''' Set at the end of a load that found the record and cleared on the first FormClosing, so at
    ''' most one save runs, and none runs without a record.
    ''' </summary>
    Private bLoaded As Boolean

    Private Sub frmPriraLios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim n As Integer

        ' Control and index alternate, so the loops read the control at even n and its index at n
        ' + 1. For example, txtYear sits at 10 and 9 at 11, so it shows sDetails(9), which is
        ' [Yearlevel]. lblSMSNumber is a Label, so it is shown but never saved.
        oFields = New Object() { _
            lblSMSNumber, 1, txtFamilyname, 2, txtPreferredname, 4, txtFirstnames, 5, txtClass, 6, _
            txtYear, 9, cmbGender, 10, cmbEthnicity, 11, txtDOB, 13, txtNSID, 14, txtHomephone, 15, _
            txtCellphone, 16, txtEmail, 17, txtAddress1, 18, txtAddress2, 19, txtAddress3, 20, _
            txtAddress4, 21, txtPostcode, 22, txtMailto, 25, txtGroup, 201, txtChangeddata, 183, _
            txtCG1Name, 167, txtCG1Add1, 168, txtCG1Add2, 169, txtCG1Add3, 170, txtCG1Add4, 171, _
            txtCG1Hphone, 26, txtCG1Wphone, 27, txtCG1Cphone, 28, txtCG1Email, 29, txtCG1Relationship, 187, _
            txtCG2Name, 172, txtCG2Add1, 173, txtCG2Add2, 174, txtCG2Add3, 175, txtCG2Add4, 176, _
            txtCG2Hphone, 30, txtCG2Wphone, 31, txtCG2Cphone, 32, txtCG2Email, 33, txtCG2Relationship, 188, _
            grdCGComments, 177, txtDoctor, 189, txtDocphone, 190, txtMedical, 48, rtbSensitive, 56, _
            rtbGeneralNotes, 51, rtbContact, 182, txtDateleft, 178, cmbDestination, 179, _
            grdAchievements, 180, grdEmployments, 181, grdEvents, 52, grdStar, 53, grdGateway, 54, _
            lstInterests7, 61, lstSkills7, 62, lstFavsubs7, 63, lstBestsubs7, 64, txtQualities7, 65, _
            lstValues7, 66, grdAchievements7, 67, grdGoals7, 68, txtIdeas7, 69, txtDest7, 41, _
            lstInterests8, 70, lstSkills8, 71, lstFavsubs8, 72, lstBestsubs8, 73, txtQualities8, 74, _
            lstValues8, 75, grdAchievements8, 76, grdGoals8, 77, txtIdeas8, 78, txtDest8, 42, _
            lstInterests9, 79, lstSkills9, 80, lstFavsubs9, 81, lstBestsubs9, 82, txtQualities9, 83, _
            lstValues9, 84, grdAchievements9, 85, grdGoals9, 86, txtIdeas9, 87, txtDest9, 43, grd9opts, 162, _
            lstInterests10, 88, lstSkills10, 89, lstFavsubs10, 90, lstBestsubs10, 91, txtQualities10, 92, _
            lstValues10, 93, grdAchievements10, 94, grdGoals10, 95, txtIdeas10, 96, txtDest10, 44, grd10opts, 163, _
            lstInterests11, 97, lstSkills11, 98, lstFavsubs11, 99, lstBestsubs11, 100, txtQualities11, 101, _
            lstValues11, 102, grdAchievements11, 103, grdGoals11, 104, txtIdeas11, 105, txtDest11, 45, grd11opts, 164, _
            lstInterests12, 106, lstSkills12, 107, lstFavsubs12, 108, lstBestsubs12, 109, txtQualities12, 110, _
            lstValues12, 111, grdAchievements12, 112, grdGoals12, 113, txtIdeas12, 114, txtdest12, 46, grd12opts, 165, _
            lstInterests13, 115, lstSkills13, 116, lstFavsubs13, 117, lstBestsubs13, 118, txtQualities13, 119, _
            lstvalues13, 120, grdAchievements13, 121, grdGoals13, 122, txtIdeas13, 123, txtDest13, 47, grd13opts, 166, _
            lstInterests14, 191, lstSkills14, 192, lstFavsubs14, 193, lstBestsubs14, 194, txtQualities14, 195, _
            lstValues14, 196, grdAchievements14, 197, grdGoals14, 198, txtIdeas14, 199, txtDest14, 200, grd14opts, 185}

        Dim WDA As New WDABase
        WDA.OpenConnection()
        WDA.SQL = "Select * from [Students] where [ID] = ?"
        WDA.InitialiseCommand()
        WDA.Command.Parameters.AddWithValue("ID", lStudentrec)
        WDA.InitialiseDataAdapter()
        Dim dt As New DataTable
        WDA.FillDataTable(dt)
        WDA.Dispose()

        ' The master logon has no record, so nothing is shown or saved.
        If dt.Rows.Count = 0 Then Exit Sub

        ' Each index is cleared first, so one with no field name, or a value left from the last
        ' student, shows empty. Mid strips the brackets: "[Family name]" has 13 characters, so
        ' Mid(..., 2, 11) gives "Family name", the column name. A name that is not a column of
        ' [Students] makes Item throw. Joining to "" turns a null field into empty text.
        For n = 0 To 201
            sDetails(n) = ""
            If sFieldnames(n) <> "" Then sDetails(n) = "" & dt.Rows(0).Item(Mid(sFieldnames(n), 2, Len(sFieldnames(n)) - 2))
        Next n
        ' Index 0 has no field name, so the loop left it empty; here it carries the record ID
        ' instead.
        sDetails(0) = lStudentrec.ToString
        dt.Dispose()

        For n = 0 To UBound(oFields) Step 2
            show_field(oFields(n), sDetails(oFields(n + 1)))
        Next n
        bLoaded = True

    End Sub

    ' A list box or grid shows the text one line per item or row, under the grid's heading row.
    Private Sub show_field(ByVal oControl As Object, ByVal sText As String)
        ' CRLF and bare LF both end a line, so "a" & vbCrLf & "b" gives {"a", "b"}. Split of empty
        ' text still gives one empty line, hence the sText checks below.
        Dim sLines() As String = Split(Replace(sText, vbCrLf, vbLf), vbLf)
        Dim i As Integer

        If TypeOf oControl Is ListBox Then
            oControl.Items.Clear()
            If sText <> "" Then oControl.Items.AddRange(sLines)
        ElseIf TypeOf oControl Is FlexCell.Grid Then
            If sText = "" Then Exit Sub
            ' Row 0 is the heading, so n lines need n + 1 rows: 3 lines (UBound 2) need 4 rows.
            ' The grid only grows, so rows past the text keep what they held.
            If oControl.Rows < UBound(sLines) + 2 Then oControl.Rows = UBound(sLines) + 2
            For i = 0 To UBound(sLines)
                oControl.Cell(i + 1, 1).Text = sLines(i)
            Next i
        Else
            ' Text boxes, combo boxes, rich text boxes and labels take the text whole, line breaks
            ' included.
            oControl.Text = sText
        End If
    End Sub

    ' Panel4 lies over TabControl1's tabs: each button of Panel3 shows its page.
    Private Sub cmdPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYear7.Click, cmdYear8.Click, _
            cmdYear9.Click, cmdYear10.Click, cmdYear11.Click, cmdYear12.Click, cmdYear13.Click, cmdYear14.Click, cmdAllyears.Click, _
            cmdSubjects.Click, cmdWork.Click, cmdPhotos.Click, cmdStandards.Click, cmdEvents.Click, cmdAppointments.Click, _
            cmdNotes.Click, cmdSensitive.Click, cmdCaregivers.Click, cmdDestination.Click
        ' Button and page alternate. IndexOf finds the clicked button at an even position and its
        ' page follows it: cmdYear9 at 4 gives TabPage29 at 5. Every button in the Handles list
        ' needs its pair here.
        Dim oPages() As Object = { _
            cmdYear7, TabPage1, cmdYear8, TabPage2, cmdYear9, TabPage29, cmdYear10, TabPage4, cmdYear11, TabPage5, _
            cmdYear12, TabPage6, cmdYear13, TabPage7, cmdYear14, TabPage35, cmdAllyears, TabPage8, cmdSubjects, TabPage11, _
            cmdWork, TabPage16, cmdPhotos, TabPage38, cmdStandards, TabPage14, cmdEvents, TabPage15, _
            cmdAppointments, TabPage9, cmdNotes, TabPage12, cmdSensitive, TabPage10, cmdCaregivers, TabPage13, _
            cmdDestination, TabPage23}

        TabControl1.SelectedTab = oPages(Array.IndexOf(oPages, sender) + 1)
    End Sub

    ' Another main-window button or the close box closes the form: what was typed is saved.
    Private Sub frmPriraLios_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim n As Integer
        Dim sFields As String = ""

        If Not bLoaded Then Exit Sub
        bLoaded = False

        For n = 0 To UBound(oFields) Step 2
            ' TextBoxBase covers text boxes and rich text boxes. Labels, list boxes and grids are
            ' skipped, so what they show is not sent back.
            If TypeOf oFields(n) Is TextBoxBase Or TypeOf oFields(n) Is ComboBox Then
                ' The value travels through the shared sDetails; the call below carries only the
                ' ID and the field names.
                sDetails(oFields(n + 1)) = oFields(n).Text
                sFields = sFields & "," & sFieldnames(oFields(n + 1))
            End If
        Next n

        Dim WDA As New WDABase
        ' Mid drops the leading comma, so ",[Family name],[Class]" becomes "[Family
        ' name],[Class]".
        WDA.save_student(lStudentrec, Mid(sFields, 2))
        WDA.Dispose()

    End Sub

End Class
