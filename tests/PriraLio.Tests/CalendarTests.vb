Imports App = PriraLio.My.MyProject

Public Class CalendarTests

    <Fact>
    Public Sub Upcoming_events_lists_today_and_later_soonest_first()
        Using db As New TestDatabase, boxes As New MessageBoxes
            ' Empties the sample calendar so the grid shows only the three events below, which are
            ' inserted out of date order so that the form's sorting is what gets tested.
            db.Execute("DELETE FROM [Calendar]")
            For Each oEvent In {New With {.Day = Today.AddMonths(1), .Name = "Next month"}, New With {.Day = Today.AddDays(-1), .Name = "Yesterday"}, New With {.Day = Today, .Name = "Today"}}
                db.Execute("INSERT INTO [Calendar] ([Date], [Event]) VALUES (?, ?)", oEvent.Day, oEvent.Name)
            Next
            LogonTests.LogOn(LogonTests.ShowSplash(db), "Tamihana", "1234")
            App.Forms.frmFISMain.cmdCalendar.PerformClick()

            Dim grd As FlexCell.Grid = App.Forms.frmFICalendar.grdEvents
            ' Three rows are a header row plus two events: yesterday's event is left out, and
            ' today's event comes before next month's.
            Assert.Equal(3, grd.Rows)
            Assert.Equal({Format(Today, "dd/MM/yyyy"), "Today"}, {grd.Cell(1, 1).Text, grd.Cell(1, 2).Text})
            Assert.Equal({Format(Today.AddMonths(1), "dd/MM/yyyy"), "Next month"}, {grd.Cell(2, 1).Text, grd.Cell(2, 2).Text})
        End Using
    End Sub
End Class
