''' <summary>
''' Fills grdEvents when the form loads. list_in_grid runs the query prepared here and then disposes
''' WDA, so WDA is not used again afterwards.
''' </summary>
Public Class frmFICalendar

    ' The events dated today or later, soonest first.
    Private Sub frmFICalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim WDA As New WDABase
        WDA.OpenConnection()
        WDA.SQL = "Select [Date], [Event] from [Calendar] where [Date] >= ? order by [Date]"
        WDA.InitialiseCommand()
        WDA.Command.Parameters.AddWithValue("Date", Today)
        list_in_grid(grdEvents, WDA, "Date", 90, "Event")

    End Sub
End Class
