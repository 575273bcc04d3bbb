Public Class Frm_Output_SG363_2G
    Inherits System.Windows.Forms.Form
End Class
