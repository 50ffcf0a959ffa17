''' <summary>
''' An MDI host window. Each of the four navigation buttons closes every other open form, resets all
''' five buttons to the shared default colours, highlights itself, and then shows one maximised
''' child form inside this window. Load reads settings into shared variables and sets bPriraLio,
''' which the exit button checks before it writes an audit entry. Each activation enables Timer1,
''' and its tick closes and disposes the splash form.
''' </summary>
Public Class frmFISMain

    Private Sub cmdStudents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStudents.Click
        Cursor.Current = Cursors.WaitCursor
        unload_others()
        clear_buttons()
        cmdStudents.BackColor = Color.FromArgb(&HFF, 0, 105, 255)
        cmdStudents.ForeColor = Color.White
        ' The student record is assigned before Show, so it is already set when the child form
        ' loads.
        frmPriraLios.lStudentrec = lStudentpassed
        frmPriraLios.MdiParent = Me
        frmPriraLios.WindowState = FormWindowState.Maximized
        frmPriraLios.Show()
    End Sub

   
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        clear_buttons()
        cmdExit.BackColor = Color.FromArgb(&HFF, 0, 105, 255)
        cmdExit.ForeColor = Color.White
        If bPriraLio = True Then
            ' Logged only once Load has set bPriraLio. End then stops the process at once,
            ' without raising FormClosing on open forms.
            add_to_audit(Format(Today(), "dd/MM/yyyy"), Format(Now(), "HH:mm"), sUsername, lStudentpassed.ToString, "Exited from PriraLio")
        End If
        End

    End Sub

    Private Sub frmFISMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Closing the splash waits for the timer rather than happening in Load, so it comes after
        ' the main window has appeared.
        Timer1.Enabled = True
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        frmFISSplash.Close()
        frmFISSplash.Dispose()
    End Sub
    Private Sub unload_others()
        ' The loop counts down because closing a form removes it from OpenForms, and counting up
        ' would skip the form after each removal.
        For lloop = My.Application.OpenForms.Count - 1 To 0 Step -1
            Dim frm As Form = My.Application.OpenForms.Item(lloop)
            ' Matching by Name keeps this MDI parent open, while every other form, including the
            ' splash, is closed.
            If frm.Name <> "frmFISMain" Then
                frm.Close()
                frm.Dispose()

            End If
        Next lloop
    End Sub
    Private Sub clear_buttons()
        ' All five buttons return to the shared default colours, so only the button a handler
        ' recolours afterwards looks selected.
        cmdExit.BackColor = lButtonColour
        cmdExit.ForeColor = lbuttonfore
        cmdStudents.BackColor = lButtonColour
        cmdStudents.ForeColor = lbuttonfore
        cmdWebsites.BackColor = lButtonColour
        cmdWebsites.ForeColor = lbuttonfore
        cmdRequest.BackColor = lButtonColour
        cmdRequest.ForeColor = lbuttonfore
        cmdCalendar.BackColor = lButtonColour
        cmdCalendar.ForeColor = lbuttonfore

    End Sub

    Private Sub frmFISMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel1.BackColor = lchosenbackcolour
        load_student_fieldnames()
        ' "KAMAR" sets bKamar and leaves no path. Any other value is kept as sCMPath only if it
        ' contains \CM in any case: "D:\Cm\data" is kept, and "D:\data" leaves sCMPath empty.
        Dim sReply As String = get_default("CMPath")
        sCMPath = ""
        If sReply = "KAMAR" Then
            bKamar = True
        Else
            bKamar = False
            If InStr(UCase(sReply), "\CM") > 0 Then
                sCMPath = sReply
            End If
        End If
        sStarPath = get_default("StarPath")
        sGatewayPath = get_default("GatewayPath")
        lblYear.Visible = False
        lMainsizex = Me.Width
        ' This is the height left below the button panel; for example, an 800 form with a 60 panel
        ' gives 740.
        lMainsizey = Me.Height - Panel1.Height
        bPriraLio = True
        ' Val gives 0 for empty or non-numeric text, so the button shows only when the setting
        ' reads as 1.
        If Val(get_default("Student access 2")) = 1 Then
            cmdWebsites.Visible = True
        Else
            cmdWebsites.Visible = False
        End If

    End Sub

    Private Sub cmdWebsites_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWebsites.Click
        unload_others()
        clear_buttons()
        cmdWebsites.BackColor = Color.FromArgb(&HFF, 0, 105, 255)
        cmdWebsites.ForeColor = Color.White
        frmFIWebs.MdiParent = Me
        frmFIWebs.WindowState = FormWindowState.Maximized
        frmFIWebs.Show()
    End Sub

    Private Sub cmdRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRequest.Click
        unload_others()
        clear_buttons()
        cmdRequest.BackColor = Color.FromArgb(&HFF, 0, 105, 255)
        cmdRequest.ForeColor = Color.White
        frmFIRequest.MdiParent = Me
        frmFIRequest.WindowState = FormWindowState.Maximized
        frmFIRequest.Show()

    End Sub

    Private Sub cmdCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalendar.Click
        unload_others()
        clear_buttons()
        cmdCalendar.BackColor = Color.FromArgb(&HFF, 0, 105, 255)
        cmdCalendar.ForeColor = Color.White
        frmFICalendar.MdiParent = Me
        frmFICalendar.WindowState = FormWindowState.Maximized
        frmFICalendar.Show()
    End Sub

End Class
