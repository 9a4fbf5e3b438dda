Option Compare Text
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVALVONIAFiltro
    Inherits torrotia.frmBase

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVALVONIAFiltro))
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.btnSoporte = New NetComponentes.NetButton(Me.components)
        Me.btnAyuda = New NetComponentes.NetButton(Me.components)
        Me.btnCancelar = New NetComponentes.NetButton(Me.components)
        Me.btnGuardar = New NetComponentes.NetButton(Me.components)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.NetFunciones = New NetComponentes.NetFunciones(Me.components)
        Me.TabVALVONIA = New System.Windows.Forms.TabControl
        Me.tabGeneral = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnAceptar = New NetComponentes.NetButton(Me.components)
        Me.dateFechaFin = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dateFechaInicio = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.tabFicha2 = New System.Windows.Forms.TabPage
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.TabVALVONIA.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Controls.Add(Me.btnSalir)
        Me.Bar1.Controls.Add(Me.btnSoporte)
        Me.Bar1.Controls.Add(Me.btnAyuda)
        Me.Bar1.Controls.Add(Me.btnCancelar)
        Me.Bar1.Controls.Add(Me.btnGuardar)
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.MinimumSize = New System.Drawing.Size(0, 50)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(381, 50)
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabIndex = 3
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "Bar1"
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSalir.FocusCuesEnabled = False
        Me.btnSalir.Location = New System.Drawing.Point(200, 0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.ENM_LECTURA
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(50, 50)
        Me.btnSalir.TabIndex = 31
        Me.btnSalir.TeclaAbreviada = "F12"
        Me.btnSalir.Tooltip = "Salir"
        '
        'btnSoporte
        '
        Me.btnSoporte.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSoporte.Bloqueado = False
        Me.btnSoporte.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSoporte.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnSoporte.FocusCuesEnabled = False
        Me.btnSoporte.Location = New System.Drawing.Point(150, 0)
        Me.btnSoporte.Name = "btnSoporte"
        Me.btnSoporte.PermisoIdentificador = NetComponentes.NetButton.Identificador.ENM_LECTURA
        Me.btnSoporte.ProcesoNombre = "btnSoporte"
        Me.btnSoporte.Size = New System.Drawing.Size(50, 50)
        Me.btnSoporte.TabIndex = 30
        Me.btnSoporte.TeclaAbreviada = "F11"
        Me.btnSoporte.Tooltip = "Soporte"
        '
        'btnAyuda
        '
        Me.btnAyuda.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAyuda.Bloqueado = False
        Me.btnAyuda.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAyuda.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnAyuda.FocusCuesEnabled = False
        Me.btnAyuda.Location = New System.Drawing.Point(100, 0)
        Me.btnAyuda.Name = "btnAyuda"
        Me.btnAyuda.PermisoIdentificador = NetComponentes.NetButton.Identificador.ENM_LECTURA
        Me.btnAyuda.ProcesoNombre = "btnAyuda"
        Me.btnAyuda.Size = New System.Drawing.Size(50, 50)
        Me.btnAyuda.TabIndex = 29
        Me.btnAyuda.TeclaAbreviada = "F1"
        Me.btnAyuda.Tooltip = "Ayuda"
        '
        'btnCancelar
        '
        Me.btnCancelar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelar.Bloqueado = False
        Me.btnCancelar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnCancelar.Enabled = False
        Me.btnCancelar.FocusCuesEnabled = False
        Me.btnCancelar.Location = New System.Drawing.Point(50, 0)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.PermisoIdentificador = NetComponentes.NetButton.Identificador.ENM_LECTURA
        Me.btnCancelar.ProcesoNombre = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(50, 50)
        Me.btnCancelar.TabIndex = 28
        Me.btnCancelar.TeclaAbreviada = "ESC"
        Me.btnCancelar.Tooltip = "Cancelar"
        Me.btnCancelar.Visible = False
        '
        'btnGuardar
        '
        Me.btnGuardar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnGuardar.Bloqueado = False
        Me.btnGuardar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnGuardar.Dock = System.Windows.Forms.DockStyle.Left
        Me.btnGuardar.Enabled = False
        Me.btnGuardar.FocusCuesEnabled = False
        Me.btnGuardar.Location = New System.Drawing.Point(0, 0)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.PermisoIdentificador = NetComponentes.NetButton.Identificador.ENM_LECTURA
        Me.btnGuardar.ProcesoNombre = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(50, 50)
        Me.btnGuardar.TabIndex = 27
        Me.btnGuardar.TeclaAbreviada = "F10"
        Me.btnGuardar.Tooltip = "Guardar"
        Me.btnGuardar.Visible = False
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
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
        'TabVALVONIA
        '
        Me.TabVALVONIA.Controls.Add(Me.tabGeneral)
        Me.TabVALVONIA.Controls.Add(Me.tabFicha2)
        Me.TabVALVONIA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabVALVONIA.Location = New System.Drawing.Point(0, 50)
        Me.TabVALVONIA.Name = "TabVALVONIA"
        Me.TabVALVONIA.SelectedIndex = 0
        Me.TabVALVONIA.Size = New System.Drawing.Size(381, 255)
        Me.TabVALVONIA.TabIndex = 4
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.Panel1)
        Me.tabGeneral.Controls.Add(Me.dateFechaFin)
        Me.tabGeneral.Controls.Add(Me.Label2)
        Me.tabGeneral.Controls.Add(Me.dateFechaInicio)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Location = New System.Drawing.Point(4, 22)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.tabGeneral.Size = New System.Drawing.Size(373, 229)
        Me.tabGeneral.TabIndex = 0
        Me.tabGeneral.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnAceptar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 192)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(367, 34)
        Me.Panel1.TabIndex = 13
        '
        'btnAceptar
        '
        Me.btnAceptar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAceptar.Bloqueado = False
        Me.btnAceptar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.Location = New System.Drawing.Point(0, 0)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.PermisoIdentificador = NetComponentes.NetButton.Identificador.ENM_INSERCION
        Me.btnAceptar.ProcesoNombre = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(367, 34)
        Me.btnAceptar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.TeclaAbreviada = Nothing
        Me.btnAceptar.Text = "&Aceptar"
        '
        'dateFechaFin
        '
        Me.dateFechaFin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateFechaFin.Location = New System.Drawing.Point(86, 84)
        Me.dateFechaFin.Name = "dateFechaFin"
        Me.dateFechaFin.Size = New System.Drawing.Size(255, 20)
        Me.dateFechaFin.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Hasta:"
        '
        'dateFechaInicio
        '
        Me.dateFechaInicio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dateFechaInicio.Location = New System.Drawing.Point(86, 58)
        Me.dateFechaInicio.Name = "dateFechaInicio"
        Me.dateFechaInicio.Size = New System.Drawing.Size(255, 20)
        Me.dateFechaInicio.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Desde:"
        '
        'tabFicha2
        '
        Me.tabFicha2.Location = New System.Drawing.Point(4, 22)
        Me.tabFicha2.Name = "tabFicha2"
        Me.tabFicha2.Size = New System.Drawing.Size(373, 254)
        Me.tabFicha2.TabIndex = 1
        Me.tabFicha2.UseVisualStyleBackColor = True
        '
        'frmVALVONIAFiltro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(381, 327)
        Me.Controls.Add(Me.TabVALVONIA)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "frmVALVONIAFiltro"
        Me.Text = "frmVALVONIAFiltro"
        Me.Controls.SetChildIndex(Me.Bar1, 0)
        Me.Controls.SetChildIndex(Me.TabVALVONIA, 0)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.TabVALVONIA.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Public WithEvents btnSalir As NetComponentes.NetButton
    Public WithEvents btnSoporte As NetComponentes.NetButton
    Public WithEvents btnAyuda As NetComponentes.NetButton
    Public WithEvents btnCancelar As NetComponentes.NetButton
    Public WithEvents btnGuardar As NetComponentes.NetButton
    Protected Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents NetFunciones As NetComponentes.NetFunciones
    Protected Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Protected Friend WithEvents tabFicha2 As System.Windows.Forms.TabPage
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Protected Friend WithEvents Label2 As System.Windows.Forms.Label
    Protected Friend WithEvents Label1 As System.Windows.Forms.Label
    Protected Friend WithEvents TabVALVONIA As System.Windows.Forms.TabControl
    Protected Friend WithEvents dateFechaFin As System.Windows.Forms.DateTimePicker
    Protected Friend WithEvents dateFechaInicio As System.Windows.Forms.DateTimePicker
    Protected Friend WithEvents btnAceptar As NetComponentes.NetButton
End Class
