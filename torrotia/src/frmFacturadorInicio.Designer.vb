<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFacturadorInicio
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFacturadorInicio))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.boxPuestos = New NetComponentes.NetComboBox(Me.components)
        Me.btnIniciarSesion = New NetComponentes.NetButton(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSalir
        '
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.Location = New System.Drawing.Point(120, 0)
        '
        'btnSoporte
        '
        Me.btnSoporte.Image = CType(resources.GetObject("btnSoporte.Image"), System.Drawing.Image)
        Me.btnSoporte.Location = New System.Drawing.Point(90, 0)
        '
        'btnAyuda
        '
        Me.btnAyuda.Image = CType(resources.GetObject("btnAyuda.Image"), System.Drawing.Image)
        Me.btnAyuda.Location = New System.Drawing.Point(60, 0)
        '
        'btnCancelar
        '
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        '
        'btnGuardar
        '
        Me.btnGuardar.Enabled = True
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.Visible = False
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(325, 25)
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
        Me.tabFicha2.Size = New System.Drawing.Size(582, 349)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.btnIniciarSesion)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Controls.Add(Me.boxPuestos)
        Me.tabGeneral.Size = New System.Drawing.Size(311, 176)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Puesto:"
        '
        'boxPuestos
        '
        Me.boxPuestos.BackColor = System.Drawing.Color.White
        Me.boxPuestos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPuestos.EsRequerido = True
        Me.boxPuestos.FormattingEnabled = True
        Me.boxPuestos.Location = New System.Drawing.Point(53, 71)
        Me.boxPuestos.ModoBusqueda = False
        Me.boxPuestos.Name = "boxPuestos"
        Me.boxPuestos.Size = New System.Drawing.Size(236, 21)
        Me.boxPuestos.TabIndex = 46
        Me.boxPuestos.TablaCampo = Nothing
        Me.boxPuestos.TablaNombre = Nothing
        '
        'btnIniciarSesion
        '
        Me.btnIniciarSesion.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnIniciarSesion.Bloqueado = False
        Me.btnIniciarSesion.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnIniciarSesion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnIniciarSesion.Image = CType(resources.GetObject("btnIniciarSesion.Image"), System.Drawing.Image)
        Me.btnIniciarSesion.Location = New System.Drawing.Point(3, 145)
        Me.btnIniciarSesion.Name = "btnIniciarSesion"
        Me.btnIniciarSesion.PermisoIdentificador = NetComponentes.NetButton.Identificador.VACIO
        Me.btnIniciarSesion.ProcesoNombre = "btnIniciarSesion"
        Me.btnIniciarSesion.Size = New System.Drawing.Size(305, 28)
        Me.btnIniciarSesion.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnIniciarSesion.TabIndex = 48
        Me.btnIniciarSesion.Text = "Iniciar"
        '
        'frmFacturadorInicio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(325, 255)
        Me.Name = "frmFacturadorInicio"
        Me.Text = "frmFacturadorInicio"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents boxPuestos As NetComponentes.NetComboBox
    Friend WithEvents btnIniciarSesion As NetComponentes.NetButton
End Class
