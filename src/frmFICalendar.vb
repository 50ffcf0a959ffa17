Public Class frmFICalendar

    Private Sub frmFICalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        load_events()

    End Sub
    ' The events dated today or later, soonest first.
    Private Sub load_events()

        With grdEvents
            .Cols = 3
            .Rows = 1
            .Column(0).Width = 0
            .Column(1).Width = 90
            .Cell(0, 1).Text = "Date"
            .Cell(0, 2).Text = "Event"
            .ExtendLastCol = True
            .DisplayFocusRect = False
        End With

        Dim WDA As New WDABase
        WDA.OpenConnection()
        WDA.SQL = "Select [Date], [Event] from [Calendar] where [Date] >= ? order by [Date]"
        WDA.InitialiseCommand()
        WDA.Command.Parameters.AddWithValue("Date", Today)
        WDA.InitialiseDataAdapter()
        Dim dt As New DataTable
        WDA.FillDataTable(dt)

        Dim i As Integer
        grdEvents.Rows = dt.Rows.Count + 1
        For i = 0 To dt.Rows.Count - 1
            grdEvents.Cell(i + 1, 1).Text = Format(dt.Rows(i).Item(0), "dd/MM/yyyy")
            grdEvents.Cell(i + 1, 2).Text = "" & dt.Rows(i).Item(1)
        Next

        dt.Dispose()
        WDA.Dispose()

    End Sub
End Class
