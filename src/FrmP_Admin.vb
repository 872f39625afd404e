''' <summary>
''' Admin menu form whose item and client menu entries each open a new, modeless instance of the
''' matching form, with two entries leading to each form.
''' </summary>
Public Class FrmP_Admin

    Private Sub EntredasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntredasToolStripMenuItem.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ItemsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemsToolStripMenuItem1.Click
        ' Show, unlike ShowDialog, leaves this form usable while the item form stays open.
        Dim objItemMenu As New Frm1ItemMenu
        objItemMenu.Show()

    End Sub

    Private Sub ItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemsToolStripMenuItem.Click
        ' Duplicates the other items handler, so both entries behave identically.
        Dim objItemMenu As New Frm1ItemMenu
        objItemMenu.Show()

    End Sub

    Private Sub ClientesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesToolStripMenuItem1.Click
        ' Each click builds another client form; earlier ones are not reused or closed.
        Dim objCliente As New Frm2ClienteMenu
        objCliente.Show()
    End Sub

    Private Sub ClientesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientesToolStripMenuItem.Click
        Dim objCliente As New Frm2ClienteMenu
        objCliente.Show()
    End Sub
End Class
