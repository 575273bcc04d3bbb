Public Class Frm_GPS_SG363_2G
    Inherits System.Windows.Forms.Form
End Class
