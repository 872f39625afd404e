''' <summary>
''' Declares a public class with no members, so it holds no state and performs no behavior.
''' </summary>
Public Class FrmP_RMP

End Class
