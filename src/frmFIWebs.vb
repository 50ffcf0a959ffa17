Public Class frmFIWebs
    Inherits System.Windows.Forms.Form
End Class
