''' <summary>
''' Declares a public class that adds no members in this declaration.
''' </summary>
Public Class FrmP_Proceso

End Class
