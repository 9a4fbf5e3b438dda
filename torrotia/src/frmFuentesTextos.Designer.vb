<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFuentesTextos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFuentesTextos))
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.timeFecha = New NetComponentes.NetDateTimePicker(Me.components)
        Me.Label18 = New System.Windows.Forms.Label()
        Me.chekActivo = New System.Windows.Forms.CheckBox()
        Me.txtFallos = New NetComponentes.NetRichTextBox(Me.components)
        Me.txtTexto = New NetComponentes.NetRichTextBox(Me.components)
        Me.txtTitulo = New NetComponentes.NetTextBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAutor = New NetComponentes.NetTextBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.timeFecha, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Bar1.Size = New System.Drawing.Size(532, 25)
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
        Me.tabGeneral.Controls.Add(Me.TableLayoutPanel3)
        Me.tabGeneral.Size = New System.Drawing.Size(518, 382)
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(512, 376)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtAutor)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.timeFecha)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.chekActivo)
        Me.Panel2.Controls.Add(Me.txtFallos)
        Me.Panel2.Controls.Add(Me.txtTexto)
        Me.Panel2.Controls.Add(Me.txtTitulo)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(506, 370)
        Me.Panel2.TabIndex = 1
        '
        'timeFecha
        '
        '
        '
        '
        Me.timeFecha.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.timeFecha.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFecha.ButtonCustom.Image = CType(resources.GetObject("timeFecha.ButtonCustom.Image"), System.Drawing.Image)
        Me.timeFecha.ButtonCustom.Visible = True
        Me.timeFecha.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.timeFecha.ButtonDropDown.Visible = True
        Me.timeFecha.EsRequerido = False
        Me.timeFecha.Location = New System.Drawing.Point(38, 10)
        '
        '
        '
        Me.timeFecha.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.timeFecha.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.timeFecha.MonthCalendar.BackgroundStyle.Class = ""
        Me.timeFecha.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFecha.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.Class = ""
        Me.timeFecha.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFecha.MonthCalendar.DisplayMonth = New Date(2013, 8, 1, 0, 0, 0, 0)
        Me.timeFecha.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.timeFecha.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.Class = ""
        Me.timeFecha.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.timeFecha.MonthCalendar.TodayButtonVisible = True
        Me.timeFecha.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.timeFecha.Name = "timeFecha"
        Me.timeFecha.Size = New System.Drawing.Size(144, 20)
        Me.timeFecha.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.timeFecha.TabIndex = 1
        Me.timeFecha.UsaMenuContextual = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(433, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 95
        Me.Label18.Text = "Activo:"
        '
        'chekActivo
        '
        Me.chekActivo.AutoSize = True
        Me.chekActivo.Checked = True
        Me.chekActivo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chekActivo.Location = New System.Drawing.Point(474, 10)
        Me.chekActivo.Name = "chekActivo"
        Me.chekActivo.Size = New System.Drawing.Size(15, 14)
        Me.chekActivo.TabIndex = 2
        Me.chekActivo.UseVisualStyleBackColor = True
        '
        'txtFallos
        '
        Me.txtFallos.AcceptsTab = True
        Me.txtFallos.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFallos.Location = New System.Drawing.Point(38, 91)
        Me.txtFallos.Name = "txtFallos"
        Me.txtFallos.Size = New System.Drawing.Size(453, 43)
        Me.txtFallos.TabIndex = 4
        Me.txtFallos.Text = ""
        '
        'txtTexto
        '
        Me.txtTexto.AcceptsTab = True
        Me.txtTexto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTexto.Location = New System.Drawing.Point(38, 140)
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.Size = New System.Drawing.Size(451, 227)
        Me.txtTexto.TabIndex = 5
        Me.txtTexto.Text = ""
        '
        'txtTitulo
        '
        Me.txtTitulo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtTitulo.Border.Class = "TextBoxBorder"
        Me.txtTitulo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtTitulo.ButtonCustom.Image = CType(resources.GetObject("txtTitulo.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtTitulo.ButtonCustom.Visible = True
        Me.txtTitulo.EsRequerido = True
        Me.txtTitulo.Location = New System.Drawing.Point(38, 36)
        Me.txtTitulo.MinLength = 0
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New System.Drawing.Size(453, 22)
        Me.txtTitulo.SoloNumeros = False
        Me.txtTitulo.TabIndex = 3
        Me.txtTitulo.TablaCampo = "TITULO"
        Me.txtTitulo.TablaNombre = "FUENTESTEXTOS"
        Me.txtTitulo.TipoBuscador = NetComponentes.NetTextBox.Identificador.NINGUNO
        Me.txtTitulo.UsaMenuContextual = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-1, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Fecha:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(2, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Fallos:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Texto:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Titulo:"
        '
        'txtAutor
        '
        Me.txtAutor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtAutor.Border.Class = "TextBoxBorder"
        Me.txtAutor.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtAutor.ButtonCustom.Image = CType(resources.GetObject("NetTextBox1.ButtonCustom.Image"), System.Drawing.Image)
        Me.txtAutor.ButtonCustom.Visible = True
        Me.txtAutor.EsRequerido = False
        Me.txtAutor.Location = New System.Drawing.Point(38, 64)
        Me.txtAutor.MinLength = 0
        Me.txtAutor.Name = "txtAutor"
        Me.txtAutor.Size = New System.Drawing.Size(453, 22)
        Me.txtAutor.SoloNumeros = False
        Me.txtAutor.TabIndex = 97
        Me.txtAutor.TablaCampo = "AUTOR"
        Me.txtAutor.TablaNombre = "FUENTESTEXTOS"
        Me.txtAutor.TipoBuscador = NetComponentes.NetTextBox.Identificador.NINGUNO
        Me.txtAutor.UsaMenuContextual = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "Autor:"
        '
        'frmFuentesTextos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(532, 461)
        Me.Name = "frmFuentesTextos"
        Me.Text = "frmFuentesTextos"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.timeFecha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents timeFecha As NetComponentes.NetDateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents chekActivo As System.Windows.Forms.CheckBox
    Friend WithEvents txtFallos As NetComponentes.NetRichTextBox
    Friend WithEvents txtTexto As NetComponentes.NetRichTextBox
    Friend WithEvents txtTitulo As NetComponentes.NetTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAutor As NetComponentes.NetTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
