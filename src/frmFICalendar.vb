Public Class frmFICalendar
    Inherits System.Windows.Forms.Form
End Class
