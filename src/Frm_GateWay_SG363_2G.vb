Public Class Frm_GateWay_SG363_2G
    Inherits System.Windows.Forms.Form
End Class
