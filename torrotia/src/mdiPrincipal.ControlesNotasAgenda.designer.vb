Partial Class mdiPrincipal
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnArbol As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnFuentesBusquedas As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents tabInformacion As System.Windows.Forms.TabControl
    Friend WithEvents tbAgenda As System.Windows.Forms.TabPage
    Friend WithEvents tbNotas As System.Windows.Forms.TabPage
    Friend WithEvents bnNotas As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents editar As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Protected Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents dsFormNotas As torrotia.dsNotas
    Friend WithEvents NetBDStr As NetComponentes.NetBDStr
    Protected Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Friend WithEvents txtBuscar As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnBuscar As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuEmergenteNotas As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAgregarNota As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmEditarNota As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateNavigator1 As DevComponents.DotNetBar.Schedule.DateNavigator
    Friend WithEvents tsmItemCorreo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtTexto As NetComponentes.NetRichTextBox
    Friend WithEvents btnUnirPdf As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dtmPrincipal As DevComponents.DotNetBar.DotNetBarManager
    Friend WithEvents DockSite4 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite1 As DevComponents.DotNetBar.DockSite
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents PanelDockContainer1 As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem1 As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents DockSite2 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite3 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite5 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite6 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite7 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite8 As DevComponents.DotNetBar.DockSite

    Public WithEvents CalendarView As DevComponents.DotNetBar.Schedule.CalendarView
    Friend WithEvents dgNotas As NetComponentes.NetDataGridView
    Friend WithEvents imagennotas As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagenmarca As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ExPanel As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents Ventanas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnSalir As NetComponentes.NetButton
    Friend WithEvents btnNotificacion_3 As NetComponentes.NetButton
    Friend WithEvents btnNotificacion_2 As NetComponentes.NetButton
    Friend WithEvents btnNotificacion_1 As NetComponentes.NetButton
    Friend WithEvents btnTareas As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents mnuEvento As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuAgregar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEliminar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSalir As System.Windows.Forms.ToolStripMenuItem
End Class
