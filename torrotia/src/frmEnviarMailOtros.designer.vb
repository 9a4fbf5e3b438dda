<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnviarMailOtros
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnviarMailOtros))
        Me.txtMail = New NetComponentes.NetTextBox(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblAdvertencia = New System.Windows.Forms.Label()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnGuardar.Enabled = True
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnGuardar.Text = "&Guardar"
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(575, 50)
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
        Me.tabGeneral.Controls.Add(Me.Panel1)
        Me.tabGeneral.Controls.Add(Me.txtMail)
        Me.tabGeneral.Size = New System.Drawing.Size(561, 122)
        '
        'txtMail
        '
        Me.txtMail.ArchivoFiltro = Nothing
        '
        '
        '
        Me.txtMail.Border.Class = "TextBoxBorder"
        Me.txtMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.txtMail.ButtonCustom.Image = CType(resources.GetObject("txtMail.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtMail.ButtonCustom.Visible = True
        Me.txtMail.EsRequerido = False
        Me.txtMail.Location = New System.Drawing.Point(3, 73)
        Me.txtMail.MinLength = 0
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(552, 22)
        Me.txtMail.SoloNumeros = False
        Me.txtMail.TabIndex = 0
        Me.txtMail.TablaCampo = Nothing
        Me.txtMail.TablaNombre = Nothing
        Me.txtMail.TipoBuscador = NetComponentes.NetTextBox.Identificador.NINGUNO
        Me.txtMail.UsaMenuContextual = False
        Me.txtMail.ValidarCampoClave = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.lblAdvertencia)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(555, 50)
        Me.Panel1.TabIndex = 13
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'lblAdvertencia
        '
        Me.lblAdvertencia.Location = New System.Drawing.Point(38, 4)
        Me.lblAdvertencia.Name = "lblAdvertencia"
        Me.lblAdvertencia.Size = New System.Drawing.Size(514, 36)
        Me.lblAdvertencia.TabIndex = 5
        Me.lblAdvertencia.Text = "Ingrese los mail que desea agregar separando por "","" (coma) por ejemplo: mailuno@g" & _
            "mail.com, maildos@gmail.com"
        '
        'frmEnviarMailOtros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 226)
        Me.Name = "frmEnviarMailOtros"
        Me.Text = "frmEnviarMailOtros"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMail As NetComponentes.NetTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAdvertencia As System.Windows.Forms.Label
End Class
