<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's start as Main does and reads which module window it opened.
''' </summary>
Public Class StartTests

    <Theory>
    <InlineData(Nothing, GetType(MonografiaV1._0.FrmP_Admin))>
    <InlineData("otro", GetType(MonografiaV1._0.FrmP_Admin))>
    <InlineData("bcf", GetType(MonografiaV1._0.FrmP_BCF))>
    <InlineData("Proceso", GetType(MonografiaV1._0.FrmP_Proceso))>
    <InlineData("RMP", GetType(MonografiaV1._0.FrmP_RMP))>
    Public Sub OpensTheModuleNamedByTheFirstArgument(modulo As String, expected As Type)
        ' Nothing stands for starting with no arguments, which is expected to open the Admin
        ' window, the same as the unrecognised word "otro".
        Dim args As String() = If(modulo Is Nothing, New String() {}, New String() {modulo})
        Dim opened As Form = Nothing
        Dim sideImages As Boolean
        ' Run blocks until its message loop ends, so the window is inspected from an Idle handler
        ' that fires once the started window exists.
        Dim onIdle As EventHandler =
            Sub(sender, e)
                ' Idle fires repeatedly, so only the first window is recorded, and calls before
                ' any form is open are skipped.
                If opened IsNot Nothing OrElse Application.OpenForms.Count = 0 Then Return
                opened = Application.OpenForms(0)
                Dim side = CType(opened.Controls("MenuStrip2"), MenuStrip)
                sideImages = side.Items.Cast(Of ToolStripItem)().All(Function(i) i.Image IsNot Nothing)
                ' The test relies on this close to end Run and leave no forms open.
                opened.Close()
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            Call New MonografiaV1._0.My.MyApplication().Run(args)
        Finally
            ' Removing the handler in Finally keeps it from firing during later tests, even when
            ' Run throws.
            RemoveHandler Application.Idle, onIdle
        End Try

        Assert.IsType(expected, opened)
        Assert.True(sideImages)
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub
End Class
