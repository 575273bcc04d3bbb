Public Class Frm_Gen_Frequency
    Inherits System.Windows.Forms.Form
End Class
