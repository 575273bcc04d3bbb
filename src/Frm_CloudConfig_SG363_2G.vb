''' <summary>
''' Declares a public class that adds no members or behavior of its own.
''' </summary>
Public Class Frm_CloudConfig_SG363_2G

End Class
