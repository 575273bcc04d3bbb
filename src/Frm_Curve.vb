Public Class Frm_Curve
    Inherits System.Windows.Forms.Form
End Class
