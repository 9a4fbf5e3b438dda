<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGuardarComo
    Inherits frmVALVONIABase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGuardarComo))
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtDestino = New NetComponentes.NetTextBox(Me.components)
        Me.NetArchivos = New NetComponentes.NetManejodeArchivos(Me.components)
        Me.pbPrincipal = New System.Windows.Forms.ProgressBar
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
        Me.Bar1.Controls.Add(Me.pbPrincipal)
        Me.Bar1.Size = New System.Drawing.Size(472, 25)
        Me.Bar1.Controls.SetChildIndex(Me.btnGuardar, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnCancelar, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnAyuda, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnSoporte, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnSalir, 0)
        Me.Bar1.Controls.SetChildIndex(Me.pbPrincipal, 0)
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
        Me.tabGeneral.Controls.Add(Me.txtDestino)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Size = New System.Drawing.Size(458, 149)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Destino:"
        '
        'txtDestino
        '
        '
        '
        '
        Me.txtDestino.Border.Class = "TextBoxBorder"
        Me.txtDestino.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDestino.ButtonCustom.Image = CType(resources.GetObject("txtDestino.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtDestino.ButtonCustom.Visible = True
        Me.txtDestino.ButtonCustom2.Image = CType(resources.GetObject("txtDestino.ButtonCustom2.Image"), System.Drawing.Image)
        Me.txtDestino.ButtonCustom2.Visible = True
        Me.txtDestino.EsRequerido = False
        Me.txtDestino.Location = New System.Drawing.Point(58, 34)
        Me.txtDestino.MinLength = 0
        Me.txtDestino.Name = "txtDestino"
        Me.txtDestino.Size = New System.Drawing.Size(385, 22)
        Me.txtDestino.SoloNumeros = False
        Me.txtDestino.TabIndex = 1
        Me.txtDestino.TablaCampo = Nothing
        Me.txtDestino.TablaNombre = Nothing
        Me.txtDestino.TipoBuscador = NetComponentes.NetTextBox.Identificador.iUsuarios
        Me.txtDestino.UsaMenuContextual = False
        '
        'pbPrincipal
        '
        Me.pbPrincipal.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbPrincipal.Location = New System.Drawing.Point(334, 0)
        Me.pbPrincipal.Name = "pbPrincipal"
        Me.pbPrincipal.Size = New System.Drawing.Size(138, 25)
        Me.pbPrincipal.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.pbPrincipal.TabIndex = 94
        Me.pbPrincipal.Visible = False
        '
        'frmGuardarComo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 228)
        Me.Name = "frmGuardarComo"
        Me.Text = "frmGuardarComo"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDestino As NetComponentes.NetTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NetArchivos As NetComponentes.NetManejodeArchivos
    Protected Friend WithEvents pbPrincipal As System.Windows.Forms.ProgressBar
End Class
