Imports App = PriraLio.My.MyProject

Public Class YourDataTests

    Private Shared Function OpenYourData() As frmPriraLios
        ' The form is reached through the main window, so it loads the student who is logged on.
        App.Forms.frmFISMain.cmdStudents.PerformClick()
        Return App.Forms.frmPriraLios
    End Function

    <Fact>
    Public Sub Your_data_shows_the_record_and_saves_what_is_typed_when_it_closes()
        Using db As New TestDatabase, boxes As New MessageBoxes
            LogonTests.LogOn(LogonTests.ShowSplash(db), "Tamihana", "1234")
            Dim frm As frmPriraLios = OpenYourData()
            Assert.Equal("Tamihana", frm.txtFamilyname.Text)
            Assert.Equal("10", frm.txtYear.Text)
            Assert.Equal("10TA", frm.txtClass.Text)
            Assert.Equal("Female", frm.cmbGender.Text)
            Assert.Equal("10001", frm.lblSMSNumber.Text)
            Assert.Equal("09 555 0101", frm.txtHomephone.Text)
            ' Interests are stored in one field with CRLF between the items, and each item is
            ' shown as its own list entry.
            Assert.Equal({"Music", "Rugby"}, frm.lstInterests10.Items.Cast(Of String))
            Assert.Equal("Nursing", frm.txtIdeas10.Text)
            ' The Year 10 button switches the tab control to that year's page.
            frm.cmdYear10.PerformClick()
            Assert.Same(frm.TabPage4, frm.TabControl1.SelectedTab)

            frm.txtFirstnames.Text = "Aroha Kim"
            frm.txtIdeas7.Text = "Vet's assistant"
            ' Moving on through the main window is what closes the form and triggers its save.
            App.Forms.frmFISMain.cmdRequest.PerformClick()

            ' The save keeps the logon and the stored encoded password as they were, and sets
            ' Changed.
            Assert.Equal(New Object() {"Aroha Kim", "Vet's assistant", "Music" & vbCrLf & "Rugby", "Tamihana", "BJRZ", 1L}, db.Query("SELECT [First names], [Ideas7], [Interests10], [Logon], [Password], [Changed] FROM [Students] WHERE [ID] = 1").Rows(0).ItemArray)
            ' The other student is untouched, which shows that the save went to the logged-on
            ' record only.
            Assert.Equal(New Object() {"James", DBNull.Value, 0L}, db.Query("SELECT [First names], [Ideas7], [Changed] FROM [Students] WHERE [ID] = 2").Rows(0).ItemArray)
            ' Reopening the form reads the saved value back.
            Assert.Equal("Aroha Kim", OpenYourData().txtFirstnames.Text)
        End Using
    End Sub

    <Fact>
    Public Sub The_master_logon_has_no_record_so_nothing_is_saved()
        Using db As New TestDatabase, boxes As New MessageBoxes
            ' A student without an SMS number, whom a save keyed on an empty one would overwrite.
            db.Execute("UPDATE [Students] SET [SMS Number] = '' WHERE [ID] = 2")
            ' Clears any student ID left by an earlier test, so the master logon starts with no
            ' student record.
            lStudentpassed = 0
            LogonTests.LogOn(LogonTests.ShowSplash(db), "entry", "wors")
            Dim frm As frmPriraLios = OpenYourData()
            ' With no record, the fields open blank.
            Assert.Equal("", frm.txtFamilyname.Text)

            frm.txtFamilyname.Text = "Nobody"
            frm.Close()
            ' Closing after typing must change no row, including the student with the empty SMS
            ' number.
            Assert.Empty(db.Query("SELECT * FROM [Students] WHERE [Changed] <> 0").Rows)
        End Using
    End Sub
End Class
