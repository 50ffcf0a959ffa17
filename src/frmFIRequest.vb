''' <summary>
''' Lists staff from the Users table in a grid and saves a message addressed to the chosen one into
''' the Messages table. Loading rebuilds the grid with a hidden RecordID column beside a visible
''' name column. Clicking a row copies its ID and name into lblCode and lblWho. Sending needs both
''' lblCode and txtMessage to be non-empty, and stores the current time as text with sStudentpassed
''' and sYearpassed.
''' </summary>
Public Class frmFIRequest

    Private Sub frmFIRequest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        load_users()

    End Sub
    Private Sub load_users()

        setup_grdStaff()
        ' Keeps only the header row, so rows from a previous load are dropped.
        grdStaff.Rows = 1

        Dim WDA As New WDABase
        WDA.OpenConnection()
        WDA.SQL = "Select * from [Users] order by [User_name]"
        WDA.InitialiseCommand()
        WDA.InitialiseDataAdapter()
        Dim dt As New DataTable
        WDA.FillDataTable(dt)

        If dt.Rows.Count > 0 Then
            Dim i As Integer
            Dim j As Integer
            For i = 0 To dt.Rows.Count - 1
                ' Rows with a blank fifth column are skipped; prefixing an empty string turns
                ' DBNull into text before Trim.
                If Trim("" & dt.Rows(i).Item(4)) <> "" Then
                    j += 1
                    ' j counts kept users from 1, so the grid grows one row at a time; the third
                    ' kept user needs 4 rows, header included.
                    If j + 1 > grdStaff.Rows Then
                        grdStaff.Rows = grdStaff.Rows + 1
                    End If
                    grdStaff.Cell(j, 0).Text = dt.Rows(i).Item(0).ToString
                    grdStaff.Cell(j, 1).Text = "" & dt.Rows(i).Item(4)
                End If
            Next
        End If

        dt.Dispose()
        WDA.Dispose()

    End Sub

    Private Sub setup_grdStaff()

        With grdStaff
            .Range(0, 0, .Rows - 1, .Cols - 1).ClearAll()
            .Cols = 2
            ' Zero width hides the ID while grdStaff_Click can still read it.
            .Column(0).Width = 0
            .Column(1).Width = 100

            .Cell(0, 0).Text = "RecordID"
            .Cell(0, 1).Text = "Staff Member"

            .ExtendLastCol = True
            .DisplayFocusRect = False
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If lblCode.Text = "" Then
            MsgBox("Please select a teacher before sending a message")
            Exit Sub

        End If
        If txtMessage.Text = "" Then
            MsgBox("Please type in a message before sending")
            Exit Sub
        End If

        Dim WDA As New WDABase
        WDA.OpenConnection()
        ' The placeholders are positional, so parameters must be added in this column order.
        WDA.SQL = "INSERT INTO [Messages] ([Date], [Student], [Year], [Teacher], [Message]) VALUES (?,?,?,?,?)"
        WDA.InitialiseCommand()
        WDA.Command.Parameters.AddWithValue("Date", Now.ToString)
        WDA.Command.Parameters.AddWithValue("Student", sStudentpassed)
        WDA.Command.Parameters.AddWithValue("Year", sYearpassed)
        WDA.Command.Parameters.AddWithValue("Teacher", lblCode.Text)
        WDA.Command.Parameters.AddWithValue("Message", txtMessage.Text)
        WDA.Command.ExecuteNonQuery()
        WDA.Dispose()

        MsgBox("Message sent")

    End Sub

    Private Sub grdStaff_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles grdStaff.Click

        ' Only the first selected row is used.
        Dim j As Integer = grdStaff.Selection.FirstRow
        lblCode.Text = grdStaff.Cell(j, 0).Text
        lblWho.Text = grdStaff.Cell(j, 1).Text

    End Sub
End Class
