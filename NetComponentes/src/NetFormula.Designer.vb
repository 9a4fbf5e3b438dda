<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetFormula
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetFormula))
        Me.tsPrincipal = New System.Windows.Forms.ToolStrip
        Me.tsbCalcular = New System.Windows.Forms.ToolStripButton
        Me.tsbAyuda = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbRehacer = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbEliminar = New System.Windows.Forms.ToolStripButton
        Me.tabFormula = New System.Windows.Forms.TabControl
        Me.tbFormula = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.txtFormula = New NetComponentes.NetRichTextBox(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.txtResultado = New System.Windows.Forms.TextBox
        Me.txtDescripcion = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmPrincipal = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmAgregar = New System.Windows.Forms.ToolStripMenuItem
        Me.tsiComandos = New System.Windows.Forms.ToolStripMenuItem
        Me.tsiFechas = New System.Windows.Forms.ToolStripMenuItem
        Me.tsPrincipal.SuspendLayout()
        Me.tabFormula.SuspendLayout()
        Me.tbFormula.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.cmPrincipal.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsPrincipal
        '
        Me.tsPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCalcular, Me.tsbAyuda, Me.ToolStripSeparator1, Me.tsbRehacer, Me.ToolStripSeparator2, Me.tsbEliminar})
        Me.tsPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.tsPrincipal.Name = "tsPrincipal"
        Me.tsPrincipal.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsPrincipal.Size = New System.Drawing.Size(379, 31)
        Me.tsPrincipal.TabIndex = 1
        '
        'tsbCalcular
        '
        Me.tsbCalcular.BackColor = System.Drawing.Color.LimeGreen
        Me.tsbCalcular.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCalcular.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsbCalcular.ForeColor = System.Drawing.Color.White
        Me.tsbCalcular.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCalcular.Name = "tsbCalcular"
        Me.tsbCalcular.Size = New System.Drawing.Size(26, 28)
        Me.tsbCalcular.Text = "="
        '
        'tsbAyuda
        '
        Me.tsbAyuda.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAyuda.Image = CType(resources.GetObject("tsbAyuda.Image"), System.Drawing.Image)
        Me.tsbAyuda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAyuda.Name = "tsbAyuda"
        Me.tsbAyuda.Size = New System.Drawing.Size(23, 28)
        Me.tsbAyuda.Text = "Ayuda"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'tsbRehacer
        '
        Me.tsbRehacer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbRehacer.Image = CType(resources.GetObject("tsbRehacer.Image"), System.Drawing.Image)
        Me.tsbRehacer.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRehacer.Name = "tsbRehacer"
        Me.tsbRehacer.Size = New System.Drawing.Size(23, 28)
        Me.tsbRehacer.Text = "Rehacer"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        '
        'tsbEliminar
        '
        Me.tsbEliminar.CheckOnClick = True
        Me.tsbEliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbEliminar.Image = CType(resources.GetObject("tsbEliminar.Image"), System.Drawing.Image)
        Me.tsbEliminar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEliminar.Name = "tsbEliminar"
        Me.tsbEliminar.Size = New System.Drawing.Size(23, 28)
        Me.tsbEliminar.Text = "Eliminar"
        '
        'tabFormula
        '
        Me.tabFormula.Controls.Add(Me.tbFormula)
        Me.tabFormula.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabFormula.Location = New System.Drawing.Point(0, 31)
        Me.tabFormula.Name = "tabFormula"
        Me.tabFormula.SelectedIndex = 0
        Me.tabFormula.Size = New System.Drawing.Size(379, 212)
        Me.tabFormula.TabIndex = 2
        '
        'tbFormula
        '
        Me.tbFormula.Controls.Add(Me.TableLayoutPanel1)
        Me.tbFormula.Location = New System.Drawing.Point(4, 22)
        Me.tbFormula.Name = "tbFormula"
        Me.tbFormula.Padding = New System.Windows.Forms.Padding(3)
        Me.tbFormula.Size = New System.Drawing.Size(371, 186)
        Me.tbFormula.TabIndex = 0
        Me.tbFormula.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtFormula, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(365, 180)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'txtFormula
        '
        Me.txtFormula.AcceptsTab = True
        Me.txtFormula.BackColor = System.Drawing.Color.White
        Me.txtFormula.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFormula.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFormula.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFormula.ForeColor = System.Drawing.Color.Black
        Me.txtFormula.Location = New System.Drawing.Point(3, 38)
        Me.txtFormula.Name = "txtFormula"
        Me.txtFormula.Size = New System.Drawing.Size(359, 24)
        Me.txtFormula.TabIndex = 1
        Me.txtFormula.Text = ""
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 68)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(359, 109)
        Me.Panel1.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.87744!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.97493!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 32.86908!))
        Me.TableLayoutPanel2.Controls.Add(Me.txtResultado, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtDescripcion, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(359, 29)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'txtResultado
        '
        Me.txtResultado.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txtResultado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtResultado.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResultado.Location = New System.Drawing.Point(243, 3)
        Me.txtResultado.Name = "txtResultado"
        Me.txtResultado.ReadOnly = True
        Me.txtResultado.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtResultado.Size = New System.Drawing.Size(113, 20)
        Me.txtResultado.TabIndex = 0
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescripcion.Location = New System.Drawing.Point(60, 3)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(177, 20)
        Me.txtDescripcion.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Location = New System.Drawing.Point(7, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 29)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Nombre:"
        '
        'cmPrincipal
        '
        Me.cmPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAgregar})
        Me.cmPrincipal.Name = "cmPrincipal"
        Me.cmPrincipal.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.cmPrincipal.ShowImageMargin = False
        Me.cmPrincipal.Size = New System.Drawing.Size(100, 26)
        '
        'tsmAgregar
        '
        Me.tsmAgregar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsiComandos})
        Me.tsmAgregar.Name = "tsmAgregar"
        Me.tsmAgregar.Size = New System.Drawing.Size(99, 22)
        Me.tsmAgregar.Text = "&Agregar"
        '
        'tsiComandos
        '
        Me.tsiComandos.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsiFechas})
        Me.tsiComandos.Name = "tsiComandos"
        Me.tsiComandos.Size = New System.Drawing.Size(135, 22)
        Me.tsiComandos.Text = "&Comandos"
        '
        'tsiFechas
        '
        Me.tsiFechas.Name = "tsiFechas"
        Me.tsiFechas.Size = New System.Drawing.Size(119, 22)
        Me.tsiFechas.Text = "&Fechas"
        '
        'NetFormula
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabFormula)
        Me.Controls.Add(Me.tsPrincipal)
        Me.Name = "NetFormula"
        Me.Size = New System.Drawing.Size(379, 243)
        Me.tsPrincipal.ResumeLayout(False)
        Me.tsPrincipal.PerformLayout()
        Me.tabFormula.ResumeLayout(False)
        Me.tbFormula.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.cmPrincipal.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsPrincipal As System.Windows.Forms.ToolStrip
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tsbCalcular As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAyuda As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbRehacer As System.Windows.Forms.ToolStripButton
    Public WithEvents txtResultado As System.Windows.Forms.TextBox
    Public WithEvents txtDescripcion As System.Windows.Forms.TextBox
    Public WithEvents txtFormula As NetComponentes.NetRichTextBox
    Public WithEvents tabFormula As System.Windows.Forms.TabControl
    Public WithEvents tbFormula As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents tsbEliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmPrincipal As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAgregar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsiComandos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsiFechas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
