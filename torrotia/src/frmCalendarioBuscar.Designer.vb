<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalendarioBuscar
    Inherits frmBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalendarioBuscar))
        Me.tabGeneral = New System.Windows.Forms.TabControl()
        Me.tbGeneral = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.btnAceptar = New NetComponentes.NetButton(Me.components)
        Me.radioTodos = New System.Windows.Forms.RadioButton()
        Me.radioPorFecha = New System.Windows.Forms.RadioButton()
        Me.dateFechaFin = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dateFechaInicio = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tabGeneral.SuspendLayout()
        Me.tbGeneral.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.tbGeneral)
        Me.tabGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabGeneral.Location = New System.Drawing.Point(0, 0)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.SelectedIndex = 0
        Me.tabGeneral.Size = New System.Drawing.Size(360, 254)
        Me.tabGeneral.TabIndex = 2
        '
        'tbGeneral
        '
        Me.tbGeneral.Controls.Add(Me.TableLayoutPanel1)
        Me.tbGeneral.Controls.Add(Me.GroupBox1)
        Me.tbGeneral.Location = New System.Drawing.Point(4, 22)
        Me.tbGeneral.Name = "tbGeneral"
        Me.tbGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.tbGeneral.Size = New System.Drawing.Size(352, 228)
        Me.tbGeneral.TabIndex = 1
        Me.tbGeneral.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnSalir, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAceptar, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(346, 36)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.Location = New System.Drawing.Point(176, 3)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(167, 30)
        Me.btnSalir.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnSalir.TabIndex = 2
        Me.btnSalir.TeclaAbreviada = Nothing
        Me.btnSalir.Text = "&Salir"
        '
        'btnAceptar
        '
        Me.btnAceptar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAceptar.Bloqueado = False
        Me.btnAceptar.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.Location = New System.Drawing.Point(3, 3)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnAceptar.ProcesoNombre = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(167, 30)
        Me.btnAceptar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.TeclaAbreviada = Nothing
        Me.btnAceptar.Text = "&Aceptar"
        '
        'radioTodos
        '
        Me.radioTodos.AutoSize = True
        Me.radioTodos.Checked = True
        Me.radioTodos.Location = New System.Drawing.Point(55, 19)
        Me.radioTodos.Name = "radioTodos"
        Me.radioTodos.Size = New System.Drawing.Size(55, 17)
        Me.radioTodos.TabIndex = 0
        Me.radioTodos.TabStop = True
        Me.radioTodos.Text = "Todos"
        Me.radioTodos.UseVisualStyleBackColor = True
        '
        'radioPorFecha
        '
        Me.radioPorFecha.AutoSize = True
        Me.radioPorFecha.Location = New System.Drawing.Point(157, 19)
        Me.radioPorFecha.Name = "radioPorFecha"
        Me.radioPorFecha.Size = New System.Drawing.Size(77, 17)
        Me.radioPorFecha.TabIndex = 9
        Me.radioPorFecha.TabStop = True
        Me.radioPorFecha.Text = "Por Fecha:"
        Me.radioPorFecha.UseVisualStyleBackColor = True
        '
        'dateFechaFin
        '
        Me.dateFechaFin.Location = New System.Drawing.Point(55, 110)
        Me.dateFechaFin.Name = "dateFechaFin"
        Me.dateFechaFin.Size = New System.Drawing.Size(234, 20)
        Me.dateFechaFin.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 111)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Hasta:"
        '
        'dateFechaInicio
        '
        Me.dateFechaInicio.Location = New System.Drawing.Point(55, 84)
        Me.dateFechaInicio.Name = "dateFechaInicio"
        Me.dateFechaInicio.Size = New System.Drawing.Size(234, 20)
        Me.dateFechaInicio.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Desde:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radioTodos)
        Me.GroupBox1.Controls.Add(Me.radioPorFecha)
        Me.GroupBox1.Controls.Add(Me.dateFechaFin)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dateFechaInicio)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 150)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'frmCalendarioBuscar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 254)
        Me.Controls.Add(Me.tabGeneral)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmCalendarioBuscar"
        Me.Text = "frmCalendarioBuscar"
        Me.Controls.SetChildIndex(Me.tabGeneral, 0)
        Me.tabGeneral.ResumeLayout(False)
        Me.tbGeneral.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabGeneral As System.Windows.Forms.TabControl
    Friend WithEvents tbGeneral As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dateFechaFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dateFechaInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnAceptar As NetComponentes.NetButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSalir As NetComponentes.NetButton
    Friend WithEvents radioTodos As System.Windows.Forms.RadioButton
    Friend WithEvents radioPorFecha As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
