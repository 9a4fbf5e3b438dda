<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpedientesFiltros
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpedientesFiltros))
        Me.Label10 = New System.Windows.Forms.Label
        Me.boxEstadosExpedientes = New NetComponentes.NetComboBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtAutos = New NetComponentes.NetTextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.boxTiposExpedientes = New NetComponentes.NetComboBox(Me.components)
        Me.Label14 = New System.Windows.Forms.Label
        Me.boxAsignacion = New NetComponentes.NetComboBox(Me.components)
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
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(511, 25)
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
        '
        'tabFicha2
        '
        Me.tabFicha2.Size = New System.Drawing.Size(582, 439)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.Label14)
        Me.tabGeneral.Controls.Add(Me.boxAsignacion)
        Me.tabGeneral.Controls.Add(Me.Label2)
        Me.tabGeneral.Controls.Add(Me.boxTiposExpedientes)
        Me.tabGeneral.Controls.Add(Me.Label10)
        Me.tabGeneral.Controls.Add(Me.boxEstadosExpedientes)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Controls.Add(Me.txtAutos)
        Me.tabGeneral.Size = New System.Drawing.Size(497, 168)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(37, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "Estado:"
        '
        'boxEstadosExpedientes
        '
        Me.boxEstadosExpedientes.BackColor = System.Drawing.Color.White
        Me.boxEstadosExpedientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxEstadosExpedientes.EsRequerido = False
        Me.boxEstadosExpedientes.FormattingEnabled = True
        Me.boxEstadosExpedientes.Location = New System.Drawing.Point(83, 44)
        Me.boxEstadosExpedientes.ModoBusqueda = False
        Me.boxEstadosExpedientes.Name = "boxEstadosExpedientes"
        Me.boxEstadosExpedientes.Size = New System.Drawing.Size(267, 21)
        Me.boxEstadosExpedientes.TabIndex = 2
        Me.boxEstadosExpedientes.TablaCampo = Nothing
        Me.boxEstadosExpedientes.TablaNombre = "EXPEDIENTES"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(44, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Autos:"
        '
        'txtAutos
        '
        Me.txtAutos.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtAutos.Border.Class = "TextBoxBorder"
        Me.txtAutos.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAutos.ButtonCustom.Image = CType(resources.GetObject("txtAutos.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtAutos.ButtonCustom.Visible = True
        Me.txtAutos.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAutos.EsRequerido = True
        Me.txtAutos.Location = New System.Drawing.Point(83, 16)
        Me.txtAutos.MinLength = 0
        Me.txtAutos.Name = "txtAutos"
        Me.txtAutos.Size = New System.Drawing.Size(382, 22)
        Me.txtAutos.SoloNumeros = False
        Me.txtAutos.TabIndex = 1
        Me.txtAutos.TablaCampo = "AUTOS"
        Me.txtAutos.TablaNombre = "EXPEDIENTES"
        Me.txtAutos.TipoBuscador = NetComponentes.NetTextBox.Identificador.NINGUNO
        Me.txtAutos.UsaMenuContextual = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(48, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Tipo:"
        '
        'boxTiposExpedientes
        '
        Me.boxTiposExpedientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposExpedientes.EsRequerido = False
        Me.boxTiposExpedientes.FormattingEnabled = True
        Me.boxTiposExpedientes.Location = New System.Drawing.Point(83, 71)
        Me.boxTiposExpedientes.ModoBusqueda = False
        Me.boxTiposExpedientes.Name = "boxTiposExpedientes"
        Me.boxTiposExpedientes.Size = New System.Drawing.Size(267, 21)
        Me.boxTiposExpedientes.TabIndex = 3
        Me.boxTiposExpedientes.TablaCampo = Nothing
        Me.boxTiposExpedientes.TablaNombre = "EXPEDIENTES"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(20, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(62, 13)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "Asignación:"
        '
        'boxAsignacion
        '
        Me.boxAsignacion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxAsignacion.EsRequerido = False
        Me.boxAsignacion.FormattingEnabled = True
        Me.boxAsignacion.Location = New System.Drawing.Point(83, 98)
        Me.boxAsignacion.ModoBusqueda = False
        Me.boxAsignacion.Name = "boxAsignacion"
        Me.boxAsignacion.Size = New System.Drawing.Size(267, 21)
        Me.boxAsignacion.TabIndex = 4
        Me.boxAsignacion.TablaCampo = Nothing
        Me.boxAsignacion.TablaNombre = "EXPEDIENTES"
        '
        'frmExpedientesFiltros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 247)
        Me.Name = "frmExpedientesFiltros"
        Me.Text = "frmExpedientesFiltros"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents boxEstadosExpedientes As NetComponentes.NetComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAutos As NetComponentes.NetTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents boxTiposExpedientes As NetComponentes.NetComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents boxAsignacion As NetComponentes.NetComboBox
End Class
