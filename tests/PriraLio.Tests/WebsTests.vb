Imports App = PriraLio.My.MyProject

Public Class WebsTests

    <Fact>
    Public Sub Web_sites_lists_the_sites_by_name()
        Using db As New TestDatabase, boxes As New MessageBoxes
            LogonTests.LogOn(LogonTests.ShowSplash(db), "Tamihana", "1234")
            App.Forms.frmFISMain.cmdWebsites.PerformClick()

            Dim grd As FlexCell.Grid = App.Forms.frmFIWebs.grdWebs
            ' Four rows are the header and three sites in name order, each with its address in
            ' column 2.
            Assert.Equal(4, grd.Rows)
            Assert.Equal({"Careers New Zealand", "https://www.careers.govt.nz"}, {grd.Cell(1, 1).Text, grd.Cell(1, 2).Text})
            Assert.Equal("NZQA", grd.Cell(2, 1).Text)
            Assert.Equal("StudyLink", grd.Cell(3, 1).Text)
        End Using
    End Sub
End Class
