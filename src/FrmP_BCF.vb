''' <summary>
''' Declares the class without adding any members or behavior here.
''' </summary>
Public Class FrmP_BCF

End Class
