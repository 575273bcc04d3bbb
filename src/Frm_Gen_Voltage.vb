Public Class Frm_Gen_Voltage
    Inherits System.Windows.Forms.Form
End Class
