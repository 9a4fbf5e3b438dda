<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicencia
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
        Dim CharStyle1 As NetComponentes.NetRichTextBox.CharStyle = New NetComponentes.NetRichTextBox.CharStyle
        Dim ParaLineSpacing1 As NetComponentes.NetRichTextBox.ParaLineSpacing = New NetComponentes.NetRichTextBox.ParaLineSpacing
        Dim ParaListStyle1 As NetComponentes.NetRichTextBox.ParaListStyle = New NetComponentes.NetRichTextBox.ParaListStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLicencia))
        Me.txtDetalleLicencia = New NetComponentes.NetRichTextBox(Me.components)
        Me.linkTerminos = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.linkSitioWeb = New System.Windows.Forms.LinkLabel
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnSoporte.Visible = False
        '
        'btnAyuda
        '
        Me.btnAyuda.Image = CType(resources.GetObject("btnAyuda.Image"), System.Drawing.Image)
        Me.btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAyuda.Location = New System.Drawing.Point(100, 0)
        Me.btnAyuda.Text = "&Ayuda"
        Me.btnAyuda.Visible = False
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
        Me.Bar1.Size = New System.Drawing.Size(462, 50)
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
        Me.tabFicha2.Size = New System.Drawing.Size(582, 429)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.linkSitioWeb)
        Me.tabGeneral.Controls.Add(Me.Label3)
        Me.tabGeneral.Controls.Add(Me.PictureBox5)
        Me.tabGeneral.Controls.Add(Me.linkTerminos)
        Me.tabGeneral.Controls.Add(Me.txtDetalleLicencia)
        Me.tabGeneral.Size = New System.Drawing.Size(448, 280)
        '
        'txtDetalleLicencia
        '
        Me.txtDetalleLicencia.AcceptsTab = True
        Me.txtDetalleLicencia.BackColor = System.Drawing.Color.White
        Me.txtDetalleLicencia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDetalleLicencia.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtDetalleLicencia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDetalleLicencia.Location = New System.Drawing.Point(3, 117)
        Me.txtDetalleLicencia.Name = "txtDetalleLicencia"
        Me.txtDetalleLicencia.ReadOnly = True
        CharStyle1.Bold = False
        CharStyle1.Italic = False
        CharStyle1.Link = False
        CharStyle1.Strikeout = False
        CharStyle1.Underline = False
        Me.txtDetalleLicencia.SelectionCharStyle = CharStyle1
        Me.txtDetalleLicencia.SelectionFont2 = New System.Drawing.Font("Microsoft Sans Serif", 0.6!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Inch)
        ParaLineSpacing1.ExactSpacing = 0
        ParaLineSpacing1.SpacingStyle = NetComponentes.NetRichTextBox.ParaLineSpacing.LineSpacingStyle.Multiline_6
        Me.txtDetalleLicencia.SelectionLineSpacing = ParaLineSpacing1
        ParaListStyle1.BulletCharCode = CType(0, Short)
        ParaListStyle1.NumberingStart = CType(0, Short)
        ParaListStyle1.Style = NetComponentes.NetRichTextBox.ParaListStyle.ListStyle.AllLevelsNumbering
        ParaListStyle1.Type = NetComponentes.NetRichTextBox.ParaListStyle.ListType.Bullet
        Me.txtDetalleLicencia.SelectionListType = ParaListStyle1
        Me.txtDetalleLicencia.SelectionOffsetType = NetComponentes.NetRichTextBox.OffsetType.RightIndent
        Me.txtDetalleLicencia.SelectionSpaceAfter = 0
        Me.txtDetalleLicencia.SelectionSpaceBefore = 0
        Me.txtDetalleLicencia.Size = New System.Drawing.Size(442, 160)
        Me.txtDetalleLicencia.TabIndex = 1
        Me.txtDetalleLicencia.Text = ""
        '
        'linkTerminos
        '
        Me.linkTerminos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.linkTerminos.AutoSize = True
        Me.linkTerminos.Location = New System.Drawing.Point(4, 92)
        Me.linkTerminos.Name = "linkTerminos"
        Me.linkTerminos.Size = New System.Drawing.Size(176, 13)
        Me.linkTerminos.TabIndex = 20
        Me.linkTerminos.TabStop = True
        Me.linkTerminos.Text = "Leer términos y condiciones de uso."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(158, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "©"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(21, 33)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(141, 38)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 21
        Me.PictureBox5.TabStop = False
        '
        'linkSitioWeb
        '
        Me.linkSitioWeb.AutoSize = True
        Me.linkSitioWeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkSitioWeb.Location = New System.Drawing.Point(28, 70)
        Me.linkSitioWeb.Name = "linkSitioWeb"
        Me.linkSitioWeb.Size = New System.Drawing.Size(126, 16)
        Me.linkSitioWeb.TabIndex = 24
        Me.linkSitioWeb.TabStop = True
        Me.linkSitioWeb.Text = "www.torrotia.com.ar"
        '
        'frmLicencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 384)
        Me.Name = "frmLicencia"
        Me.Text = "frmLicencia"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents linkTerminos As System.Windows.Forms.LinkLabel
    Friend WithEvents txtDetalleLicencia As NetComponentes.NetRichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents linkSitioWeb As System.Windows.Forms.LinkLabel
End Class
