''' <summary>
''' Form holding a single public Long field, lrecid, for outside access.
''' </summary>
Public Class frmFISearch

    Public lrecid As Long
End Class
