Imports App = PriraLio.My.MyProject

Public Class RequestTests

    ' Logs on as the first sample student and opens "Request an Appointment".
    Private Shared Function OpenRequest(ByVal db As TestDatabase) As frmFIRequest
        ' Goes through the real splash and main window, so the request form sees the globals that
        ' the logon set.
        LogonTests.LogOn(LogonTests.ShowSplash(db), "Tamihana", "1234")
        App.Forms.frmFISMain.cmdRequest.PerformClick()
        Return App.Forms.frmFIRequest
    End Function

    <Fact>
    Public Sub A_student_sends_a_request_to_the_teacher_clicked()
        Using db As New TestDatabase, boxes As New MessageBoxes
            Dim frm As frmFIRequest = OpenRequest(db)
            ' Three rows are the header and two staff members, listed in name order.
            Assert.Equal(3, frm.grdStaff.Rows)
            Assert.Equal("Mr Patel", frm.grdStaff.Cell(1, 1).Text)
            Assert.Equal("Mrs Wilson", frm.grdStaff.Cell(2, 1).Text)

            ' ClickRow sends a mouse-down at row 2's height before the click, and the label must
            ' follow the clicked row.
            ClickRow(frm.grdStaff, 2)
            Assert.Equal("Mrs Wilson", frm.lblWho.Text)
            frm.txtMessage.Text = "Can I see you about nursing?"
            boxes.Texts.Clear()
            frm.Button1.PerformClick()

            Assert.Equal("Message sent", boxes.Texts.Single())
            ' The saved row takes the student's name and year from the logon globals, and the
            ' teacher value "1" comes from the clicked row.
            Assert.Equal(New Object() {"Aroha Mere Tamihana", "10", "1", "Can I see you about nursing?"}, db.Query("SELECT [Student], [Year], [Teacher], [Message] FROM [Messages]").Rows(0).ItemArray)
        End Using
    End Sub

    <Fact>
    Public Sub Send_without_a_teacher_or_without_a_message_says_so_and_writes_nothing()
        Using db As New TestDatabase, boxes As New MessageBoxes
            Dim frm As frmFIRequest = OpenRequest(db)
            frm.txtMessage.Text = "Hello"
            boxes.Texts.Clear()
            ' The first attempt has a message but no teacher; the second has a teacher but an
            ' empty message. Each attempt must stop with its own box and write no row.
            frm.Button1.PerformClick()

            ClickRow(frm.grdStaff, 1)
            frm.txtMessage.Text = ""
            frm.Button1.PerformClick()

            Assert.Equal({"Please select a teacher before sending a message", "Please type in a message before sending"}, boxes.Texts)
            Assert.Empty(db.Query("SELECT * FROM [Messages]").Rows)
        End Using
    End Sub
End Class
