Public Class Frm_Monitor_SG363_2G
    Inherits System.Windows.Forms.Form
End Class
