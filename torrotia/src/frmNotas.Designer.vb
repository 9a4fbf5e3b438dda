<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotas
    Inherits torrotia.frmVALVONIABase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotas))
        Dim CharStyle1 As NetComponentes.NetRichTextBox.CharStyle = New NetComponentes.NetRichTextBox.CharStyle
        Dim ParaLineSpacing1 As NetComponentes.NetRichTextBox.ParaLineSpacing = New NetComponentes.NetRichTextBox.ParaLineSpacing
        Dim ParaListStyle1 As NetComponentes.NetRichTextBox.ParaListStyle = New NetComponentes.NetRichTextBox.ParaListStyle
        Me.txtTexto = New NetComponentes.NetRichTextBox(Me.components)
        Me.NetBDStr = New NetComponentes.NetBDStr(Me.components)
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.checkMarca = New System.Windows.Forms.CheckBox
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
        Me.Bar1.Controls.Add(Me.checkMarca)
        Me.Bar1.Size = New System.Drawing.Size(422, 25)
        Me.Bar1.Controls.SetChildIndex(Me.checkMarca, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnGuardar, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnCancelar, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnAyuda, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnSoporte, 0)
        Me.Bar1.Controls.SetChildIndex(Me.btnSalir, 0)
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
        Me.tabFicha2.Size = New System.Drawing.Size(582, 237)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.txtTexto)
        Me.tabGeneral.Size = New System.Drawing.Size(408, 210)
        '
        'txtTexto
        '
        Me.txtTexto.AcceptsTab = True
        Me.txtTexto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTexto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTexto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTexto.Location = New System.Drawing.Point(3, 3)
        Me.txtTexto.Name = "txtTexto"
        CharStyle1.Bold = False
        CharStyle1.Italic = False
        CharStyle1.Link = False
        CharStyle1.Strikeout = False
        CharStyle1.Underline = False
        Me.txtTexto.SelectionCharStyle = CharStyle1
        Me.txtTexto.SelectionFont2 = New System.Drawing.Font("Microsoft Sans Serif", 5.95!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Inch)
        ParaLineSpacing1.ExactSpacing = 0
        ParaLineSpacing1.SpacingStyle = NetComponentes.NetRichTextBox.ParaLineSpacing.LineSpacingStyle.INCH_Exactly
        Me.txtTexto.SelectionLineSpacing = ParaLineSpacing1
        ParaListStyle1.BulletCharCode = CType(0, Short)
        ParaListStyle1.NumberingStart = CType(0, Short)
        ParaListStyle1.Style = NetComponentes.NetRichTextBox.ParaListStyle.ListStyle.STYLE_NONE
        ParaListStyle1.Type = NetComponentes.NetRichTextBox.ParaListStyle.ListType.LIST_BULLET
        Me.txtTexto.SelectionListType = ParaListStyle1
        Me.txtTexto.SelectionOffsetType = NetComponentes.NetRichTextBox.OffsetType.FIRSTLINEINDENT
        Me.txtTexto.SelectionSpaceAfter = 0
        Me.txtTexto.SelectionSpaceBefore = 0
        Me.txtTexto.Size = New System.Drawing.Size(402, 204)
        Me.txtTexto.TabIndex = 0
        Me.txtTexto.Text = ""
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL
        '
        'checkMarca
        '
        Me.checkMarca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.checkMarca.AutoSize = True
        Me.checkMarca.BackColor = System.Drawing.Color.Transparent
        Me.checkMarca.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkMarca.Location = New System.Drawing.Point(315, 3)
        Me.checkMarca.Name = "checkMarca"
        Me.checkMarca.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.checkMarca.Size = New System.Drawing.Size(103, 20)
        Me.checkMarca.TabIndex = 32
        Me.checkMarca.Text = "Seguimiento:"
        Me.checkMarca.UseVisualStyleBackColor = False
        '
        'frmNotas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(422, 289)
        Me.Name = "frmNotas"
        Me.Opacity = 0.8
        Me.Text = "frmNotas"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.Bar1.PerformLayout()
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtTexto As NetComponentes.NetRichTextBox
    Friend WithEvents NetBDStr As NetComponentes.NetBDStr
    Protected Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Friend WithEvents checkMarca As System.Windows.Forms.CheckBox
End Class
