Public Class frmFIStatus
    Inherits System.Windows.Forms.Form
End Class
