Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportarArchivos
    Inherits torrotia.frmVALVONIABase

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExportarArchivos))
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_7 = New NetComponentes.NetButton(Me.components)
        Me.btn_6 = New NetComponentes.NetButton(Me.components)
        Me.btn_5 = New NetComponentes.NetButton(Me.components)
        Me.btn_4 = New NetComponentes.NetButton(Me.components)
        Me.btn_3 = New NetComponentes.NetButton(Me.components)
        Me.btn_2 = New NetComponentes.NetButton(Me.components)
        Me.btn_1 = New NetComponentes.NetButton(Me.components)
        Me.btnPersonas = New NetComponentes.NetButton(Me.components)
        Me.btnExpedientes = New NetComponentes.NetButton(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.dgBase = New NetComponentes.NetDataGridView(Me.components)
        Me.check = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.imagen = New System.Windows.Forms.DataGridViewImageColumn
        Me.imagen_2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.imagen_3 = New System.Windows.Forms.DataGridViewImageColumn
        Me.imagen_4 = New System.Windows.Forms.DataGridViewImageColumn
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSalir
        '
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSalir.Location = New System.Drawing.Point(200, 0)
        Me.btnSalir.Text = "&Salir"
        '
        'btnSoporte
        '
        Me.btnSoporte.Image = CType(resources.GetObject("btnSoporte.Image"), System.Drawing.Image)
        Me.btnSoporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSoporte.Location = New System.Drawing.Point(150, 0)
        Me.btnSoporte.Text = "&Soporte"
        '
        'btnAyuda
        '
        Me.btnAyuda.Image = CType(resources.GetObject("btnAyuda.Image"), System.Drawing.Image)
        Me.btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAyuda.Location = New System.Drawing.Point(100, 0)
        Me.btnAyuda.Text = "&Ayuda"
        '
        'btnCancelar
        '
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCancelar.Text = "&Cancelar"
        '
        'btnGuardar
        '
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnGuardar.Text = "&Guardar"
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(631, 50)
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.Images.SetKeyName(0, "add-icon.png")
        Me.ImageList.Images.SetKeyName(1, "delete-icon.png")
        Me.ImageList.Images.SetKeyName(2, "accept-icon.png")
        Me.ImageList.Images.SetKeyName(3, "arrow-refresh-icon.png")
        Me.ImageList.Images.SetKeyName(4, "clear-icon.png")
        Me.ImageList.Images.SetKeyName(5, "help-icon.png")
        Me.ImageList.Images.SetKeyName(6, "premium-support-icon.png")
        Me.ImageList.Images.SetKeyName(7, "door-out-icon.png")
        Me.ImageList.Images.SetKeyName(8, "disk-icon.png")
        Me.ImageList.Images.SetKeyName(9, "printer-icon.png")
        Me.ImageList.Images.SetKeyName(10, "setting-tools-icon.png")
        Me.ImageList.Images.SetKeyName(11, "page-copy-icon.png")
        Me.ImageList.Images.SetKeyName(12, "cancel-icon.png")
        Me.ImageList.Images.SetKeyName(13, "lock-icon.png")
        Me.ImageList.Images.SetKeyName(14, "change-password-icon.png")
        Me.ImageList.Images.SetKeyName(15, "participation-rate-icon.png")
        '
        'tabFicha2
        '
        Me.tabFicha2.Size = New System.Drawing.Size(582, 439)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.TableLayoutPanel2)
        Me.tabGeneral.Size = New System.Drawing.Size(617, 426)
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(611, 420)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(480, 373)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(128, 44)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btn_7)
        Me.Panel1.Controls.Add(Me.btn_6)
        Me.Panel1.Controls.Add(Me.btn_5)
        Me.Panel1.Controls.Add(Me.btn_4)
        Me.Panel1.Controls.Add(Me.btn_3)
        Me.Panel1.Controls.Add(Me.btn_2)
        Me.Panel1.Controls.Add(Me.btn_1)
        Me.Panel1.Controls.Add(Me.btnPersonas)
        Me.Panel1.Controls.Add(Me.btnExpedientes)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 83)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(605, 44)
        Me.Panel1.TabIndex = 30
        '
        'btn_7
        '
        Me.btn_7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_7.Bloqueado = False
        Me.btn_7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btn_7.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_7.Enabled = False
        Me.btn_7.FocusCuesEnabled = False
        Me.btn_7.Location = New System.Drawing.Point(400, 0)
        Me.btn_7.Name = "btn_7"
        Me.btn_7.PermisoIdentificador = NetComponentes.NetButton.Identificador.Espera
        Me.btn_7.ProcesoNombre = "btn_7"
        Me.btn_7.Size = New System.Drawing.Size(50, 44)
        Me.btn_7.TabIndex = 36
        Me.btn_7.TeclaAbreviada = Nothing
        Me.btn_7.Visible = False
        '
        'btn_6
        '
        Me.btn_6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_6.Bloqueado = False
        Me.btn_6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btn_6.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_6.Enabled = False
        Me.btn_6.FocusCuesEnabled = False
        Me.btn_6.Location = New System.Drawing.Point(350, 0)
        Me.btn_6.Name = "btn_6"
        Me.btn_6.PermisoIdentificador = NetComponentes.NetButton.Identificador.Espera
        Me.btn_6.ProcesoNombre = "btn_6"
        Me.btn_6.Size = New System.Drawing.Size(50, 44)
        Me.btn_6.TabIndex = 35
        Me.btn_6.TeclaAbreviada = Nothing
        Me.btn_6.Visible = False
        '
        'btn_5
        '
        Me.btn_5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_5.Bloqueado = False
        Me.btn_5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btn_5.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_5.Enabled = False
        Me.btn_5.FocusCuesEnabled = False
        Me.btn_5.Location = New System.Drawing.Point(300, 0)
        Me.btn_5.Name = "btn_5"
        Me.btn_5.PermisoIdentificador = NetComponentes.NetButton.Identificador.Espera
        Me.btn_5.ProcesoNombre = "btn_5"
        Me.btn_5.Size = New System.Drawing.Size(50, 44)
        Me.btn_5.TabIndex = 34
        Me.btn_5.TeclaAbreviada = Nothing
        Me.btn_5.Visible = False
        '
        'btn_4
        '
        Me.btn_4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_4.Bloqueado = False
        Me.btn_4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btn_4.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_4.Enabled = False
        Me.btn_4.FocusCuesEnabled = False
        Me.btn_4.Location = New System.Drawing.Point(250, 0)
        Me.btn_4.Name = "btn_4"
        Me.btn_4.PermisoIdentificador = NetComponentes.NetButton.Identificador.Espera
        Me.btn_4.ProcesoNombre = "btn_4"
        Me.btn_4.Size = New System.Drawing.Size(50, 44)
        Me.btn_4.TabIndex = 33
        Me.btn_4.TeclaAbreviada = Nothing
        Me.btn_4.Visible = False
        '
        'btn_3
        '
        Me.btn_3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_3.Bloqueado = False
        Me.btn_3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btn_3.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_3.Enabled = False
        Me.btn_3.FocusCuesEnabled = False
        Me.btn_3.Location = New System.Drawing.Point(200, 0)
        Me.btn_3.Name = "btn_3"
        Me.btn_3.PermisoIdentificador = NetComponentes.NetButton.Identificador.Espera
        Me.btn_3.ProcesoNombre = "btn_3"
        Me.btn_3.Size = New System.Drawing.Size(50, 44)
        Me.btn_3.TabIndex = 32
        Me.btn_3.TeclaAbreviada = Nothing
        Me.btn_3.Visible = False
        '
        'btn_2
        '
        Me.btn_2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_2.Bloqueado = False
        Me.btn_2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btn_2.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_2.Enabled = False
        Me.btn_2.FocusCuesEnabled = False
        Me.btn_2.Location = New System.Drawing.Point(150, 0)
        Me.btn_2.Name = "btn_2"
        Me.btn_2.PermisoIdentificador = NetComponentes.NetButton.Identificador.Espera
        Me.btn_2.ProcesoNombre = "btn_2"
        Me.btn_2.Size = New System.Drawing.Size(50, 44)
        Me.btn_2.TabIndex = 31
        Me.btn_2.TeclaAbreviada = Nothing
        Me.btn_2.Visible = False
        '
        'btn_1
        '
        Me.btn_1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btn_1.Bloqueado = False
        Me.btn_1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btn_1.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_1.Enabled = False
        Me.btn_1.FocusCuesEnabled = False
        Me.btn_1.Location = New System.Drawing.Point(100, 0)
        Me.btn_1.Name = "btn_1"
        Me.btn_1.PermisoIdentificador = NetComponentes.NetButton.Identificador.Espera
        Me.btn_1.ProcesoNombre = "btn_1"
        Me.btn_1.Size = New System.Drawing.Size(50, 44)
        Me.btn_1.TabIndex = 30
        Me.btn_1.TeclaAbreviada = Nothing
        Me.btn_1.Visible = False
        '
        'btnPersonas
        '
        Me.btnPersonas.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnPersonas.Bloqueado = False
        Me.btnPersonas.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnPersonas.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnPersonas.Enabled = False
        Me.btnPersonas.FocusCuesEnabled = False
        Me.btnPersonas.Location = New System.Drawing.Point(50, 0)
        Me.btnPersonas.Name = "btnPersonas"
        Me.btnPersonas.PermisoIdentificador = NetComponentes.NetButton.Identificador.Espera
        Me.btnPersonas.ProcesoNombre = "btnPersonas"
        Me.btnPersonas.Size = New System.Drawing.Size(50, 44)
        Me.btnPersonas.TabIndex = 29
        Me.btnPersonas.TeclaAbreviada = Nothing
        '
        'btnExpedientes
        '
        Me.btnExpedientes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnExpedientes.Bloqueado = False
        Me.btnExpedientes.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnExpedientes.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnExpedientes.Enabled = False
        Me.btnExpedientes.FocusCuesEnabled = False
        Me.btnExpedientes.Location = New System.Drawing.Point(0, 0)
        Me.btnExpedientes.Name = "btnExpedientes"
        Me.btnExpedientes.PermisoIdentificador = NetComponentes.NetButton.Identificador.Espera
        Me.btnExpedientes.ProcesoNombre = "btnExpedientes"
        Me.btnExpedientes.Size = New System.Drawing.Size(50, 44)
        Me.btnExpedientes.TabIndex = 28
        Me.btnExpedientes.TeclaAbreviada = Nothing
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.dgBase)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 133)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(605, 234)
        Me.Panel2.TabIndex = 31
        '
        'dgBase
        '
        Me.dgBase.AllowUserToAddRows = False
        Me.dgBase.AllowUserToDeleteRows = False
        Me.dgBase.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgBase.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgBase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBase.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.check, Me.imagen, Me.imagen_2, Me.imagen_3, Me.imagen_4})
        Me.dgBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBase.Location = New System.Drawing.Point(0, 0)
        Me.dgBase.MultiSelect = False
        Me.dgBase.Name = "dgBase"
        Me.dgBase.ReadOnly = True
        Me.dgBase.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBase.Size = New System.Drawing.Size(605, 234)
        Me.dgBase.TabIndex = 1
        '
        'check
        '
        Me.check.HeaderText = ""
        Me.check.Name = "check"
        Me.check.ReadOnly = True
        '
        'imagen
        '
        Me.imagen.HeaderText = ""
        Me.imagen.Name = "imagen"
        Me.imagen.ReadOnly = True
        Me.imagen.Visible = False
        '
        'imagen_2
        '
        Me.imagen_2.HeaderText = ""
        Me.imagen_2.Name = "imagen_2"
        Me.imagen_2.ReadOnly = True
        Me.imagen_2.Visible = False
        '
        'imagen_3
        '
        Me.imagen_3.HeaderText = ""
        Me.imagen_3.Name = "imagen_3"
        Me.imagen_3.ReadOnly = True
        Me.imagen_3.Visible = False
        '
        'imagen_4
        '
        Me.imagen_4.HeaderText = ""
        Me.imagen_4.Name = "imagen_4"
        Me.imagen_4.ReadOnly = True
        Me.imagen_4.Visible = False
        '
        'frmExportarArchivos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(631, 530)
        Me.Name = "frmExportarArchivos"
        Me.Text = "frmExportarArchivos"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents btn_7 As NetComponentes.NetButton
    Public WithEvents btn_6 As NetComponentes.NetButton
    Public WithEvents btn_5 As NetComponentes.NetButton
    Public WithEvents btn_4 As NetComponentes.NetButton
    Public WithEvents btn_3 As NetComponentes.NetButton
    Public WithEvents btn_2 As NetComponentes.NetButton
    Public WithEvents btn_1 As NetComponentes.NetButton
    Public WithEvents btnPersonas As NetComponentes.NetButton
    Public WithEvents btnExpedientes As NetComponentes.NetButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Protected Friend WithEvents dgBase As NetComponentes.NetDataGridView
    Friend WithEvents check As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents imagen As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagen_2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagen_3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagen_4 As System.Windows.Forms.DataGridViewImageColumn
End Class
