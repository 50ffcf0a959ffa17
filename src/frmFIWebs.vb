Public Class frmFIWebs

    Private Sub frmFIWebs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        load_websites()

    End Sub
    Private Sub load_websites()

        With grdWebs
            .Cols = 3
            .Rows = 1
            .Column(0).Width = 0
            .Column(1).Width = 200
            .Cell(0, 1).Text = "Web site"
            .Cell(0, 2).Text = "Address"
            .ExtendLastCol = True
            .DisplayFocusRect = False
        End With

        Dim WDA As New WDABase
        WDA.OpenConnection()
        WDA.SQL = "Select [Site_name], [Address] from [Websites] order by [Site_name]"
        WDA.InitialiseCommand()
        WDA.InitialiseDataAdapter()
        Dim dt As New DataTable
        WDA.FillDataTable(dt)

        Dim i As Integer
        grdWebs.Rows = dt.Rows.Count + 1
        For i = 0 To dt.Rows.Count - 1
            grdWebs.Cell(i + 1, 1).Text = "" & dt.Rows(i).Item(0)
            grdWebs.Cell(i + 1, 2).Text = "" & dt.Rows(i).Item(1)
        Next

        dt.Dispose()
        WDA.Dispose()

    End Sub

    ' The site clicked opens in the system's web browser.
    Private Sub grdWebs_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles grdWebs.Click

        Dim sAddress As String = grdWebs.Cell(grdWebs.Selection.FirstRow, 2).Text
        If sAddress = "" Then Exit Sub

        Try
            Process.Start(sAddress)
        Catch
            MsgBox("Unable to open " & sAddress & Chr(13) & _
                   "Please check that a web browser is available on this computer")
        End Try

    End Sub
End Class
