''' <summary>
''' The item screen; FrmP_Admin opens a new one from Catalogos > Items and from the side Items icon.
''' </summary>
Public Class Frm1ItemMenu

End Class
