Public Class frmPriraLios

    ' The [Students] ID of the record shown; frmFISMain sets it before Show.
    Public lStudentrec As Long

End Class
