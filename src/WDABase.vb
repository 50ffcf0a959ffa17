Option Explicit On 
Imports System.Data
Imports System.Data.OleDb
Public Class WDABase
    Implements IDisposable

    ''' <summary>
    ''' Holds the command text that InitialiseCommand reads. Assigning a new value has no effect on
    ''' a Command that already exists; it is used only by the next Command built after the field has
    ''' gone back to Nothing.
    ''' </summary>
    Public SQL As String
    ''' <summary>
    ''' Created closed when each instance is constructed. The Jet OLE DB 4.0 provider string is
    ''' joined with dbname at that moment, so a later change to dbname does not reach an instance
    ''' that already exists.
    ''' </summary>
    Public Connection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbname & ";Jet OLEDB:database Password=<database-password>;")
    ''' <summary>
    ''' Shared by InitialiseCommand, AddParameter, the Fill methods and every ExecuteNonQuery call.
    ''' While it is not Nothing, InitialiseCommand reuses it together with its command text and any
    ''' parameters already added.
    ''' </summary>
    Public Command As OleDb.OleDbCommand
    ''' <summary>
    ''' Built fresh by InitialiseDataAdapter around the current Command. The Fill methods dispose it
    ''' and set it back to Nothing afterwards.
    ''' </summary>
    Public DataAdapter As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Within this class it is only closed and released, by Dispose, if a caller has assigned one.
    ''' </summary>
    Public DataReader As OleDb.OleDbDataReader
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Private Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then

            If disposing Then

                ' Dispose of data reader if required

                If DataReader IsNot Nothing Then

                    ' The reader is closed before the connection, because an open reader keeps its
                    ' connection busy until it is closed.
                    DataReader.Close()
                    DataReader = Nothing

                End If

                ' Dispose of data adapter if required

                If DataAdapter IsNot Nothing Then

                    DataAdapter.Dispose()
                    DataAdapter = Nothing

                End If

                ' Dispose of command if required

                If Command IsNot Nothing Then

                    Command.Dispose()
                    Command = Nothing

                End If

                ' Dispose of connection if required

                If Connection IsNot Nothing Then

                    ' Close comes before Dispose. Closing a connection that is already closed
                    ' raises no error, so this works whether or not a method left it open.
                    Connection.Close()
                    Connection.Dispose()
                    ' With the field set to Nothing, a later OpenConnection on this instance
                    ' raises NullReferenceException rather than reaching a disposed connection.
                    Connection = Nothing

                End If

            End If

        End If
    End Sub
    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
        ' Tells the garbage collector to skip finalization for this instance once it has been
        ' disposed explicitly.
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Opens Connection and rewraps OLE DB and invalid-operation failures as a plain Exception.
    ''' Opening a connection that is already open raises InvalidOperationException, so every call
    ''' must be matched by CloseConnection before the next open on the same instance.
    ''' </summary>
    Public Sub OpenConnection()

        Try

            Connection.Open()

        Catch oException As OleDb.OleDbException

            ' The new Exception carries the original's message and its InnerException, not the
            ' original exception itself. Callers therefore lose the OleDbException type, its
            ' Errors collection and its stack trace.
            Throw New Exception(oException.Message, oException.InnerException)

        Catch oException As InvalidOperationException

            Throw New Exception(oException.Message, oException.InnerException)

        End Try

    End Sub
    ''' <summary>
    ''' Closes without checking the state first. Because closing an already closed connection is
    ''' allowed, Finally blocks can call this unconditionally.
    ''' </summary>
    Public Sub CloseConnection()

        Connection.Close()

    End Sub
    ''' <summary>
    ''' Builds Command from SQL and Connection only when Command is Nothing; an existing one is left
    ''' untouched. A caller can therefore build the command, add parameters and then call a Fill
    ''' method, which reuses that command with its parameters.
    ''' </summary>
    Public Sub InitialiseCommand()

        If Command Is Nothing Then

            Try

                Command = New OleDb.OleDbCommand(SQL, Connection)

                ' SQL runs as text only when its upper-cased form starts with SELECT, INSERT,
                ' UPDATE or DELETE followed by a space. Anything else is sent as a stored
                ' procedure name, including text with leading spaces or a line break after the
                ' keyword. For example, "Select * FROM [Students]" tests as "SELECT * FROM
                ' [STUDENTS]" and runs as text. A Nothing SQL makes ToUpper raise
                ' NullReferenceException, which this Catch does not handle.
                If (Not SQL.ToUpper.StartsWith("SELECT ") And Not SQL.ToUpper.StartsWith("INSERT ") And Not SQL.ToUpper.StartsWith("UPDATE ") And Not SQL.ToUpper.StartsWith("DELETE ")) Then
                    Command.CommandType = CommandType.StoredProcedure
                Else
                    Command.CommandType = CommandType.Text
                End If

            Catch oException As OleDb.OleDbException

                ' Only OleDbException is rewrapped; every other exception type passes through
                ' unchanged.
                Throw New Exception(oException.Message, oException.InnerException)

            End Try

        End If

    End Sub
    ''' <summary>
    ''' Requires Command to exist, so InitialiseCommand must run first. Parameters keep the order in
    ''' which they are added, and OLE DB uses that order to match them to the ? marks.
    ''' </summary>
    Public Sub AddParameter(ByVal Name As String, ByVal Type As OleDbType, ByVal Size As Integer, ByVal Value As Object)

        Try

            ' Parameters.Add returns the new parameter, so its Value is set in the same statement.
            Command.Parameters.Add(Name, Type, Size).Value = Value

        Catch oException As OleDb.OleDbException

            Throw New Exception(oException.Message, oException.InnerException)

        End Try

    End Sub
    ''' <summary>
    ''' Replaces DataAdapter with a new adapter whose SelectCommand is the current Command. An
    ''' adapter already held in the field is not disposed here.
    ''' </summary>
    Public Sub InitialiseDataAdapter()


        Try

            DataAdapter = New OleDb.OleDbDataAdapter
            DataAdapter.SelectCommand = Command

        Catch oException As OleDb.OleDbException

            Throw New Exception(oException.Message, oException.InnerException)

        End Try

    End Sub

    ''' <summary>
    ''' Runs the current SQL as a query and loads the rows into the table named TableName inside
    ''' oDataSet. Fill creates that table if the data set does not already have it.
    ''' </summary>
    Public Sub FillDataSet(ByRef oDataSet As DataSet, ByVal TableName As String)

        Try

            InitialiseCommand()
            InitialiseDataAdapter()

            ' Fill opens Connection itself when it is closed and closes it again afterwards. If
            ' the caller has already opened it, Fill leaves it open.
            DataAdapter.Fill(oDataSet, TableName)

        Catch oException As OleDb.OleDbException

            Throw New Exception(oException.Message, oException.InnerException)

        Finally

            ' Clearing Command and DataAdapter here lets the next InitialiseCommand on this
            ' instance pick up a new SQL. It also drops any parameters the caller added, and it
            ' runs even when Fill fails.
            Command.Dispose()
            Command = Nothing
            DataAdapter.Dispose()
            DataAdapter = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same sequence as FillDataSet but loads a caller-supplied DataTable. The rows are
    ''' added to whatever the table already holds.
    ''' </summary>
    Public Sub FillDataTable(ByRef oDataTable As DataTable)

        Try

            InitialiseCommand()
            InitialiseDataAdapter()

            DataAdapter.Fill(oDataTable)

        Catch oException As OleDb.OleDbException

            Throw New Exception(oException.Message, oException.InnerException)

        Finally

            Command.Dispose()
            Command = Nothing
            DataAdapter.Dispose()
            DataAdapter = Nothing

        End Try

    End Sub
    ''' <summary>
    ''' Runs whatever Command already holds, so the caller must have set SQL, called
    ''' InitialiseCommand and added any parameters. Command is not cleared afterwards. It returns
    ''' the count from ExecuteNonQuery, which is -1 for statements other than INSERT, UPDATE and
    ''' DELETE.
    ''' </summary>
    Public Function ExecuteStoredProcedure() As Integer

        Dim NoOfRecords As Integer

        Try

            'It is up to the called sub
            'to set the CommandText of the Command object

            OpenConnection()

            ' Opening happens inside the Try, so a failed open still reaches the Finally, where
            ' closing an unopened connection raises no error.
            NoOfRecords = Command.ExecuteNonQuery()

        Catch oException As OleDb.OleDbException

            Throw New Exception(oException.Message, oException.InnerException)

        Finally

            ' The connection is closed on both the success and failure paths; on failure,
            ' NoOfRecords is never returned.
            CloseConnection()

        End Try

        Return NoOfRecords

    End Function
    ''' <summary>
    ''' Deletes the [Students] row whose [ID] equals lRec. The ID text comes from Long.ToString, so
    ''' only digits and a minus sign reach the statement.
    ''' </summary>
    Public Sub delete_student(ByVal lRec As Long)

        SQL = "DELETE * FROM [Students] WHERE [ID] = " & lRec.ToString

        InitialiseCommand()
        ' The open happens outside the Try, so a failed open leaves before anything is executed
        ' and there is nothing to close.
        OpenConnection()

        Try
            Command.ExecuteNonQuery()
        Finally
            CloseConnection()
        End Try

    End Sub
    ''' <summary>
    ''' Returns column iField of the first [Students] row with [ID] lRec, as text, or an empty
    ''' string when no row matches. iField is a zero-based position in the table's column order, and
    ''' a position past the last column raises an exception.
    ''' </summary>
    Public Function retrieve_student_data(ByVal lRec As Long, ByVal iField As Integer) As String

        Dim Dt_Data As DataTable

        retrieve_student_data = ""

        SQL = "Select * FROM [Students] WHERE [ID] = " & lRec.ToString
        ' Because the connection is already open during FillDataTable, Fill leaves it open, and
        ' the CloseConnection below closes it on the normal path.
        OpenConnection()

        Dt_Data = New DataTable
        FillDataTable(Dt_Data)

        If Dt_Data.Rows.Count > 0 Then
            ' Prefixing "" keeps the result a String. ToString on a DBNull gives an empty string,
            ' so a null column also comes back as "".
            retrieve_student_data = "" & Dt_Data.Rows(0).Item(iField).ToString

        End If

        CloseConnection()

    End Function
    ''' <summary>
    ''' Sets one column, named by sField exactly as given (for example "[Email]"), to sText on the
    ''' row with [ID] lRec. The column name and the ID become part of the statement text, while the
    ''' value is passed as the single ? parameter.
    ''' </summary>
    Public Sub save_student_text_data(ByVal lRec As Long, ByVal sField As String, ByVal sText As String)

        SQL = "UPDATE [Students] SET " & sField & " = ? WHERE [ID] = " & lRec

        InitialiseCommand()
        ' OLE DB ignores the parameter name and binds by position. The "" & sText form turns a
        ' Nothing value into an empty string.
        Command.Parameters.AddWithValue(sField, "" & sText)

        OpenConnection()

        Try
            Command.ExecuteNonQuery()
        Finally
            CloseConnection()
        End Try

    End Sub
    ''' <summary>
    ''' Inserts a new [Students] row when lRecid is -999 and otherwise updates the row whose [ID] is
    ''' lRecid. sFieldsin is a comma-separated list of bracketed column names, and each column's
    ''' value comes from the shared sDetails array at a fixed index. After an insert, lRecid (passed
    ''' by reference) and sDetails(0) receive the new row's ID when it can be found.
    ''' </summary>
    Public Sub save_student(ByRef lRecid As Long, ByVal sFieldsin As String)

        Dim bEntryallocate As Boolean
        Dim bNewrecord As Boolean
        Dim i As Integer

        ' Only the text "True" from get_default turns on automatic logon and password creation;
        ' any other value leaves them alone.
        If get_default("Entry allocate") = "True" Then
            bEntryallocate = True
        Else
            bEntryallocate = False
        End If

        ' -999 marks a record that has not been saved yet; any other value is treated as an
        ' existing [ID].
        If lRecid = -999 Then
            'New student record
            bNewrecord = True

            ' This working copy is consumed by the first loop. sFieldsin itself is walked again
            ' afterwards to add the parameters in the same name order.
            Dim sFields As String = sFieldsin
            Dim sLogon As String = ""
            Dim spin As String = ""

            Dim pos As Integer
            Dim sTempString As String
            Dim sList As String
            Dim sParamList As String
            Dim sPassword As String

            If bEntryallocate = True Then

                'Create Logon from family and given name

                For i = 1 To Len(sDetails(2))
                    ' Spaces, hyphens and apostrophes are dropped from sDetails(2) one character
                    ' at a time, so "Van der Berg" gives "VanderBerg". Only sDetails(2) is read
                    ' here.
                    If Mid$(sDetails(2), i, 1) <> " " And Mid$(sDetails(2), i, 1) <> "-" And Mid$(sDetails(2), i, 1) <> "'" Then
                        sLogon = sLogon & Mid$(sDetails(2), i, 1)
                    End If
                Next

                'Get random pin number

                spin = get_pin()

                'Generate password from pin

                Dim bNULL As Boolean
                sPassword = ""
                ' sPassword is cleared before encode_password, and whatever it holds after the
                ' call is stored as the new password in sDetails(24).
                encode_password(spin, sPassword, bNULL)

                ' The logon is padded with 30 spaces, cut to 30 by sLeft and trimmed. The cases
                ' below then read it from sDetails(23) when [Logon] is in the field list.
                sDetails(23) = Trim(sLeft(sLogon & Space(30), 30))
                sDetails(24) = sPassword

            End If

            'Construct parameter list string

            sParamList = "("

            'Construct field names list

            sList = ""

            ' Each comma found adds one ? and moves one name into sList, and the name after the
            ' last comma is added after the loop. For "[Family name],[Email],[Changed]" the loop
            ' runs twice, giving "(?,?,?)" and three column names.
            pos = InStr(sFields, ",")

            Do Until pos = 0

                sParamList = sParamList & "?,"

                'Build list of field names

                sList = sList & sLeft(sFields, pos - 1) & ","

                'Remove the field added to field name list from field list

                sFields = sRight(sFields, Len(sFields) - pos)

                'Get next field name in the field list

                pos = InStr(sFields, ",")

            Loop

            ' The closing "?)" supplies the mark for the final name, so there is always one more ?
            ' than there are commas in sFieldsin. An empty sFieldsin still yields "(?)".
            sParamList = sParamList & "?)"

            'Add last field to field list

            sList = sList & sFields

            'Add the new record data

            SQL = "INSERT INTO [Students] (" & sList & ") VALUES " & sParamList

            ' The INSERT text is fixed before any parameter is added. The loop below must
            ' therefore add exactly one parameter per name, in the same order the names were
            ' placed in sList.
            InitialiseCommand()

            'Add the command parameters for building the new record

            sFieldsin = sFieldsin & ","
            ' The appended comma lets InStr find the final name as well, so this loop makes one
            ' more pass than the one that built sList and visits every name.
            pos = InStr(sFieldsin, ",")
            Do Until pos = 0
                'Build list of field names
                sTempString = sLeft(sFieldsin, pos - 1)

                sFieldsin = sRight(sFieldsin, Len(sFieldsin) - pos)

                'Always make sure to specify the parameters order when creating
                'a parameterize query since the default behavio is positional and not named
                'so the order which a paramter is added to the list affects the execution's
                'paramters mapping to the query's paramters mark (?).

                'Get next field name in the field list

                Select Case sTempString
                    ' Each case maps a column name to a fixed sDetails index. A name that matches
                    ' no case already has a ? in VALUES but gets no parameter here, which leaves
                    ' the command one value short. Names must therefore match a case exactly,
                    ' brackets included.
                    Case "[Family name]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(2))
                    Case "[First names]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(5))
                    Case "[Preferred name]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(4))
                    Case "[SMS Number]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(1))
                    Case "[NSID]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(14))
                    Case "[Yearlevel]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(9))
                    Case "[Class]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(6))
                    Case "[Group]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(201))
                    Case "[Gender]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(10))
                    Case "[Date of Birth]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(13))
                    Case "[Ethnicity]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(11))
                    Case "[Home phone]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(15))
                    Case "[Cell phone]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(16))
                    Case "[Email]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(17))
                    Case "[Address1]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(18))
                    Case "[Address2]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(19))
                    Case "[Address3]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(20))
                    Case "[Address4]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(21))
                    Case "[Postcode]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(22))
                    Case "[Logon]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(23))
                    Case "[Password]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(24))
                    Case "[General_Notes]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(51))
                    Case "[Mailto]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(25))
                    Case "[CG1Name]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(167))
                    Case "[CG1Add1]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(168))
                    Case "[CG1Add2]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(169))
                    Case "[CG1Add3]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(170))
                    Case "[CG1Add4]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(171))
                    Case "[CG1Hphone]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(26))
                    Case "[CG1Wphone]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(27))
                    Case "[CG1Cphone]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(28))
                    Case "[CG1Email]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(29))
                    Case "[CG2Name]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(172))
                    Case "[CG2Add1]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(173))
                    Case "[CG2Add2]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(174))
                    Case "[CG2Add3]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(175))
                    Case "[CG2Add4]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(176))
                    Case "[CG2Hphone]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(30))
                    Case "[CG2Wphone]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(31))
                    Case "[CG2Cphone]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(32))
                    Case "[CG2Email]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(33))
                    Case "[NZQA]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(49))
                    Case "[Medical]"
                        Command.Parameters.AddWithValue(sTempString, "" & sDetails(48))
                    Case "[CG1Relat]"
                        ' choppit limits these four values to 30 characters and removes double
                        ' quotes before they are stored.
                        Command.Parameters.AddWithValue(sTempString, "" & choppit(sDetails(187), 30))
                    Case "[CG2Relat]"
                        Command.Parameters.AddWithValue(sTempString, "" & choppit(sDetails(188), 30))
                    Case "[Doctor]"
                        Command.Parameters.AddWithValue(sTempString, "" & choppit(sDetails(189), 30))
                    Case "[Docphone]"
                        Command.Parameters.AddWithValue(sTempString, "" & choppit(sDetails(190), 30))
                    ' On insert, [Changed] is always 1 regardless of what sDetails holds.
                    Case "[Changed]"
                        'No need to replace parameter value as already true the first time.
                        Command.Parameters.AddWithValue("[Changed]", 1)

                End Select
                pos = InStr(sFieldsin, ",")

            Loop

        Else

            'Existing student record

            'Change data

            Dim sTempText As String = ""
            ' Collects the values for the ? marks in sTempText, in the order add_field_value
            ' appends them.
            Dim oValues As New List(Of String)
            Dim sValue As String
            Dim pos As Integer
            Dim sTempString As String
            Dim spin As String
            Dim sLogon As String = ""
            Dim sPassword As String

            'Process logon if changed

            bNewrecord = False

            ' Logon and password generation runs only when the Entry allocate default is on;
            ' otherwise sDetails(23) and sDetails(24) are written exactly as they stand.
            If bEntryallocate = True Then

                'Only if the logon or password have not already been added to the update text
                'Then create the logon from the name and allocate a new password if required

                If sDetails(23) = "" Then
                    ' When the stored logon is empty, [Logon] and [Password] are appended to the
                    ' list unless [Logon] is already there, so the values generated below reach
                    ' the UPDATE.
                    If InStr(sFieldsin, "[Logon]") = 0 Then
                        sFieldsin = sFieldsin & ",[Logon],[Password]"
                    End If

                    'Create logon from family and given name

                    For i = 1 To Len(sDetails(2))
                        ' Applies the same character filter as the insert path, again reading only
                        ' sDetails(2).
                        If Mid$(sDetails(2), i, 1) <> " " And Mid$(sDetails(2), i, 1) <> "-" And Mid$(sDetails(2), i, 1) <> "'" Then
                            sLogon = sLogon & Mid$(sDetails(2), i, 1)
                        End If
                    Next
                    sDetails(23) = Trim(sLeft(sLogon & Space(30), 30))

                End If

                'If there is a logon but there is no password

                If sDetails(24) = "" Then

                    'Get random pin number

                    spin = get_pin()

                    'Generate password from pin
                    Dim bNULL As Boolean
                    sPassword = ""
                    encode_password(spin, sPassword, bNULL)

                    ' A new password is generated whenever sDetails(24) is empty, even if the
                    ' logon was already set. It is written to the table only if [Password] is in
                    ' the field list.
                    sDetails(24) = sPassword

                End If

            End If

            'Construct field names and values

            sFieldsin = sFieldsin & ","
            ' As in the insert path, the trailing comma lets InStr find the last name.
            pos = InStr(sFieldsin, ",")

            Do Until pos = 0

                'Build list of field names

                sTempString = sLeft(sFieldsin, pos - 1)

                'Remove the first field from the field list

                sFieldsin = sRight(sFieldsin, Len(sFieldsin) - pos)

                'Process the items appropriately depending on the field type

                Select Case sTempString

                    ' Each case appends "name = ?," to sTempText and the matching sDetails value
                    ' to oValues through add_field_value, so text and values stay in step. A name
                    ' that matches no case is skipped and adds neither text nor a value.
                    Case "[Family name]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(2))
                    Case "[First names]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(5))
                    Case "[Preferred name]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(4))
                    Case "[SMS Number]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(1))

                    Case "[NSID]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(14))
                    Case "[Yearlevel]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(9))
                    Case "[Class]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(6))
                    Case "[Group]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(201))

                    Case "[Gender]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(10))
                    Case "[Date of Birth]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(13))
                    Case "[Ethnicity]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(11))
                    Case "[Home phone]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(15))
                    Case "[Cell phone]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(16))
                    Case "[Email]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(17))
                    Case "[Address1]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(18))
                    Case "[Address2]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(19))
                    Case "[Address3]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(20))
                    Case "[Address4]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(21))
                    Case "[Postcode]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(22))
                    Case "[Logon]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(23))
                    Case "[Password]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(24))
                    Case "[General_Notes]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(51))
                    Case "[Interests7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(61))
                    Case "[Skills7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(62))
                    Case "[Favsubjects7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(63))
                    Case "[Bestsubjects7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(64))
                    Case "[Qualities7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(65))
                    Case "[Values7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(66))
                    Case "[Achievements7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(67))
                    Case "[Goals7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(68))
                    Case "[Ideas7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(69))
                    Case "[Interests8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(70))
                    Case "[Skills8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(71))
                    Case "[Favsubjects8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(72))
                    Case "[Bestsubjects8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(73))
                    Case "[Qualities8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(74))
                    Case "[Values8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(75))
                    Case "[Achievements8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(76))
                    Case "[Goals8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(77))
                    Case "[Ideas8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(78))
                    Case "[Interests9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(79))
                    Case "[Skills9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(80))
                    Case "[Favsubjects9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(81))
                    Case "[Bestsubjects9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(82))
                    Case "[Qualities9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(83))
                    Case "[Values9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(84))
                    Case "[Achievements9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(85))
                    Case "[Goals9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(86))
                    Case "[Ideas9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(87))
                    Case "[Interests10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(88))
                    Case "[Skills10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(89))
                    Case "[Favsubjects10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(90))
                    Case "[Bestsubjects10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(91))
                    Case "[Qualities10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(92))
                    Case "[Values10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(93))
                    Case "[Achievements10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(94))
                    Case "[Goals10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(95))
                    Case "[Ideas10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(96))
                    Case "[Interests11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(97))
                    Case "[Skills11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(98))
                    Case "[Favsubjects11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(99))
                    Case "[Bestsubjects11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(100))
                    Case "[Qualities11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(101))
                    Case "[Values11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(102))
                    Case "[Achievements11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(103))
                    Case "[Goals11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(104))
                    Case "[Ideas11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(105))
                    Case "[Interests12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(106))
                    Case "[Skills12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(107))
                    Case "[Favsubjects12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(108))
                    Case "[Bestsubjects12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(109))
                    Case "[Qualities12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(110))
                    Case "[Values12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(111))
                    Case "[Achievements12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(112))
                    Case "[Goals12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(113))
                    Case "[Ideas12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(114))
                    Case "[Interests13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(115))
                    Case "[Skills13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(116))
                    Case "[Favsubjects13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(117))
                    Case "[Bestsubjects13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(118))
                    Case "[Qualities13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(119))
                    Case "[Values13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(120))
                    Case "[Achievements13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(121))
                    Case "[Goals13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(122))
                    Case "[Ideas13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(123))

                    Case "[Interests14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(191))
                    Case "[Skills14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(192))
                    Case "[Favsubjects14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(193))
                    Case "[Bestsubjects14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(194))
                    Case "[Qualities14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(195))
                    Case "[Values14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(196))
                    Case "[Achievements14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(197))
                    Case "[Goals14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(198))
                    Case "[Ideas14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(199))

                    Case "[Events]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(52))
                    Case "[Star]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(53))
                    Case "[Gateway]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(54))
                    Case "[Others]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(55))
                    Case "[Sensitive]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(56))
                    Case "[Yr8opts]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(161))
                    Case "[Yr9opts]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(162))
                    Case "[Yr10opts]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(163))
                    Case "[Yr11opts]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(164))
                    Case "[Yr12opts]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(165))
                    Case "[Yr13opts]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(166))
                    Case "[Yr14opts]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(185))
                    Case "[Mailto]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(25))
                    Case "[CG1Name]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(167))
                    Case "[CG1Add1]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(168))
                    Case "[CG1Add2]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(169))
                    Case "[CG1Add3]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(170))
                    Case "[CG1Add4]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(171))
                    Case "[CG1Hphone]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(26))
                    Case "[CG1Wphone]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(27))
                    Case "[CG1Cphone]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(28))
                    Case "[CG1Email]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(29))
                    Case "[CG2Name]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(172))
                    Case "[CG2Add1]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(173))
                    Case "[CG2Add2]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(174))
                    Case "[CG2Add3]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(175))
                    Case "[CG2Add4]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(176))
                    Case "[CG2Hphone]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(30))
                    Case "[CG2Wphone]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(31))
                    Case "[CG2Cphone]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(32))
                    Case "[CG2Email]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(33))
                    Case "[CGComments]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(177))
                    Case "[Date left]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(178))
                    Case "[Destination]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(179))
                    Case "[Achievements]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(180))
                    Case "[Employments]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(181))
                    Case "[Contact details]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(182))
                    Case "[Dest7]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(41))
                    Case "[Dest8]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(42))
                    Case "[Dest9]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(43))
                    Case "[Dest10]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(44))
                    Case "[Dest11]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(45))
                    Case "[Dest12]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(46))
                    Case "[Dest13]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(47))
                    Case "[Dest14]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(200))
                    Case "[NZQA]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(49))
                    Case "[Medical]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(48))
                    Case "[Changed data]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(183))
                    Case "[Experiences]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(184))
                    Case "[NCEACalc]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(186))
                    Case "[CG1Relat]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(187))
                    Case "[CG2Relat]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, sDetails(188))
                    ' [Doctor] is cut to 30 characters and has its double quotes removed, as on
                    ' insert.
                    Case "[Doctor]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, choppit(sDetails(189), 30))
                    ' Here [Docphone] is cut to 20 characters, whereas the insert path cuts it to
                    ' 30.
                    Case "[Docphone]"
                        'Text field
                        add_field_value(sTempText, oValues, sTempString, choppit(sDetails(190), 20))

                End Select

                pos = InStr(sFieldsin, ",")

            Loop

            ' [Changed] is written as a literal with no ? and no oValues entry, so parameter
            ' positions are unaffected. Because it is always appended, the SET list is never empty
            ' and always ends in a comma to strip. For example, "[Email],[Postcode]" gives
            ' "[Email] = ?,[Postcode] = ?,[Changed] = 1" with two values in oValues.
            sTempText = sTempText & "[Changed] = 1,"
            'Strip off the trailing comma

            If sRight(sTempText, 1) = "," Then sTempText = sLeft(sTempText, Len(sTempText) - 1)

            ' The [ID] ? comes last in the text, so the ID must be the last parameter added.
            SQL = "UPDATE [Students] SET " & sTempText & " WHERE [ID] = ?"

            InitialiseCommand()
            For Each sValue In oValues
                ' The names are left empty because OLE DB binds by position. Every value here is
                ' passed as a string, whatever the column type.
                Command.Parameters.AddWithValue("", sValue)
            Next
            ' lRecid is a Long, so the ID parameter goes in as a numeric value rather than text,
            ' matching the final ? in the WHERE clause.
            Command.Parameters.AddWithValue("[ID]", lRecid)


        End If

        ' Both paths arrive here with Command fully built. The statement runs once, and the
        ' connection is closed even if it fails.
        OpenConnection()

        Try
            Command.ExecuteNonQuery()
        Finally
            CloseConnection()
        End Try

        ' The insert does not return the new ID, so it is read back with a separate query.
        If bNewrecord = True Then

            'Get the record ID of the new record added

            Dim Dt_Data As DataTable
            ' A second instance gives the lookup its own connection and command, leaving this
            ' instance's Command untouched.
            Dim oTempDA As WDABase
            oTempDA = New WDABase
            oTempDA.OpenConnection()
            ' Rows are sorted by descending [ID], so the first row holds the largest [ID] among
            ' the rows with this SMS Number. If several students share that number, that largest
            ' ID is the one returned.
            oTempDA.SQL = "Select [ID] from [Students] where [SMS Number] = ? order by [ID] desc"
            ' The command is built here so the parameter can be attached. FillDataTable's own
            ' InitialiseCommand then keeps this command along with its parameter.
            oTempDA.InitialiseCommand()
            oTempDA.Command.Parameters.AddWithValue("[SMS Number]", "" & sDetails(1))
            ' FillDataTable calls InitialiseDataAdapter again, which replaces the adapter built
            ' here with a new one.
            oTempDA.InitialiseDataAdapter()

            Dt_Data = New DataTable
            ' If the lookup fails, the temporary instance is disposed, closing its connection,
            ' before the exception goes on to the caller.
            Try
                oTempDA.FillDataTable(Dt_Data)
            Catch
                oTempDA.Dispose()
                Throw
            End Try

            ' With no matching row, lRecid stays -999 and sDetails(0) is left unchanged.
            If Dt_Data.Rows.Count > 0 Then

                ' Val reads the number from the [ID] value, and CLng turns it into a Long for the
                ' caller's variable.
                lRecid = CLng(Val(Dt_Data.Rows(0).Item(0)))
                sDetails(0) = lRecid.ToString

            End If

            ' FillDataTable has already cleared Command and DataAdapter. This closes the
            ' connection opened above, and Dispose then releases it.
            oTempDA.CloseConnection()
            oTempDA.Dispose()

        End If

    End Sub
    ''' <summary>
    ''' Inserts a new [Appointments] row when lRecid is 0 and otherwise updates the row with that
    ''' [ID]. Values come from the shared sAppDetails array and sAppuser. After an insert, lRecid
    ''' (passed by reference) receives the new ID when a matching row is found.
    ''' </summary>
    Public Sub save_appointment(ByRef lRecid As Long, ByVal sFieldsin As String)

        Dim bNewAppointment As Boolean
        Dim iPos As Integer
        Dim sFieldname As String
        Dim sfieldvalue As String
        Dim oValues As New List(Of String)
        Dim sValue As String

        ' 0 marks a new appointment, whereas save_student uses -999 for a new student.
        If lRecid = 0 Then

            'New Appointment record

            bNewAppointment = True
            ' The six ? marks match the six parameters added next, in the same order.
            ' [Before_complete] and [After_complete] are set to the literal True and need no
            ' parameter.
            SQL = "INSERT INTO [Appointments] ([Student],[Student_ID],[Appointment_date],[Appointment_time],[Date_made],[Before_complete],[After_complete],[User]) VALUES (?,?,?,?,?,True,True,?)"
            InitialiseCommand()
            ' sAppDetails(3) goes to [Student] and sAppDetails(4) to [Student_ID]. The calls
            ' follow the column order of the INSERT, not the index order of sAppDetails.
            Command.Parameters.AddWithValue("[Student]", "" & sAppDetails(3))
            Command.Parameters.AddWithValue("[Student_ID]", "" & sAppDetails(4))
            Command.Parameters.AddWithValue("[Appointment_date]", "" & sAppDetails(1))
            Command.Parameters.AddWithValue("[Appointment_time]", "" & sAppDetails(2))
            Command.Parameters.AddWithValue("[Date_made]", "" & sAppDetails(5))
            Command.Parameters.AddWithValue("[User]", "" & sAppuser)

        Else

            'Existing Appointment record


            'Change data

            sfieldvalue = ""
            bNewAppointment = False

            ' The appended comma lets InStr find the final name, so every listed field is visited.
            sFieldsin = sFieldsin & ","
            iPos = InStr(sFieldsin, ",")

            Do Until iPos = 0

                'Build list of field names

                sFieldname = sLeft(sFieldsin, iPos - 1)

                'Remove the first field from the field list

                sFieldsin = sRight(sFieldsin, Len(sFieldsin) - iPos)

                'Process the items appropriately depending on the field type

                Select Case sFieldname

                    ' Every case except the two completion flags goes through add_field_value,
                    ' keeping exactly one oValues entry per ? in sfieldvalue.
                    Case "[Student]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(3))
                    Case "[Appointment_date]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(1))
                    Case "[Appointment_time]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(2))
                    Case "[Student_ID]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(4))
                    Case "[Date_made]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(5))
                    Case "[Purpose]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(6))
                    Case "[Notified]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(7))
                    Case "[Before]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(8))
                    Case "[Before_complete]"
                        'Text field
                        If sAppDetails(9) = "True" Then
                            ' The completion flags are written as True or False literals, so they
                            ' add text but no entry to oValues. Only the text "True" in
                            ' sAppDetails(9) gives True.
                            sfieldvalue = sfieldvalue & sFieldname & " = True,"
                        Else
                            sfieldvalue = sfieldvalue & sFieldname & " = False,"
                        End If
                    Case "[Details]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(10))
                    Case "[After]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(11))
                    Case "[After_date]"
                        'Text field
                        add_field_value(sfieldvalue, oValues, sFieldname, sAppDetails(12))
                    ' Uses the same literal form as [Before_complete], driven by sAppDetails(13).
                    Case "[After_complete]"
                        'Text field
                        If sAppDetails(13) = "True" Then
                            sfieldvalue = sfieldvalue & sFieldname & " = True,"
                        Else
                            sfieldvalue = sfieldvalue & sFieldname & " = False,"
                        End If
                End Select

                iPos = InStr(sFieldsin, ",")

            Loop

            'Strip off the trailing comma

            If sRight(sfieldvalue, 1) = "," Then sfieldvalue = sLeft(sfieldvalue, Len(sfieldvalue) - 1)

            ' No [ID] parameter is used here because the ID is joined into the text, so the only ?
            ' marks are those from the SET list. If no listed name matches a case, sfieldvalue
            ' stays empty and the statement has no SET items.
            SQL = "UPDATE [Appointments] SET " & sfieldvalue & " WHERE [ID] = " & lRecid
            InitialiseCommand()
            For Each sValue In oValues
                Command.Parameters.AddWithValue("", sValue)
            Next

        End If

        OpenConnection()
        Try
            Command.ExecuteNonQuery()
        Finally
            CloseConnection()
        End Try

        ' The insert does not return the new ID, so it is looked up by student, date and time.
        If bNewAppointment = True Then

            'Get the record ID of the new record added

            Dim Dt_Data As DataTable
            Dim oTempDA As WDABase
            oTempDA = New WDABase
            oTempDA.OpenConnection()
            ' There is no ORDER BY, so when several appointments share the same student, date and
            ' time, whichever row the query returns first is taken.
            oTempDA.SQL = "Select [ID] from [Appointments] where [Student_ID] = ? and [Appointment_date] = ? and [Appointment_time] = ?"
            oTempDA.InitialiseCommand()
            ' These three values are the same strings inserted above, so the lookup matches the
            ' stored text exactly.
            oTempDA.Command.Parameters.AddWithValue("[Student_ID]", "" & sAppDetails(4))
            oTempDA.Command.Parameters.AddWithValue("[Appointment_date]", "" & sAppDetails(1))
            oTempDA.Command.Parameters.AddWithValue("[Appointment_time]", "" & sAppDetails(2))
            oTempDA.InitialiseDataAdapter()

            Dt_Data = New DataTable
            Try
                oTempDA.FillDataTable(Dt_Data)
            Catch
                oTempDA.Dispose()
                Throw
            End Try

            ' Without a match, lRecid stays 0, so a later call that passes it back would insert
            ' another row.
            If Dt_Data.Rows.Count > 0 Then

                lRecid = CLng(Val(Dt_Data.Rows(0).Item(0)))

            End If

            oTempDA.CloseConnection()
            oTempDA.Dispose()

        End If

    End Sub
    ''' <summary>
    ''' Deletes the [Appointments] row whose [ID] equals lRec, built and run the same way as
    ''' delete_student.
    ''' </summary>
    Public Sub delete_appointment(ByVal lRec As Long)

        SQL = "DELETE * FROM [Appointments] WHERE [ID] = " & lRec.ToString

        InitialiseCommand()
        OpenConnection()

        Try
            Command.ExecuteNonQuery()
        Finally
            CloseConnection()
        End Try

    End Sub
    ' Adds "sFieldname = ?," to the SET text of an UPDATE, and the value for that ? to oValues.
    Private Sub add_field_value(ByRef sText As String, ByVal oValues As List(Of String), ByVal sFieldname As String, ByVal sValue As String)
        ' The ? and its value are added in the same call, so the marks in sText and the entries in
        ' oValues stay in matching order.
        sText = sText & sFieldname & " = ?,"
        ' The "" & sValue form stores a Nothing value as an empty string.
        oValues.Add("" & sValue)
    End Sub
    ''' <summary>
    ''' Fits stext into iLen characters and strips double quotes. Padding with Space(iLen) before
    ''' sLeft gives it at least iLen characters even for short or empty input, and Trim removes the
    ''' padding again.
    ''' </summary>
    Function choppit(ByVal stext As String, ByVal iLen As Integer) As String

        Dim pos As Integer
        Dim sTextOut As String

        sTextOut = Trim(sLeft(stext & Space(iLen), iLen))

        ' Quotes are removed after the cut, so the result can be shorter than iLen. With iLen 30,
        ' the text Dr "A" Lee comes out as Dr A Lee.
        pos = InStr(sTextOut, Chr(34))
        Do Until pos = 0
            sTextOut = sLeft(sTextOut, pos - 1) & sRight(sTextOut, Len(sTextOut) - pos)
            pos = InStr(sTextOut, Chr(34))
        Loop
        choppit = sTextOut

    End Function
End Class
