''' <summary>
''' The client screen; FrmP_Admin opens a new one from Catalogos > Clientes and from the side Clientes icon.
''' </summary>
Public Class Frm2ClienteMenu

End Class
