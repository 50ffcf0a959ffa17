Imports System.Data.OleDb

Public Class WDABaseTests

    ''' <summary>
    ''' Blanks both shared detail arrays, so values left by earlier tests are not written by
    ''' save_student or save_appointment.
    ''' </summary>
    Private Shared Sub ClearDetails()
        For i As Integer = 0 To UBound(sDetails)
            sDetails(i) = ""
        Next
        For i As Integer = 0 To UBound(sAppDetails)
            sAppDetails(i) = ""
        Next
    End Sub

    <Fact>
    Public Sub Fill_reads_a_query_into_a_table_or_into_a_named_table_of_a_data_set()
        ' WDABase uses the globals that TestDatabase set, so it works on this test's fi.mdb.
        Using db As New TestDatabase, WDA As New WDABase
            ' The order here is to open the connection, set SQL, then build the command with
            ' InitialiseCommand, so that the parameters have a command to attach to.
            WDA.OpenConnection()
            WDA.SQL = "Select [ID], [Family name] from [Students] where [Logon] = ?"
            WDA.InitialiseCommand()
            ' OleDb parameters are positional and fill the question marks in order; the name only
            ' labels the parameter.
            WDA.AddParameter("Logon", OleDbType.VarChar, 30, "oconnor")
            Dim dt As New DataTable
            WDA.FillDataTable(dt)
            ' IDs come back as 64-bit integers from this database, hence 2L.
            Assert.Equal(New Object() {2L, "O'Connor"}, dt.Rows.Cast(Of DataRow).Single().ItemArray)

            ' Only SQL changes here, with no new InitialiseCommand, and FillDataSet still runs the
            ' new text.
            WDA.SQL = "Select * from [Users] order by [User_name]"
            Dim ds As New DataSet
            WDA.FillDataSet(ds, "Staff")
            ' FillDataSet stores the rows under the table name it is given, "Staff", not under the
            ' source table's name.
            Assert.Equal({"admin", "jpatel", "mwilson"}, ds.Tables("Staff").Rows.Cast(Of DataRow).Select(Function(r) r("User_name")))
        End Using
    End Sub

    <Fact>
    Public Sub ExecuteStoredProcedure_runs_the_statement_in_Command_on_its_own_connection()
        Using db As New TestDatabase, WDA As New WDABase
            ' There is no OpenConnection call here, because ExecuteStoredProcedure opens its own
            ' connection.
            WDA.SQL = "UPDATE [Students] SET [Class] = ? WHERE [Yearlevel] = ?"
            WDA.InitialiseCommand()
            WDA.AddParameter("Class", OleDbType.VarChar, 6, "10XY")
            WDA.AddParameter("Yearlevel", OleDbType.VarChar, 2, "10")

            ' The result is the number of rows affected; only one sample student is in year level
            ' 10.
            Assert.Equal(1, WDA.ExecuteStoredProcedure())
            Assert.Equal("10XY", db.Query("SELECT [Class] FROM [Students] WHERE [ID] = 1").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub One_field_of_a_student_is_read_by_position_and_saved_by_name()
        Using db As New TestDatabase
            ' Separate instances for the save and the read, each disposed before the next starts.
            Using WDA As New WDABase
                WDA.save_student_text_data(2, "[Email]", "jim@school.nz")
            End Using
            Using WDA As New WDABase
                ' Field 1 of the record is read by position and here holds the family name.
                Assert.Equal("O'Connor", WDA.retrieve_student_data(2, 1))
            End Using
            Assert.Equal("jim@school.nz", db.Query("SELECT [Email] FROM [Students] WHERE [ID] = 2").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub A_new_student_gets_a_logon_and_password_when_entry_allocate_is_set()
        Using db As New TestDatabase, WDA As New WDABase
            ' This setting makes save_student create a logon and password for a new student.
            db.Execute("INSERT INTO [Defaults] VALUES ('Entry allocate', 'True')")
            ClearDetails()
            ' Only the indexes behind the listed columns are set: 1 is the SMS number, 2 the
            ' family name, 5 the first names and 9 the year level.
            sDetails(1) = "10003"
            sDetails(2) = "Te Rangi-O'Neil"
            sDetails(5) = "Mereana"
            sDetails(9) = "9"
            ' A negative record ID marks a new student; save_student replaces it with the new
            ' row's ID and also puts that ID into sDetails(0).
            Dim lRecid As Long = -999

            WDA.save_student(lRecid, "[SMS Number],[Family name],[First names],[Yearlevel],[Logon],[Password],[Changed]")

            Dim row As DataRow = db.Query("SELECT * FROM [Students] WHERE [SMS Number] = '10003'").Rows(0)
            Assert.Equal(row("ID"), lRecid)
            Assert.Equal(lRecid.ToString, sDetails(0))
            ' The logon is made from the family name with spaces, hyphens and apostrophes dropped:
            ' "Te Rangi-O'Neil" becomes "TeRangiONeil". Changed is set to 1.
            Assert.Equal(New Object() {"Te Rangi-O'Neil", "Mereana", "9", "TeRangiONeil", 1L}, {row("Family name"), row("First names"), row("Yearlevel"), row("Logon"), row("Changed")})
            ' The generated password decodes to exactly four digits.
            Assert.Matches("^[0-9]{4}$", decode_password(row("Password")))
        End Using
    End Sub

    <Fact>
    Public Sub An_existing_student_is_updated_by_ID_with_the_values_as_written()
        Using db As New TestDatabase, WDA As New WDABase
            ClearDetails()
            sDetails(1) = "10002"
            sDetails(2) = "O'Connor-Reid"
            sDetails(5) = "Class"
            ' Indexes 185 and 190 feed the Yr14opts and Docphone columns.
            sDetails(185) = "Year 14 options"
            sDetails(190) = "09 555 0199"

            ' Only the columns in the list are written, and the record is chosen by its ID.
            WDA.save_student(2, "[Family name],[First names],[Yr14opts],[Docphone]")

            Assert.Equal(New Object() {"O'Connor-Reid", "Class", "Year 14 options", "09 555 0199", 1L}, db.Query("SELECT [Family name], [First names], [Yr14opts], [Docphone], [Changed] FROM [Students] WHERE [ID] = 2").Rows(0).ItemArray)
            ' Other students are left as they were: student 1 keeps its first names, and its
            ' Changed stays 0.
            Assert.Equal(New Object() {"Aroha Mere", 0L}, db.Query("SELECT [First names], [Changed] FROM [Students] WHERE [ID] = 1").Rows(0).ItemArray)

            ' A new SMS number, and a double quote in what the student typed.
            sDetails(1) = "10009"
            sDetails(4) = "Jim ""JJ"""
            Using WDA2 As New WDABase
                ' The update is keyed on ID, so the SMS number itself can be changed; index 4
                ' feeds the preferred name.
                WDA2.save_student(2, "[SMS Number],[Preferred name]")
            End Using
            Assert.Equal(New Object() {"10009", "Jim ""JJ"""}, db.Query("SELECT [SMS Number], [Preferred name] FROM [Students] WHERE [ID] = 2").Rows(0).ItemArray)
        End Using
    End Sub

    <Fact>
    Public Sub An_appointment_is_made_then_updated_and_deleted()
        Using db As New TestDatabase
            ClearDetails()
            ' Indexes 1 to 4 hold the date, time, student name and student ID.
            sAppDetails(1) = "20/12/2026"
            sAppDetails(2) = "10:30"
            sAppDetails(3) = "Jim O'Connor"
            sAppDetails(4) = "2"
            sAppDetails(5) = "15/12/2026"
            ' sAppuser is written to the User column, and its apostrophe must survive the quoting.
            sAppuser = "m.o'brien"
            Dim lRecid As Long = 0
            Using WDA As New WDABase
                ' A record ID of 0 makes a new appointment, and the new ID is written back into
                ' lRecid; both completion flags come out True here.
                WDA.save_appointment(lRecid, "")
            End Using
            Assert.Equal(New Object() {lRecid, "Jim O'Connor", 2L, True, True, "m.o'brien"}, db.Query("SELECT [ID], [Student], [Student_ID], [Before_complete], [After_complete], [User] FROM [Appointments]").Rows(0).ItemArray)

            ' A new date and time, and an apostrophe and double quotes in the text.
            sAppDetails(1) = "21/12/2026"
            sAppDetails(2) = "11:00"
            sAppDetails(6) = "Subject choices for ""Year 12"""
            ' Indexes 9 and 13 feed Before_complete and After_complete from the texts "False" and
            ' "True".
            sAppDetails(9) = "False"
            sAppDetails(13) = "True"
            Using WDA As New WDABase
                WDA.save_appointment(lRecid, "[Student],[Appointment_date],[Appointment_time],[Purpose],[Before_complete],[After_complete]")
            End Using
            Assert.Equal(New Object() {"Jim O'Connor", "21/12/2026", "11:00", "Subject choices for ""Year 12""", False, True}, db.Query("SELECT [Student], [Appointment_date], [Appointment_time], [Purpose], [Before_complete], [After_complete] FROM [Appointments]").Rows(0).ItemArray)

            Using WDA As New WDABase
                ' Deletes by record ID, using its own instance like the save calls above.
                WDA.delete_appointment(lRecid)
            End Using
            Assert.Empty(db.Query("SELECT * FROM [Appointments]").Rows)
        End Using
    End Sub

    <Fact>
    Public Sub A_student_is_deleted()
        Using db As New TestDatabase, WDA As New WDABase
            WDA.delete_student(2)
            ' Only student 1 remains.
            Assert.Equal({1L}, db.Query("SELECT [ID] FROM [Students]").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        End Using
    End Sub

    <Fact>
    Public Sub A_failing_statement_or_a_missing_database_raises_WDABases_own_exception()
        Using db As New TestDatabase
            Using WDA As New WDABase
                WDA.OpenConnection()
                WDA.SQL = "Select * from [Nowhere]"
                ' WDABase raises a plain Exception, whose message still names the table that does
                ' not exist.
                Dim ex As Exception = Assert.Throws(Of Exception)(Sub() WDA.FillDataTable(New DataTable))
                Assert.Contains("Nowhere", ex.Message)
            End Using

            ' Pointing dbname at a file that does not exist must fail on open and must not create
            ' the file.
            dbname = db.Folder & "\missing.mdb"
            Using WDA As New WDABase
                Assert.Throws(Of Exception)(Sub() WDA.OpenConnection())
            End Using
            Assert.False(File.Exists(Path.Combine(db.Folder, "missing.mdb")))
        End Using
    End Sub
End Class
