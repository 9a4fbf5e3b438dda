<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComprobantesEmitidosFiltros
    Inherits torrotia.frmVALVONIAFiltro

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComprobantesEmitidosFiltros))
        Me.chkComprobantesEmitidos = New System.Windows.Forms.RadioButton
        Me.chkSubdiarioIVA = New System.Windows.Forms.RadioButton
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabVALVONIA.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(406, 50)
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
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.chkComprobantesEmitidos)
        Me.tabGeneral.Controls.Add(Me.chkSubdiarioIVA)
        Me.tabGeneral.Size = New System.Drawing.Size(398, 279)
        Me.tabGeneral.Controls.SetChildIndex(Me.Label2, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.Label1, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.dateFechaFin, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.dateFechaInicio, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.chkSubdiarioIVA, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.chkComprobantesEmitidos, 0)
        Me.tabGeneral.Controls.SetChildIndex(Me.Panel1, 0)
        '
        'tabFicha2
        '
        Me.tabFicha2.Size = New System.Drawing.Size(373, 410)
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(3, 242)
        Me.Panel1.Size = New System.Drawing.Size(392, 34)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(29, 133)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(27, 107)
        '
        'TabVALVONIA
        '
        Me.TabVALVONIA.Size = New System.Drawing.Size(406, 305)
        '
        'dateFechaFin
        '
        Me.dateFechaFin.Location = New System.Drawing.Point(71, 132)
        Me.dateFechaFin.MinDate = System.Windows.Forms.DateTimePicker.MinimumDateTime
        Me.dateFechaFin.Size = New System.Drawing.Size(305, 20)
        Me.dateFechaFin.Value = New Date(2021, 7, 19, 16, 32, 53, 104)
        '
        'dateFechaInicio
        '
        Me.dateFechaInicio.Location = New System.Drawing.Point(71, 106)
        Me.dateFechaInicio.Size = New System.Drawing.Size(305, 20)
        Me.dateFechaInicio.Value = New Date(2021, 7, 19, 16, 32, 53, 104)
        '
        'btnAceptar
        '
        Me.btnAceptar.Size = New System.Drawing.Size(392, 34)
        '
        'chkComprobantesEmitidos
        '
        Me.chkComprobantesEmitidos.AutoSize = True
        Me.chkComprobantesEmitidos.Checked = True
        Me.chkComprobantesEmitidos.Location = New System.Drawing.Point(71, 53)
        Me.chkComprobantesEmitidos.Name = "chkComprobantesEmitidos"
        Me.chkComprobantesEmitidos.Size = New System.Drawing.Size(134, 17)
        Me.chkComprobantesEmitidos.TabIndex = 14
        Me.chkComprobantesEmitidos.TabStop = True
        Me.chkComprobantesEmitidos.Text = "Comprobantes emitidos"
        Me.chkComprobantesEmitidos.UseVisualStyleBackColor = True
        '
        'chkSubdiarioIVA
        '
        Me.chkSubdiarioIVA.AutoSize = True
        Me.chkSubdiarioIVA.Location = New System.Drawing.Point(221, 53)
        Me.chkSubdiarioIVA.Name = "chkSubdiarioIVA"
        Me.chkSubdiarioIVA.Size = New System.Drawing.Size(89, 17)
        Me.chkSubdiarioIVA.TabIndex = 15
        Me.chkSubdiarioIVA.Text = "Subdiario IVA"
        Me.chkSubdiarioIVA.UseVisualStyleBackColor = True
        '
        'frmComprobantesEmitidosFiltros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 377)
        Me.Name = "frmComprobantesEmitidosFiltros"
        Me.Text = "frmComprobantesEmitidosFiltros"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabVALVONIA.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkComprobantesEmitidos As System.Windows.Forms.RadioButton
    Friend WithEvents chkSubdiarioIVA As System.Windows.Forms.RadioButton
End Class
