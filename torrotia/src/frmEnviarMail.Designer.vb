<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnviarMail
    Inherits torrotia.frmFomBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnviarMail))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.btnEnviar = New NetComponentes.NetButton(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtMailAsunto = New NetComponentes.NetTextBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnAdjunto = New NetComponentes.NetButton(Me.components)
        Me.lstAdjuntos = New System.Windows.Forms.ListBox
        Me.btnMailPara = New NetComponentes.NetButton(Me.components)
        Me.btnPersonas = New DevComponents.DotNetBar.ButtonItem
        Me.btnOtros = New DevComponents.DotNetBar.ButtonItem
        Me.lstPara = New System.Windows.Forms.ListBox
        Me.boxMailDe = New NetComponentes.NetComboBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.edtDescripcion = New NetComponentes.NetEditorTexto
        Me.ssEstadoMail = New System.Windows.Forms.StatusStrip
        Me.tsEstado = New System.Windows.Forms.ToolStripStatusLabel
        Me.NetFunciones = New NetComponentes.NetFunciones(Me.components)
        Me.NetMail = New NetComponentes.NetMail(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ssEstadoMail.SuspendLayout()
        Me.SuspendLayout()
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
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(786, 50)
        '
        'pbPrincipal
        '
        Me.pbPrincipal.Location = New System.Drawing.Point(648, 0)
        '
        'btnSalir
        '
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSalir.Location = New System.Drawing.Point(1000, 0)
        Me.btnSalir.Text = "&Salir"
        '
        'btnSoporte
        '
        Me.btnSoporte.Image = CType(resources.GetObject("btnSoporte.Image"), System.Drawing.Image)
        Me.btnSoporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnSoporte.Location = New System.Drawing.Point(950, 0)
        Me.btnSoporte.Text = "&Soporte"
        '
        'btnAyuda
        '
        Me.btnAyuda.Image = CType(resources.GetObject("btnAyuda.Image"), System.Drawing.Image)
        Me.btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAyuda.Location = New System.Drawing.Point(900, 0)
        Me.btnAyuda.Text = "&Ayuda"
        '
        'btnReporte
        '
        Me.btnReporte.Image = CType(resources.GetObject("btnReporte.Image"), System.Drawing.Image)
        Me.btnReporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnReporte.Location = New System.Drawing.Point(850, 0)
        Me.btnReporte.Text = "&Reporte"
        Me.btnReporte.Visible = False
        '
        'btnRefrescar
        '
        Me.btnRefrescar.Image = CType(resources.GetObject("btnRefrescar.Image"), System.Drawing.Image)
        Me.btnRefrescar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnRefrescar.Text = "&Refrescar"
        '
        'btnEliminar
        '
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEliminar.Location = New System.Drawing.Point(750, 0)
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.Visible = False
        '
        'btnCancelar
        '
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnCancelar.Location = New System.Drawing.Point(700, 0)
        Me.btnCancelar.Text = "&Cancelar"
        Me.btnCancelar.Visible = False
        '
        'btnGuardar
        '
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnGuardar.Location = New System.Drawing.Point(650, 0)
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.Visible = False
        '
        'btnEditar
        '
        Me.btnEditar.Image = CType(resources.GetObject("btnEditar.Image"), System.Drawing.Image)
        Me.btnEditar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEditar.Location = New System.Drawing.Point(600, 0)
        Me.btnEditar.Text = "&Editar"
        Me.btnEditar.Visible = False
        '
        'btnDuplicar
        '
        Me.btnDuplicar.Image = CType(resources.GetObject("btnDuplicar.Image"), System.Drawing.Image)
        Me.btnDuplicar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnDuplicar.Location = New System.Drawing.Point(550, 0)
        Me.btnDuplicar.Text = "&Duplicar"
        Me.btnDuplicar.Visible = False
        '
        'btnAgregar
        '
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnAgregar.Location = New System.Drawing.Point(500, 0)
        Me.btnAgregar.Text = "&Agregar"
        Me.btnAgregar.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(786, 483)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnEnviar, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 53)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(780, 194)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'btnEnviar
        '
        Me.btnEnviar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnEnviar.Bloqueado = False
        Me.btnEnviar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnEnviar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEnviar.Image = CType(resources.GetObject("btnEnviar.Image"), System.Drawing.Image)
        Me.btnEnviar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.btnEnviar.Location = New System.Drawing.Point(3, 3)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.PermisoIdentificador = NetComponentes.NetButton.Identificador.iPermitir
        Me.btnEnviar.ProcesoNombre = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(54, 188)
        Me.btnEnviar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.btnEnviar.TabIndex = 0
        Me.btnEnviar.TeclaAbreviada = Nothing
        Me.btnEnviar.Text = "Enviar"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtMailAsunto)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnAdjunto)
        Me.Panel1.Controls.Add(Me.lstAdjuntos)
        Me.Panel1.Controls.Add(Me.btnMailPara)
        Me.Panel1.Controls.Add(Me.lstPara)
        Me.Panel1.Controls.Add(Me.boxMailDe)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(63, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(714, 188)
        Me.Panel1.TabIndex = 1
        '
        'txtMailAsunto
        '
        Me.txtMailAsunto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMailAsunto.ArchivoFiltro = Nothing
        Me.txtMailAsunto.Border.Class = "TextBoxBorder"
        Me.txtMailAsunto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMailAsunto.ButtonCustom.Image = CType(resources.GetObject("txtMailAsunto.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtMailAsunto.ButtonCustom.Visible = True
        Me.txtMailAsunto.EsRequerido = False
        Me.txtMailAsunto.Location = New System.Drawing.Point(81, 159)
        Me.txtMailAsunto.MinLength = 0
        Me.txtMailAsunto.Name = "txtMailAsunto"
        Me.txtMailAsunto.Size = New System.Drawing.Size(626, 22)
        Me.txtMailAsunto.SoloNumeros = False
        Me.txtMailAsunto.TabIndex = 21
        Me.txtMailAsunto.TablaCampo = Nothing
        Me.txtMailAsunto.TablaNombre = Nothing
        Me.txtMailAsunto.TipoBuscador = NetComponentes.NetTextBox.Identificador.INICIO
        Me.txtMailAsunto.UsaMenuContextual = False
        Me.txtMailAsunto.ValidarCampoClave = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(38, 159)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Asunto:"
        '
        'btnAdjunto
        '
        Me.btnAdjunto.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAdjunto.Bloqueado = False
        Me.btnAdjunto.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAdjunto.Image = CType(resources.GetObject("btnAdjunto.Image"), System.Drawing.Image)
        Me.btnAdjunto.Location = New System.Drawing.Point(0, 101)
        Me.btnAdjunto.Name = "btnAdjunto"
        Me.btnAdjunto.PermisoIdentificador = NetComponentes.NetButton.Identificador.iPermitir
        Me.btnAdjunto.ProcesoNombre = "btnAdjunto"
        Me.btnAdjunto.Size = New System.Drawing.Size(79, 24)
        Me.btnAdjunto.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.btnAdjunto.TabIndex = 19
        Me.btnAdjunto.TeclaAbreviada = Nothing
        Me.btnAdjunto.Text = "Adjunto:"
        '
        'lstAdjuntos
        '
        Me.lstAdjuntos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstAdjuntos.FormattingEnabled = True
        Me.lstAdjuntos.Location = New System.Drawing.Point(81, 101)
        Me.lstAdjuntos.Name = "lstAdjuntos"
        Me.lstAdjuntos.Size = New System.Drawing.Size(627, 56)
        Me.lstAdjuntos.TabIndex = 18
        '
        'btnMailPara
        '
        Me.btnMailPara.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnMailPara.Bloqueado = False
        Me.btnMailPara.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnMailPara.Image = CType(resources.GetObject("btnMailPara.Image"), System.Drawing.Image)
        Me.btnMailPara.Location = New System.Drawing.Point(0, 29)
        Me.btnMailPara.Name = "btnMailPara"
        Me.btnMailPara.PermisoIdentificador = NetComponentes.NetButton.Identificador.iPermitir
        Me.btnMailPara.ProcesoNombre = "btnMailPara"
        Me.btnMailPara.Size = New System.Drawing.Size(79, 23)
        Me.btnMailPara.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.btnMailPara.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btnPersonas, Me.btnOtros})
        Me.btnMailPara.TabIndex = 17
        Me.btnMailPara.TeclaAbreviada = Nothing
        Me.btnMailPara.Text = "Para:"
        '
        'btnPersonas
        '
        Me.btnPersonas.GlobalItem = False
        Me.btnPersonas.Name = "btnPersonas"
        Me.btnPersonas.Text = "&Personas"
        '
        'btnOtros
        '
        Me.btnOtros.GlobalItem = False
        Me.btnOtros.Name = "btnOtros"
        Me.btnOtros.Text = "&Otros.."
        '
        'lstPara
        '
        Me.lstPara.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstPara.FormattingEnabled = True
        Me.lstPara.Location = New System.Drawing.Point(81, 29)
        Me.lstPara.Name = "lstPara"
        Me.lstPara.Size = New System.Drawing.Size(627, 69)
        Me.lstPara.TabIndex = 16
        '
        'boxMailDe
        '
        Me.boxMailDe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxMailDe.EsRequerido = True
        Me.boxMailDe.FormattingEnabled = True
        Me.boxMailDe.Location = New System.Drawing.Point(81, 3)
        Me.boxMailDe.ModoBusqueda = False
        Me.boxMailDe.Name = "boxMailDe"
        Me.boxMailDe.Size = New System.Drawing.Size(382, 21)
        Me.boxMailDe.TabIndex = 14
        Me.boxMailDe.TablaCampo = Nothing
        Me.boxMailDe.TablaNombre = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(56, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "De:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.edtDescripcion)
        Me.Panel2.Controls.Add(Me.ssEstadoMail)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 253)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(780, 227)
        Me.Panel2.TabIndex = 3
        '
        'edtDescripcion
        '
        Me.edtDescripcion.BackColor = System.Drawing.Color.Transparent
        Me.edtDescripcion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.edtDescripcion.Location = New System.Drawing.Point(0, 0)
        Me.edtDescripcion.Name = "edtDescripcion"
        Me.edtDescripcion.Size = New System.Drawing.Size(780, 205)
        Me.edtDescripcion.TabIndex = 3
        '
        'ssEstadoMail
        '
        Me.ssEstadoMail.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsEstado})
        Me.ssEstadoMail.Location = New System.Drawing.Point(0, 205)
        Me.ssEstadoMail.Name = "ssEstadoMail"
        Me.ssEstadoMail.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ssEstadoMail.Size = New System.Drawing.Size(780, 22)
        Me.ssEstadoMail.TabIndex = 0
        Me.ssEstadoMail.Text = "StatusStrip1"
        '
        'tsEstado
        '
        Me.tsEstado.Name = "tsEstado"
        Me.tsEstado.Size = New System.Drawing.Size(42, 17)
        Me.tsEstado.Text = "Estado"
        '
        'NetMail
        '
        Me.NetMail.FirmaAlPie = Nothing
        Me.NetMail.From = Nothing
        Me.NetMail.MailPasword = Nothing
        Me.NetMail.MailUsuario = Nothing
        Me.NetMail.Puerto = 0
        Me.NetMail.RegistraLogDeEnvio = False
        Me.NetMail.Smtp = Nothing
        '
        'frmEnviarMail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 505)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmEnviarMail"
        Me.Text = "frmEnviarMail"
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        Me.Controls.SetChildIndex(Me.Bar1, 0)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ssEstadoMail.ResumeLayout(False)
        Me.ssEstadoMail.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnEnviar As NetComponentes.NetButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents boxMailDe As NetComponentes.NetComboBox
    Friend WithEvents btnMailPara As NetComponentes.NetButton
    Friend WithEvents lstPara As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAdjunto As NetComponentes.NetButton
    Friend WithEvents txtMailAsunto As NetComponentes.NetTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstAdjuntos As System.Windows.Forms.ListBox
    Friend WithEvents NetFunciones As NetComponentes.NetFunciones
    Friend WithEvents edtDescripcion As NetComponentes.NetEditorTexto
    Friend WithEvents NetMail As NetComponentes.NetMail
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ssEstadoMail As System.Windows.Forms.StatusStrip
    Friend WithEvents tsEstado As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnPersonas As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnOtros As DevComponents.DotNetBar.ButtonItem
End Class
