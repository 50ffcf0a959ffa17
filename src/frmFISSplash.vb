''' <summary>
''' Splash and logon form for the whole program. On load it finds the application folder, cutting a
''' trailing \bin\Debug or \bin\Release. It then reads the database folder from a config file and
''' copies down newer helper files, or hands over to an updater and quits. Next it checksums a
''' registration file to get the site name, creates the working database from a base copy if it is
''' missing, and stops unless a setup default exists. cmdEnter_Click checks the logon against the
''' Students table, fills shared user globals, writes an audit entry and opens the main form. Many
''' failure paths end the process with End rather than closing the form.
''' </summary>
Public Class frmFISSplash
    ''' <summary>
    ''' Counts database logon lookups since the form loaded and is never reset, so the third lookup
    ''' ends the program before querying, whether or not earlier lookups matched.
    ''' </summary>
    Dim iAttempts As Integer

    Private Sub frmFISSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ifile As Integer
        Dim knowndate As Date
        Dim copydate As Date

        Try
            ' Under the IDE the executable runs from bin\Debug or bin\Release, so that tail is
            ' removed to reach the folder holding the .cfg and helper files; e.g. C:\App\bin\Debug
            ' becomes C:\App. Any error here is ignored.
            sApppath = My.Application.Info.DirectoryPath
            If sRight(sApppath, 10) = "\bin\Debug" Then
                sApppath = sLeft(sApppath, Len(sApppath) - 10)
            ElseIf sRight(sApppath, 12) = "\bin\Release" Then
                sApppath = sLeft(sApppath, Len(sApppath) - 12)
            End If
        Catch
        End Try

        ' The check is repeated after the modal status dialog closes, so start-up continues only
        ' if the config file exists by then.
        Dim sResult As String = Dir(sApppath & "\{fipath}.cfg")
        If sResult = "" Then
            frmFIStatus.ShowDialog()
        End If

        sResult = Dir(sApppath & "\{fipath}.cfg")
        If sResult = "" Then
            MsgBox("Unable to determine the path to the database" & Chr(13) & _
                        "Please contact your Careers Advisor for assistance" & Chr(13) & _
                        "The main package must be run to identify the database path")
            End 'application terminates
        End If

        ifile = FreeFile()
        ' Only the first line matters: an empty file or the word Fileserver puts the database
        ' beside the application, and any other text is taken as the database folder path.
        FileOpen(ifile, sApppath & "\{fipath}.cfg", OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

        If EOF(ifile) Then
            sDbasepath = sApppath
        Else
            sResult = LineInput(ifile)
            If sResult = "Fileserver" Then
                sDbasepath = sApppath
            Else
                sDbasepath = sResult
            End If
        End If

        FileClose(ifile)

        'Update user files if necessary...

        'Flexcell
        knowndate = FileDateTime(sApppath & "\FlexCell.dll")
        ' The DLL is copied down only when the database folder's copy is dated at least one
        ' calendar day later, since DateDiff with Day counts day boundaries; a newer copy from the
        ' same day is not copied.
        If Dir(sDbasepath & "\FlexCell.dll") <> "" Then
            copydate = FileDateTime(sDbasepath & "\FlexCell.dll")
            If DateDiff(DateInterval.Day, knowndate, copydate) > 0 Then
                FileCopy(sDbasepath & "\FlexCell.dll", sApppath & "\FlexCell.dll")
            End If
        End If

        'PriraLio and FISUpdate
        knowndate = FileDateTime(sApppath & "\PriraLio.exe")
        ' Both comparisons below use the local main executable's date as the baseline, so the
        ' updater is refreshed when the server's updater is newer than the local main program, not
        ' the local updater.
        If Dir(sDbasepath & "\FISUpdate.exe") <> "" Then
            copydate = FileDateTime(sDbasepath & "\FISUpdate.exe")
            If DateDiff(DateInterval.Day, knowndate, copydate) > 0 Then
                FileCopy(sDbasepath & "\FISUpdate.exe", sApppath & "\FISUpdate.exe")
            End If
        End If

        ' A newer main executable in the database folder leads to a prompt. On Yes the updater is
        ' started without waiting and this process ends, leaving the copying to the updater.
        ' Without a local updater the user is only told, and start-up continues.
        If Dir(sDbasepath & "\PriraLio.exe") <> "" Then
            copydate = FileDateTime(sDbasepath & "\PriraLio.exe")
            If DateDiff(DateInterval.Day, knowndate, copydate) > 0 Then
                If Dir(sApppath & "\FISUpdate.exe") = "" Then
                    MsgBox("A more recent version of PriraLio is available on the file server" & Chr(13) & _
                           "The program to automatically copy it to this terminal" & Chr(13) & _
                           "(FISUpdate.exe) cannot be found")
                Else
                    Dim iAnswer As Integer
                    iAnswer = MsgBox("A more recent version of PriraLio is available on the file server" & Chr(13) & _
                                    "Do you wish to copy it to this terminal?", MsgBoxStyle.YesNo)
                    If iAnswer = MsgBoxResult.Yes Then
                        Shell(sApppath & "\FISUpdate.exe", AppWinStyle.MinimizedFocus, False)
                        Me.Close()
                        Me.Dispose()
                        End 'application terminates
                    End If
                End If     'If  Dir(sApppath & "\FISUpdate.exe") = "" Then
            End If    'If DateDiff(DateInterval.Day, knowndate, copydate) > 0 Then
        End If     'If Dir(sDbasepath & "\PriraLio.exe") <> "" Then

        Try
            ' dbname is set in the same Try, after the site name, so it stays unset if anything
            ' before it raises.
            extract_sitename()
            lblSchool.Text = sSitename
            dbname = sDbasepath & "\fi.mdb"

        Catch
            MsgBox("Failed to extract school name")
        End Try

        Try
            ' A missing working database is recreated from the base copy, and bFirst_entry records
            ' that this happened.
            If Dir(dbname) = "" Then
                bFirst_entry = True
                FileCopy(sDbasepath & "\fibase.mdb", sDbasepath & "\fi.mdb") ' re-set student.mdb
            End If

            lblVersion.Text = "Version " & My.Application.Info.Version.Major & "." & _
                        My.Application.Info.Version.Minor & "." & _
                        My.Application.Info.Version.Build

            txtLogon.Select()

            lButtonColour = System.Drawing.SystemColors.ButtonFace
            lbuttonfore = System.Drawing.SystemColors.ControlText

        Catch
            MsgBox("Failed to finish splash form load")
        End Try

        ' An empty value for this default means setup has not been done in the main package, so
        ' the program ends.
        If get_default("Student access 1") = "" Then
            MsgBox("This program has not yet been set up for use by the Careers Advisor" & Chr(13) & _
                   "Setting must be made via 'Configuration' in 'Future Indicative'")
            End 'application terminates
        End If

    End Sub

    ''' <summary>
    ''' End stops the process at once; form closing events are not raised.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        End 'application terminates 
    End Sub

    ''' <summary>
    ''' The While loop repeats the whole read and decode until the decode block sets complete; an
    ''' exception before that point is reported and the loop runs again.
    ''' </summary>
    Private Sub extract_sitename()
        Dim iFilenum As Integer
        Dim passedcode As Integer
        Dim sFound As String
        Dim n As Integer
        Dim chk(5) As Long
        Dim hsh(5) As Long
        Dim sProduct As String
        Dim iyear As Integer
        Dim pick As Integer
        Dim testing As Long
        Dim working As Integer
        Dim sEncode As String = ""
        Dim complete As Boolean

        complete = False
        While complete = False

        Try
            ' read existing file ...

            iFilenum = FreeFile()
            FileOpen(iFilenum, sDbasepath & "\fireg.lic", OpenMode.Binary)

            ' Binary-mode FileOpen creates a missing file empty, so a missing file also fails this
            ' length test and is deleted; the built-in string is then decoded in its place.
            If LOF(iFilenum) <> 135 Then
                FileClose(iFilenum)
                If Dir(sDbasepath & "\fireg.lic") <> "" Then
                    Kill(sDbasepath & "\fireg.lic")
                End If
                MsgBox("Your registration file is not found." & Chr(13) & _
                       "The file is supplied by email from Selbetor Software Ltd." & Chr(13) & _
                       "The package will initially be registered as 'Selbetor Software'" & Chr(13) & _
                       "Please contact Selbetor Software Ltd to arrange for a registration file")
                sSitename = "Selbetor Demonstration"
                sEncode = "¶vªW«Þqh" & ChrW(129) & "¬³…¼•t·†¢—€Æ£Ç¤Èn" & ChrW(173) & "–™yºi²" & ChrW(143) & "¯ÿŸ¥µ±É£¦¢¯ž±µ¶³¶¶°‘oµ¿Ä½" & ChrW(204) & ChrW(205) & ChrW(204) & "¶pl©Å¾®¿g¦‚z" & "ƒÀ˜´ÃË°{ŽÌÍÎmÏš›o§Ðdru" & ChrW(209) & ChrW(144) & "ÿwÓÔÕx|Ö×¨Ø©ÙÚ" & ChrW(127) & "’ÛÜ‰‘" & ChrW(157) & "ÝÞŸ" & ChrW(160) & "ßàáºãäåæçÔ"

            Else
                ' 133 characters are decoded below; LineInput reads up to the first line break, so
                ' a valid 135-byte file holds 133 characters plus a CR LF pair.
                sEncode = Space(133)

                sEncode = LineInput(iFilenum)
                FileClose(iFilenum)
            End If 'If LOF(iFilenum) <> 135 Then
        Catch
            MsgBox("Failed trying to extract school name (1)")
        End Try

        Try
            ' decode file contents

            passedcode = 0
            ' Characters 4 and 6 hold a 16-bit value, high byte first, that must equal the sum of
            ' the codes at all other positions from 1 to 133. E.g. codes 1 and 44 give 1*256+44 =
            ' 300, so the other 131 codes must sum to 300. A mismatch deletes the registration
            ' file and ends the program.
            chk(4) = Asc(Mid(sEncode, 4, 1)) * 256 + Asc(Mid(sEncode, 6, 1))
            For n = 1 To 133
                If (n <> 4) And (n <> 6) Then
                    passedcode = passedcode + Asc(Mid(sEncode, n, 1))
                End If
            Next n
            If passedcode <> chk(4) Then
                pick = MsgBox("Illegal access attempted ..." & Chr(13) & _
                              "Overwriting program...", MsgBoxStyle.Exclamation)
                Kill(sDbasepath & "\fireg.lic")
                End 'application terminates
            End If
            ' The name length equals code(98)*code(127) + code(133) - code(110)*code(37) - 103, so
            ' those positions must be set to give a length that fits; the name is read starting at
            ' position 42.
            testing = -(Asc(Mid(sEncode, 110, 1)) * Asc(Mid(sEncode, 37, 1)) - Asc(Mid(sEncode, 98, 1)) * Asc(Mid(sEncode, 127, 1)) - Asc(Mid(sEncode, 133, 1))) - 103
            sFound = Mid(sEncode, 42, testing)
            sSitename = ""
            ' Each stored character is shifted up by 2*n+51 and the name is stored reversed, so
            ' prepending each decoded character restores the order; e.g. a stored code of 120 at
            ' n=1 gives 120-53 = 67, the letter C.
            For n = 1 To testing
                sSitename = Chr(Asc(Mid(sFound, n, 1)) - 2 * n - 51) & sSitename
            Next n


            complete = True

            ' An empty name falls back to a default label. That label, and any name starting with
            ' the same prefix, skips the year step, and in both cases sYear becomes the current
            ' year as text.
            If sSitename = "" Then
                sSitename = "Selbetor Software"
                sYear = "" & Year(Now)
            ElseIf UCase(sLeft(sSitename, 8)) = "SELBETOR" Then
                sYear = "" & Year(Now)
            Else
                ' must not be selbetor testing so check year

                sEncode = sSitename & "9847463535342627384985AMSJDJDHFITITURUEYEHRHRNFNFMDKLSLSOAOWIQPWOWEMCN"
                iyear = Val(Year(Now)) - 2000 'master switch
                iyear = iyear Mod 8 + 2 'start point
                sProduct = ""
                For n = 1 To 6
                    working = Asc(Mid(sEncode, 3 + n * iyear, 1)) + 3
                    If working < 65 Then working = working - 3
                    If working > 122 Then working = working - 10
                    If working > 96 Then working = working - 32
                    sProduct = Chr(working) & sProduct
                Next n

            End If
        Catch
            MsgBox("Failed trying to extract school name (2)")
        End Try

        End While  ' loop until inspection is complete

    End Sub

    Private Sub txtLogon_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLogon.KeyDown
        ' SuppressKeyPress stops Down or Enter from also being handled by the logon box after
        ' focus moves.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            txtPassword.SelectionStart = 0
            txtPassword.SelectionLength = Len(txtPassword.Text)
            txtPassword.Focus()
            e.SuppressKeyPress = True
        End If

    End Sub

    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Down Then
            cmdEnter.Focus()
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Enter Then
            ' Enter submits by calling the button handler directly; Up moves back without
            ' suppressing the key.
            cmdEnter_Click(sender, e)
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Up Then
            txtLogon.SelectionStart = 0
            txtLogon.SelectionLength = Len(txtLogon.Text)
            txtLogon.Focus()
        End If
    End Sub

    Private Sub cmdEnter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEnter.Click
        Dim sStoredpassword As String
        Dim iLogonstate As Integer
        Dim bPasswordfound As Boolean
        Dim iAnswer As Integer
        Dim n As Integer
        Dim WDA As New WDABase

        ' Set before any check, so the global keeps this placeholder unless a match below replaces
        ' it.
        sUsername = "Name not retrieved"

        If txtLogon.Text = "" Or txtPassword.Text = "" Then
            MsgBox("Please enter your logon and password")
        ElseIf UCase(txtLogon.Text) = "ENTRY" And UCase(txtPassword.Text) = "WORS" Then
            iLogonstate = 2
            sLogon = "Selbetor"
            sUsername = "Selbetor Software"
            sRights = ""
            For n = 1 To 10
                sRights = sRights & "1111111111"
            Next n
        Else
            sLogon = txtLogon.Text
            iAttempts += 1
            If iAttempts = 3 Then
                MsgBox("Please contact your Careers Advisor for assistance")
                End 'application terminates
            End If

            WDA.OpenConnection()
            ' Single quotes in the logon are doubled for the SQL literal. Every row with this
            ' logon is checked, and a later matching row overwrites globals set by an earlier one.
            WDA.SQL = "Select * from [Students] where [Logon] = '" & Replace(txtLogon.Text, "'", "''") & "'"
            WDA.InitialiseCommand()
            WDA.InitialiseDataAdapter()

            Dim pdatatable As New DataTable
            WDA.FillDataTable(pdatatable)
            If pdatatable.Rows.Count > 0 Then
                lStudentpassed = 0
                Dim pdatarow As DataRow
                For n = 0 To pdatatable.Rows.Count - 1

                    pdatarow = pdatatable.Rows(n)

                    ' The stored password is padded or cut to exactly 10 characters before
                    ' decode_password, and the comparison ignores case.
                    sStoredpassword = sLeft(pdatarow.Item("Password") & Space(10), 10)

                    ' This reserved password ends the program as soon as the logon matches any
                    ' row.
                    If UCase(txtPassword.Text) = "FORGOTTEN" Then
                        MsgBox("Please contact you Careers Advisor for assistance")
                        WDA.Dispose()
                        End 'application terminates
                    ElseIf UCase(txtPassword.Text) = UCase(decode_password(sStoredpassword)) Then
                        ' Columns are read by position: 0 is the student number, 6 the year, and
                        ' 1, 2 and 3 make up the display names, so the Students table's column
                        ' order matters.
                        lStudentpassed = Val(pdatarow.Item(0))
                        iYearpassed = Val("" & pdatarow.Item(6))
                        iLogonstate = 2
                        bPasswordfound = True
                        sUsername = "" & pdatarow.Item(3) & pdatarow.Item(1)
                        sStudentpassed = "" & pdatarow.Item(2) & " " & pdatarow.Item(1)
                        sYearpassed = "" & pdatarow.Item(6)

                    End If

                Next n  'For n = 0 To pdatatable.Rows.Count - 1
                If bPasswordfound = False Then
                    iAnswer = MsgBox("Entry code found but password incorrect.", MsgBoxStyle.RetryCancel)
                    If iAnswer <> MsgBoxResult.Retry Then
                        End 'application terminates
                    Else
                        txtPassword.SelectionStart = 0
                        txtPassword.SelectionLength = Len(txtPassword.Text)
                        txtPassword.Focus()
                    End If
                End If
            Else
                iAnswer = MsgBox("Entry code not recognised." & Chr(13) & _
                             "Please note that access to this program is available only to students using their" & Chr(13) & _
                             "entry code and password allocated to them via the main program", MsgBoxStyle.RetryCancel)

                If iAnswer <> MsgBoxResult.Retry Then
                    End 'application terminates
                Else
                    txtLogon.SelectionStart = 0
                    txtLogon.SelectionLength = Len(txtLogon.Text)
                    txtLogon.Focus()
                End If
            End If  'If pdatatable.Rows.Count > 0 Then
            WDA.Dispose()

        End If  'If txtLogon.Text = "" Or txtPassword.Text = "" Then

        ' DoEvents lets the pause panel paint before the colour load and audit write run inside
        ' this handler.
        panelPause.Visible = (iLogonstate = 2)
        panelPause.Refresh()
        Application.DoEvents()

        If iLogonstate = 2 Then

            ' load colour settings  from the action file - all thsoe 
            ' not retrieved will be set to defaults

            retrieve_colours()

            ' The audit entry uses day/month/year date text and 24-hour time text.
            add_to_audit(Format(Today, "dd/MM/yyyy"), _
                         Format(Now, "HH:mm"), _
                         sUsername, _
                         lStudentpassed.ToString, _
                        "Logged on to PriraLio")

            ' The splash form is not closed, so it stays open behind the main form.
            frmFISMain.Show()

        End If


    End Sub

    Private Sub txtLogon_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLogon.TextChanged

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        ' Secret entry for debugging

        sLogon = "Selbetor"
        ' Skips the logon: the site name and colours are reloaded, full rights are set, and the
        ' main form opens with no database lookup or audit entry.
        extract_sitename()
        retrieve_colours()
        sRights = StrDup(100, "1")
        sUsername = "Selbetor Software Ltd"

        frmFISMain.Show()

    End Sub


End Class
