''' <summary>
''' Lists the Websites table by site name in grdWebs and opens the address of a clicked row. The
''' address sits in grid column 2 because list_in_grid puts the query's second column there.
''' </summary>
Public Class frmFIWebs

    Private Sub frmFIWebs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim WDA As New WDABase
        WDA.OpenConnection()
        WDA.SQL = "Select [Site_name], [Address] from [Websites] order by [Site_name]"
        WDA.InitialiseCommand()
        list_in_grid(grdWebs, WDA, "Web site", 200, "Address")

    End Sub

    ' The site clicked opens in the system's web browser.
    Private Sub grdWebs_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles grdWebs.Click

        Dim sAddress As String = grdWebs.Cell(grdWebs.Selection.FirstRow, 2).Text
        ' A row with no address opens nothing.
        If sAddress = "" Then Exit Sub

        Try
            Process.Start(sAddress)
        Catch
            MsgBox("Unable to open " & sAddress & Chr(13) & _
                   "Please check that a web browser is available on this computer")
        End Try

    End Sub
End Class
