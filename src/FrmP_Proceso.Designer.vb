<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmP_Proceso
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmP_Proceso))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.CatalogosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProveedorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BodegaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MovimientoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntradasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalidasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MovimientosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjustesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventariosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExistenciasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.ItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProveedorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BodegaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntredasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalidasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MovInternoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjusteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Desktop
        Me.MenuStrip1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CatalogosToolStripMenuItem, Me.MovimientoToolStripMenuItem, Me.ReportesToolStripMenuItem1, Me.SalirToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(959, 27)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'CatalogosToolStripMenuItem
        '
        Me.CatalogosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemsToolStripMenuItem1, Me.ClientesToolStripMenuItem1, Me.ProveedorToolStripMenuItem1, Me.BodegaToolStripMenuItem1})
        Me.CatalogosToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.CatalogosToolStripMenuItem.Name = "CatalogosToolStripMenuItem"
        Me.CatalogosToolStripMenuItem.Size = New System.Drawing.Size(100, 23)
        Me.CatalogosToolStripMenuItem.Text = "&Catalogos"
        '
        'ItemsToolStripMenuItem1
        '
        Me.ItemsToolStripMenuItem1.Name = "ItemsToolStripMenuItem1"
        Me.ItemsToolStripMenuItem1.Size = New System.Drawing.Size(173, 24)
        Me.ItemsToolStripMenuItem1.Text = "&Items"
        '
        'ClientesToolStripMenuItem1
        '
        Me.ClientesToolStripMenuItem1.Name = "ClientesToolStripMenuItem1"
        Me.ClientesToolStripMenuItem1.Size = New System.Drawing.Size(173, 24)
        Me.ClientesToolStripMenuItem1.Text = "&Clientes"
        '
        'ProveedorToolStripMenuItem1
        '
        Me.ProveedorToolStripMenuItem1.Name = "ProveedorToolStripMenuItem1"
        Me.ProveedorToolStripMenuItem1.Size = New System.Drawing.Size(173, 24)
        Me.ProveedorToolStripMenuItem1.Text = "&Proveedores"
        '
        'BodegaToolStripMenuItem1
        '
        Me.BodegaToolStripMenuItem1.Name = "BodegaToolStripMenuItem1"
        Me.BodegaToolStripMenuItem1.Size = New System.Drawing.Size(173, 24)
        Me.BodegaToolStripMenuItem1.Text = "&Bodegas"
        '
        'MovimientoToolStripMenuItem
        '
        Me.MovimientoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EntradasToolStripMenuItem, Me.SalidasToolStripMenuItem1, Me.MovimientosToolStripMenuItem, Me.AjustesToolStripMenuItem, Me.InventariosToolStripMenuItem1})
        Me.MovimientoToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.MovimientoToolStripMenuItem.Name = "MovimientoToolStripMenuItem"
        Me.MovimientoToolStripMenuItem.Size = New System.Drawing.Size(118, 23)
        Me.MovimientoToolStripMenuItem.Text = "&Movimientos"
        '
        'EntradasToolStripMenuItem
        '
        Me.EntradasToolStripMenuItem.Name = "EntradasToolStripMenuItem"
        Me.EntradasToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.EntradasToolStripMenuItem.Text = "&Entradas"
        '
        'SalidasToolStripMenuItem1
        '
        Me.SalidasToolStripMenuItem1.Name = "SalidasToolStripMenuItem1"
        Me.SalidasToolStripMenuItem1.Size = New System.Drawing.Size(175, 24)
        Me.SalidasToolStripMenuItem1.Text = "&Salidas"
        '
        'MovimientosToolStripMenuItem
        '
        Me.MovimientosToolStripMenuItem.Name = "MovimientosToolStripMenuItem"
        Me.MovimientosToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.MovimientosToolStripMenuItem.Text = "&Movimientos"
        '
        'AjustesToolStripMenuItem
        '
        Me.AjustesToolStripMenuItem.Name = "AjustesToolStripMenuItem"
        Me.AjustesToolStripMenuItem.Size = New System.Drawing.Size(175, 24)
        Me.AjustesToolStripMenuItem.Text = "&Ajustes"
        '
        'InventariosToolStripMenuItem1
        '
        Me.InventariosToolStripMenuItem1.Name = "InventariosToolStripMenuItem1"
        Me.InventariosToolStripMenuItem1.Size = New System.Drawing.Size(175, 24)
        Me.InventariosToolStripMenuItem1.Text = "&Inventarios"
        '
        'ReportesToolStripMenuItem1
        '
        Me.ReportesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExistenciasToolStripMenuItem})
        Me.ReportesToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ReportesToolStripMenuItem1.Name = "ReportesToolStripMenuItem1"
        Me.ReportesToolStripMenuItem1.Size = New System.Drawing.Size(86, 23)
        Me.ReportesToolStripMenuItem1.Text = "&Reportes"
        '
        'ExistenciasToolStripMenuItem
        '
        Me.ExistenciasToolStripMenuItem.Name = "ExistenciasToolStripMenuItem"
        Me.ExistenciasToolStripMenuItem.Size = New System.Drawing.Size(160, 24)
        Me.ExistenciasToolStripMenuItem.Text = "&Existencias"
        '
        'SalirToolStripMenuItem1
        '
        Me.SalirToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.SalirToolStripMenuItem1.Name = "SalirToolStripMenuItem1"
        Me.SalirToolStripMenuItem1.Size = New System.Drawing.Size(53, 23)
        Me.SalirToolStripMenuItem1.Text = "&Salir"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.SystemColors.Desktop
        Me.MenuStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.MenuStrip2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip2.ImageScalingSize = New System.Drawing.Size(38, 38)
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemsToolStripMenuItem, Me.ClientesToolStripMenuItem, Me.ProveedorToolStripMenuItem, Me.BodegaToolStripMenuItem, Me.EntredasToolStripMenuItem, Me.SalidasToolStripMenuItem, Me.MovInternoToolStripMenuItem, Me.AjusteToolStripMenuItem, Me.InventariosToolStripMenuItem, Me.ReportesToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(838, 27)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(121, 468)
        Me.MenuStrip2.TabIndex = 2
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'ItemsToolStripMenuItem
        '
        Me.ItemsToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ItemsToolStripMenuItem.Image = CType(resources.GetObject("ItemsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ItemsToolStripMenuItem.Name = "ItemsToolStripMenuItem"
        Me.ItemsToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.ItemsToolStripMenuItem.Text = "&Items"
        Me.ItemsToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ClientesToolStripMenuItem
        '
        Me.ClientesToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientesToolStripMenuItem.Image = CType(resources.GetObject("ClientesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClientesToolStripMenuItem.Name = "ClientesToolStripMenuItem"
        Me.ClientesToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.ClientesToolStripMenuItem.Text = "&Clientes"
        Me.ClientesToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ProveedorToolStripMenuItem
        '
        Me.ProveedorToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ProveedorToolStripMenuItem.Image = CType(resources.GetObject("ProveedorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ProveedorToolStripMenuItem.Name = "ProveedorToolStripMenuItem"
        Me.ProveedorToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.ProveedorToolStripMenuItem.Text = "&Proveedor"
        Me.ProveedorToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BodegaToolStripMenuItem
        '
        Me.BodegaToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.BodegaToolStripMenuItem.Image = CType(resources.GetObject("BodegaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BodegaToolStripMenuItem.Name = "BodegaToolStripMenuItem"
        Me.BodegaToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.BodegaToolStripMenuItem.Text = "&Bodega"
        Me.BodegaToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'EntredasToolStripMenuItem
        '
        Me.EntredasToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.EntredasToolStripMenuItem.Image = CType(resources.GetObject("EntredasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EntredasToolStripMenuItem.Name = "EntredasToolStripMenuItem"
        Me.EntredasToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.EntredasToolStripMenuItem.Text = "&Entradas"
        Me.EntredasToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SalidasToolStripMenuItem
        '
        Me.SalidasToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.SalidasToolStripMenuItem.Image = CType(resources.GetObject("SalidasToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalidasToolStripMenuItem.Name = "SalidasToolStripMenuItem"
        Me.SalidasToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.SalidasToolStripMenuItem.Text = "&Salidas"
        Me.SalidasToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'MovInternoToolStripMenuItem
        '
        Me.MovInternoToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.MovInternoToolStripMenuItem.Image = CType(resources.GetObject("MovInternoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MovInternoToolStripMenuItem.Name = "MovInternoToolStripMenuItem"
        Me.MovInternoToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.MovInternoToolStripMenuItem.Text = "&Mov. Interno"
        Me.MovInternoToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'AjusteToolStripMenuItem
        '
        Me.AjusteToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.AjusteToolStripMenuItem.Image = CType(resources.GetObject("AjusteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AjusteToolStripMenuItem.Name = "AjusteToolStripMenuItem"
        Me.AjusteToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.AjusteToolStripMenuItem.Text = "&Ajustes"
        Me.AjusteToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'InventariosToolStripMenuItem
        '
        Me.InventariosToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.InventariosToolStripMenuItem.Image = CType(resources.GetObject("InventariosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InventariosToolStripMenuItem.Name = "InventariosToolStripMenuItem"
        Me.InventariosToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.InventariosToolStripMenuItem.Text = "&Inventarios"
        Me.InventariosToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ReportesToolStripMenuItem
        '
        Me.ReportesToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.ReportesToolStripMenuItem.Image = CType(resources.GetObject("ReportesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReportesToolStripMenuItem.Name = "ReportesToolStripMenuItem"
        Me.ReportesToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.ReportesToolStripMenuItem.Text = "&Reportes"
        Me.ReportesToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.SalirToolStripMenuItem.Image = CType(resources.GetObject("SalirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(108, 61)
        Me.SalirToolStripMenuItem.Text = "&Salir"
        Me.SalirToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(681, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 19)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Modulo de Proceso"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 404)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(681, 91)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'FrmP_Proceso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(959, 495)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmP_Proceso"
        Me.Text = "Proceso"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CatalogosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProveedorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BodegaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MovimientoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntradasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalidasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MovimientosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjustesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventariosToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExistenciasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents ItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClientesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProveedorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BodegaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntredasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalidasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MovInternoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AjusteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InventariosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
