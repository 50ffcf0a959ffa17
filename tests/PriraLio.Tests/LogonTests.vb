Imports App = PriraLio.My.MyProject

Public Class LogonTests

    ' Starts the splash on the test's database, as the program does.
    Friend Shared Function ShowSplash(ByVal db As TestDatabase) As frmFISSplash
        ' Show runs the splash's load, which reads the cfg, so the file can be removed as soon as
        ' Show returns.
        Dim sCfg As String = StartTests.WriteCfg(db.Folder)
        App.Forms.frmFISSplash.Show()
        File.Delete(sCfg)
        Return App.Forms.frmFISSplash
    End Function

    Friend Shared Sub LogOn(ByVal splash As frmFISSplash, ByVal sLogon As String, ByVal sPassword As String)
        splash.txtLogon.Text = sLogon
        splash.txtPassword.Text = sPassword
        splash.cmdEnter.PerformClick()
    End Sub

    Private Shared Function MainIsOpen() As Boolean
        ' A main form that exists but is not visible does not count as logged on.
        Return Application.OpenForms.OfType(Of frmFISMain).Any(Function(f) f.Visible)
    End Function

    <Fact>
    Public Sub A_student_logs_on_to_the_main_window()
        Using db As New TestDatabase, boxes As New MessageBoxes
            ' The stored colour number 255 is expected below to come out as red on the main
            ' window's panel.
            db.Execute("INSERT INTO [Defaults] VALUES ('Background colour', '255')")
            LogOn(ShowSplash(db), "Tamihana", "1234")

            Assert.True(MainIsOpen())
            ' A successful logon fills the shared globals with the student's record ID, full name
            ' and year level, which later forms read.
            Assert.Equal(1, lStudentpassed)
            Assert.Equal("Aroha Mere Tamihana", sStudentpassed)
            Assert.Equal("10", sYearpassed)
            Assert.Equal(Color.Red.ToArgb, App.Forms.frmFISMain.Panel1.BackColor.ToArgb)
            ' The logon also writes one audit row with the user, the student ID and the action.
            Assert.Equal(New Object() {"ArohaTamihana", "1", "Logged on to PriraLio"}, db.Query("SELECT [User], [Student], [Action] FROM [Audit]").Rows(0).ItemArray)
        End Using
    End Sub

    <Theory>
    <InlineData("", "1234", "Please enter your logon and password")>
    <InlineData("Nobody", "1234", "Entry code not recognised.")>
    <InlineData("Tamihana", "9999", "Entry code found but password incorrect.")>
    Public Sub A_failed_logon_says_why_and_lets_the_student_retry(ByVal sLogon As String, ByVal sPassword As String, ByVal sMessage As String)
        ' Retry answers every message box, so the splash stays up for a second attempt.
        Using db As New TestDatabase, boxes As New MessageBoxes(DialogResult.Retry)
            Dim splash As frmFISSplash = ShowSplash(db)
            ' Drops any boxes that the splash showed while loading, so that only the logon's own
            ' message is counted.
            boxes.Texts.Clear()
            LogOn(splash, sLogon, sPassword)

            Assert.StartsWith(sMessage, boxes.Texts.Single())
            Assert.False(MainIsOpen())
            ' A failed logon writes nothing to the audit table.
            Assert.Empty(db.Query("SELECT * FROM [Audit]").Rows)

            ' The same splash must still accept a correct logon after the failure.
            LogOn(splash, "Tamihana", "1234")
            Assert.True(MainIsOpen())
        End Using
    End Sub

    <Fact>
    Public Sub The_master_logon_and_the_hidden_entry_open_the_main_window()
        Using db As New TestDatabase, boxes As New MessageBoxes
            Dim splash As frmFISSplash = ShowSplash(db)
            ' The fixed master logon opens the main window even though no student record matches
            ' it.
            LogOn(splash, "entry", "wors")
            Assert.True(MainIsOpen())

            ' Disposing the main window lets the second path be checked on its own; a click on
            ' this picture on the splash opens the main window with nothing typed.
            App.Forms.frmFISMain.Dispose()
            RaiseClick(splash.PictureBox3)
            Assert.True(MainIsOpen())
        End Using
    End Sub

    <Theory>
    <InlineData("1", True)>
    <InlineData("", False)>
    Public Sub The_web_sites_button_shows_only_when_student_access_2_reads_1(ByVal sAccess As String, ByVal bShown As Boolean)
        Using db As New TestDatabase, boxes As New MessageBoxes
            ' Only the exact text "1" shows the button; an empty value hides it.
            db.Execute("UPDATE [Defaults] SET [Value] = ? WHERE [Setting] = 'Student access 2'", sAccess)
            LogOn(ShowSplash(db), "Tamihana", "1234")

            Assert.Equal(bShown, App.Forms.frmFISMain.cmdWebsites.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub A_password_is_stored_encoded_and_read_back_through_its_padding()
        Dim sStored As String = ""
        Dim bNULL As Boolean
        ' encode_password returns its result through the ByRef string; the Boolean is passed in
        ' but not checked here.
        encode_password("1234", sStored, bNULL)

        Assert.Equal("BJRZ", sStored)
        ' Stored values come back padded with spaces to 10 characters, and decoding has to ignore
        ' that padding.
        Assert.Equal("1234", decode_password(sLeft(sStored & Space(10), 10)))

        encode_password("abc123XYZ789", sStored, bNULL)
        ' Longer input is cut to 10 characters, and letters come back in upper case, so
        ' "abc123XYZ789" decodes as "ABC123XYZ7".
        Assert.Equal(10, Len(sStored))
        Assert.Equal("ABC123XYZ7", decode_password(sStored))
    End Sub
End Class
