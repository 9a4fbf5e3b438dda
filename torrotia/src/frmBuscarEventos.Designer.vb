<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarEventos
    Inherits torrotia.frmBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscarEventos))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.tabResultado = New System.Windows.Forms.TabControl
        Me.tbResultado = New System.Windows.Forms.TabPage
        Me.dgBase = New NetComponentes.NetDataGridView(Me.components)
        Me.imagen = New System.Windows.Forms.DataGridViewImageColumn
        Me.tabBuscar = New System.Windows.Forms.TabControl
        Me.tbBuscar = New System.Windows.Forms.TabPage
        Me.btnBuscar = New NetComponentes.NetButton(Me.components)
        Me.radioTodos = New System.Windows.Forms.RadioButton
        Me.radioPorFecha = New System.Windows.Forms.RadioButton
        Me.dateFechaFin = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.dateFechaInicio = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.dsFormCalendario = New torrotia.dsCalendario
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tabResultado.SuspendLayout()
        Me.tbResultado.SuspendLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBuscar.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        CType(Me.dsFormCalendario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.tabResultado, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tabBuscar, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 137.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(651, 371)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'tabResultado
        '
        Me.tabResultado.Controls.Add(Me.tbResultado)
        Me.tabResultado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabResultado.Location = New System.Drawing.Point(3, 140)
        Me.tabResultado.Name = "tabResultado"
        Me.tabResultado.SelectedIndex = 0
        Me.tabResultado.Size = New System.Drawing.Size(645, 228)
        Me.tabResultado.TabIndex = 6
        '
        'tbResultado
        '
        Me.tbResultado.Controls.Add(Me.dgBase)
        Me.tbResultado.Location = New System.Drawing.Point(4, 22)
        Me.tbResultado.Name = "tbResultado"
        Me.tbResultado.Padding = New System.Windows.Forms.Padding(3)
        Me.tbResultado.Size = New System.Drawing.Size(637, 202)
        Me.tbResultado.TabIndex = 1
        Me.tbResultado.Text = "Resultado"
        Me.tbResultado.UseVisualStyleBackColor = True
        '
        'dgBase
        '
        Me.dgBase.AllowUserToAddRows = False
        Me.dgBase.AllowUserToDeleteRows = False
        Me.dgBase.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgBase.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgBase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgBase.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.imagen})
        Me.dgBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBase.Location = New System.Drawing.Point(3, 3)
        Me.dgBase.MultiSelect = False
        Me.dgBase.Name = "dgBase"
        Me.dgBase.ReadOnly = True
        Me.dgBase.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBase.Size = New System.Drawing.Size(631, 196)
        Me.dgBase.TabIndex = 0
        '
        'imagen
        '
        Me.imagen.HeaderText = ""
        Me.imagen.Name = "imagen"
        Me.imagen.ReadOnly = True
        Me.imagen.Visible = False
        Me.imagen.Width = 50
        '
        'tabBuscar
        '
        Me.tabBuscar.Controls.Add(Me.tbBuscar)
        Me.tabBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBuscar.Location = New System.Drawing.Point(3, 3)
        Me.tabBuscar.Multiline = True
        Me.tabBuscar.Name = "tabBuscar"
        Me.tabBuscar.SelectedIndex = 0
        Me.tabBuscar.Size = New System.Drawing.Size(645, 131)
        Me.tabBuscar.TabIndex = 5
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.btnSalir)
        Me.tbBuscar.Controls.Add(Me.btnBuscar)
        Me.tbBuscar.Controls.Add(Me.radioTodos)
        Me.tbBuscar.Controls.Add(Me.radioPorFecha)
        Me.tbBuscar.Controls.Add(Me.dateFechaFin)
        Me.tbBuscar.Controls.Add(Me.Label2)
        Me.tbBuscar.Controls.Add(Me.dateFechaInicio)
        Me.tbBuscar.Controls.Add(Me.Label1)
        Me.tbBuscar.Location = New System.Drawing.Point(4, 22)
        Me.tbBuscar.Name = "tbBuscar"
        Me.tbBuscar.Size = New System.Drawing.Size(637, 105)
        Me.tbBuscar.TabIndex = 0
        Me.tbBuscar.Text = "Buscar     "
        Me.tbBuscar.UseVisualStyleBackColor = True
        '
        'btnBuscar
        '
        Me.btnBuscar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnBuscar.Bloqueado = False
        Me.btnBuscar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.Location = New System.Drawing.Point(290, 41)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Todos
        Me.btnBuscar.ProcesoNombre = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(42, 45)
        Me.btnBuscar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnBuscar.TabIndex = 16
        Me.btnBuscar.TeclaAbreviada = Nothing
        '
        'radioTodos
        '
        Me.radioTodos.AutoSize = True
        Me.radioTodos.Checked = True
        Me.radioTodos.Location = New System.Drawing.Point(87, 12)
        Me.radioTodos.Name = "radioTodos"
        Me.radioTodos.Size = New System.Drawing.Size(55, 17)
        Me.radioTodos.TabIndex = 11
        Me.radioTodos.TabStop = True
        Me.radioTodos.Text = "Todos"
        Me.radioTodos.UseVisualStyleBackColor = True
        '
        'radioPorFecha
        '
        Me.radioPorFecha.AutoSize = True
        Me.radioPorFecha.Location = New System.Drawing.Point(148, 12)
        Me.radioPorFecha.Name = "radioPorFecha"
        Me.radioPorFecha.Size = New System.Drawing.Size(77, 17)
        Me.radioPorFecha.TabIndex = 15
        Me.radioPorFecha.TabStop = True
        Me.radioPorFecha.Text = "Por Fecha:"
        Me.radioPorFecha.UseVisualStyleBackColor = True
        '
        'dateFechaFin
        '
        Me.dateFechaFin.Location = New System.Drawing.Point(50, 66)
        Me.dateFechaFin.Name = "dateFechaFin"
        Me.dateFechaFin.Size = New System.Drawing.Size(234, 20)
        Me.dateFechaFin.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Hasta:"
        '
        'dateFechaInicio
        '
        Me.dateFechaInicio.Location = New System.Drawing.Point(50, 40)
        Me.dateFechaInicio.Name = "dateFechaInicio"
        Me.dateFechaInicio.Size = New System.Drawing.Size(234, 20)
        Me.dateFechaInicio.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Desde:"
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.TextoMySQL
        '
        'dsFormCalendario
        '
        Me.dsFormCalendario.DataSetName = "dsCalendario"
        Me.dsFormCalendario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.Location = New System.Drawing.Point(336, 41)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.Todos
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(42, 45)
        Me.btnSalir.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSalir.TabIndex = 17
        Me.btnSalir.TeclaAbreviada = Nothing
        '
        'frmBuscarEventos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 393)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmBuscarEventos"
        Me.Text = "frmBuscarEventos"
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.tabResultado.ResumeLayout(False)
        Me.tbResultado.ResumeLayout(False)
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBuscar.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbBuscar.PerformLayout()
        CType(Me.dsFormCalendario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Protected Friend WithEvents tabResultado As System.Windows.Forms.TabControl
    Protected Friend WithEvents tbResultado As System.Windows.Forms.TabPage
    Protected Friend WithEvents dgBase As NetComponentes.NetDataGridView
    Friend WithEvents imagen As System.Windows.Forms.DataGridViewImageColumn
    Public WithEvents tabBuscar As System.Windows.Forms.TabControl
    Public WithEvents tbBuscar As System.Windows.Forms.TabPage
    Friend WithEvents radioTodos As System.Windows.Forms.RadioButton
    Friend WithEvents radioPorFecha As System.Windows.Forms.RadioButton
    Friend WithEvents dateFechaFin As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dateFechaInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnBuscar As NetComponentes.NetButton
    Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Friend WithEvents dsFormCalendario As torrotia.dsCalendario
    Friend WithEvents btnSalir As NetComponentes.NetButton
End Class
