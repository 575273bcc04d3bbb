Public Class Frm_GSM_SG363_2G
    Inherits System.Windows.Forms.Form
End Class
