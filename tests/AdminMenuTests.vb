''' <summary>
''' Clicks the Admin window's menu items and counts the screens they open.
''' </summary>
Public Class AdminMenuTests

    ''' <summary>
    ''' Each row pairs the Catalogos drop-down entry and the side-strip entry for one screen type;
    ''' both are clicked twice, so the four clicks must leave four separate open instances of that
    ''' type.
    ''' </summary>
    <Theory>
    <InlineData("ItemsToolStripMenuItem1", "ItemsToolStripMenuItem", GetType(MonografiaV1._0.Frm1ItemMenu))>
    <InlineData("ClientesToolStripMenuItem1", "ClientesToolStripMenuItem", GetType(MonografiaV1._0.Frm2ClienteMenu))>
    Public Sub EachClickOpensANewScreen(catalogItem As String, sideItem As String, screen As Type)
        Using admin As New MonografiaV1._0.FrmP_Admin()
            ' Showing the admin window puts it in Application.OpenForms, which both the screen
            ' count and the cleanup loop read.
            admin.Show()
            Try
                Dim catalogos = CType(admin.MenuStrip1.Items("CatalogosToolStripMenuItem"), ToolStripMenuItem)
                Dim clicks As ToolStripItem() = {catalogos.DropDownItems(catalogItem), catalogos.DropDownItems(catalogItem),
                                                 admin.MenuStrip2.Items(sideItem), admin.MenuStrip2.Items(sideItem)}
                For Each item In clicks
                    item.PerformClick()
                Next
                Application.DoEvents()

                Dim screens = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType() Is screen).ToList()
                ' Distinct compares forms by reference, so a click that reused an already open
                ' screen would drop the count below four.
                Assert.Equal(4, screens.Distinct().Count())
                Assert.All(screens, Sub(f) Assert.True(f.Visible))
                Assert.True(admin.Visible)
            Finally
                ' The list is copied with ToList before closing because each Close removes a form
                ' from OpenForms; this also closes the admin window so no forms carry over to the
                ' next test.
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    f.Close()
                Next
            End Try
        End Using
    End Sub
End Class
