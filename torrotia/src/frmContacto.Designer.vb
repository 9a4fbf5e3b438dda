<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmContacto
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContacto))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.boxTipo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAsunto = New NetComponentes.NetTextBox(Me.components)
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnEnviar = New NetComponentes.NetButton(Me.components)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.NetLog = New NetComponentes.NetLog(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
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
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(435, 25)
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
        Me.tabGeneral.Controls.Add(Me.Label3)
        Me.tabGeneral.Controls.Add(Me.txtDescripcion)
        Me.tabGeneral.Controls.Add(Me.txtAsunto)
        Me.tabGeneral.Controls.Add(Me.Label2)
        Me.tabGeneral.Controls.Add(Me.boxTipo)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Size = New System.Drawing.Size(421, 345)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(38, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tipo:"
        '
        'boxTipo
        '
        Me.boxTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTipo.FormattingEnabled = True
        Me.boxTipo.Items.AddRange(New Object() {"CONSULTA", "ERROR", "RECOMENDACIÓN"})
        Me.boxTipo.Location = New System.Drawing.Point(70, 14)
        Me.boxTipo.Name = "boxTipo"
        Me.boxTipo.Size = New System.Drawing.Size(326, 21)
        Me.boxTipo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Asunto:"
        '
        'txtAsunto
        '
        '
        '
        '
        Me.txtAsunto.Border.Class = "TextBoxBorder"
        Me.txtAsunto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAsunto.ButtonCustom.Image = CType(resources.GetObject("txtAsunto.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtAsunto.ButtonCustom.Visible = True
        Me.txtAsunto.EsRequerido = True
        Me.txtAsunto.Location = New System.Drawing.Point(70, 41)
        Me.txtAsunto.MinLength = 0
        Me.txtAsunto.Name = "txtAsunto"
        Me.txtAsunto.Size = New System.Drawing.Size(326, 22)
        Me.txtAsunto.SoloNumeros = False
        Me.txtAsunto.TabIndex = 3
        Me.txtAsunto.TablaCampo = Nothing
        Me.txtAsunto.TablaNombre = Nothing
        Me.txtAsunto.TipoBuscador = NetComponentes.NetTextBox.Identificador.Ninguna
        Me.txtAsunto.UsaMenuContextual = False
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.ButtonCustom.Image = CType(resources.GetObject("txtDescripcion.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtDescripcion.ButtonCustom.Visible = True
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(70, 69)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(327, 231)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 4
        Me.txtDescripcion.TablaCampo = Nothing
        Me.txtDescripcion.TablaNombre = Nothing
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Ninguna
        Me.txtDescripcion.UsaMenuContextual = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Descripción:"
        '
        'btnEnviar
        '
        Me.btnEnviar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEnviar.Bloqueado = False
        Me.btnEnviar.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.btnEnviar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnEnviar.Image = CType(resources.GetObject("btnEnviar.Image"), System.Drawing.Image)
        Me.btnEnviar.Location = New System.Drawing.Point(332, 3)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguna
        Me.btnEnviar.ProcesoNombre = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(80, 33)
        Me.btnEnviar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.btnEnviar.TabIndex = 6
        Me.btnEnviar.Text = "&Enviar"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnEnviar, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 303)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(415, 39)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'frmContacto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 424)
        Me.Name = "frmContacto"
        Me.Text = "frmContacto"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents txtAsunto As NetComponentes.NetTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents boxTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnEnviar As NetComponentes.NetButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NetLog As NetComponentes.NetLog
End Class
