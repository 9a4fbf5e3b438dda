<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalendario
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnColores = New NetComponentes.NetButton(Me.components)
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.DateNavigator1 = New DevComponents.DotNetBar.Schedule.DateNavigator
        Me.CalendarView = New DevComponents.DotNetBar.Schedule.CalendarView
        Me.mnuEvento = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuAgregar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEliminar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuEditar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActualizar = New System.Windows.Forms.ToolStripMenuItem
        Me.NetBDAdaptador = New NetComponentes.NetBDAdaptador(Me.components)
        Me.dsFormCalendario = New torrotia.dsCalendario
        Me.TableLayoutPanel1.SuspendLayout()
        Me.mnuEvento.SuspendLayout()
        CType(Me.dsFormCalendario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnColores, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSalir, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(623, 36)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnColores
        '
        Me.btnColores.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnColores.Bloqueado = False
        Me.btnColores.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnColores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnColores.Location = New System.Drawing.Point(3, 3)
        Me.btnColores.Name = "btnColores"
        Me.btnColores.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnColores.ProcesoNombre = "btnColores"
        Me.btnColores.Size = New System.Drawing.Size(124, 30)
        Me.btnColores.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnColores.TabIndex = 0
        Me.btnColores.TeclaAbreviada = Nothing
        Me.btnColores.Text = "&Colores"
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Location = New System.Drawing.Point(133, 3)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(124, 30)
        Me.btnSalir.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnSalir.TabIndex = 1
        Me.btnSalir.TeclaAbreviada = Nothing
        Me.btnSalir.Text = "&Salir"
        '
        'DateNavigator1
        '
        Me.DateNavigator1.CalendarView = Me.CalendarView
        Me.DateNavigator1.CanvasColor = System.Drawing.SystemColors.Control
        Me.DateNavigator1.Dock = System.Windows.Forms.DockStyle.Top
        Me.DateNavigator1.Location = New System.Drawing.Point(0, 36)
        Me.DateNavigator1.Name = "DateNavigator1"
        Me.DateNavigator1.Size = New System.Drawing.Size(623, 30)
        Me.DateNavigator1.TabIndex = 1
        '
        'CalendarView
        '
        Me.CalendarView.ContainerControlProcessDialogKey = True
        Me.CalendarView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalendarView.Is24HourFormat = True
        Me.CalendarView.Location = New System.Drawing.Point(0, 66)
        Me.CalendarView.Name = "CalendarView"
        Me.CalendarView.SelectedView = DevComponents.DotNetBar.Schedule.eCalendarView.Day
        Me.CalendarView.Size = New System.Drawing.Size(623, 378)
        Me.CalendarView.TabIndex = 2
        Me.CalendarView.TimeSlotDuration = 30
        '
        'mnuEvento
        '
        Me.mnuEvento.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAgregar, Me.mnuEliminar, Me.mnuEditar, Me.mnuActualizar})
        Me.mnuEvento.Name = "mnuEvento"
        Me.mnuEvento.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuEvento.Size = New System.Drawing.Size(127, 92)
        '
        'mnuAgregar
        '
        Me.mnuAgregar.Name = "mnuAgregar"
        Me.mnuAgregar.Size = New System.Drawing.Size(126, 22)
        Me.mnuAgregar.Text = "&Agregar"
        '
        'mnuEliminar
        '
        Me.mnuEliminar.Name = "mnuEliminar"
        Me.mnuEliminar.Size = New System.Drawing.Size(126, 22)
        Me.mnuEliminar.Text = "&Eliminar"
        '
        'mnuEditar
        '
        Me.mnuEditar.Name = "mnuEditar"
        Me.mnuEditar.Size = New System.Drawing.Size(126, 22)
        Me.mnuEditar.Text = "Editar"
        '
        'mnuActualizar
        '
        Me.mnuActualizar.Name = "mnuActualizar"
        Me.mnuActualizar.Size = New System.Drawing.Size(126, 22)
        Me.mnuActualizar.Text = "Actualizar"
        '
        'NetBDAdaptador
        '
        Me.NetBDAdaptador.StringConexion = Nothing
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL
        '
        'dsFormCalendario
        '
        Me.dsFormCalendario.DataSetName = "dsCalendario"
        Me.dsFormCalendario.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmCalendario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 466)
        Me.Controls.Add(Me.CalendarView)
        Me.Controls.Add(Me.DateNavigator1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmCalendario"
        Me.Text = "Calendario"
        Me.Controls.SetChildIndex(Me.CalendarView, 0)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.mnuEvento.ResumeLayout(False)
        CType(Me.dsFormCalendario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnColores As NetComponentes.NetButton
    Friend WithEvents btnSalir As NetComponentes.NetButton
    Friend WithEvents DateNavigator1 As DevComponents.DotNetBar.Schedule.DateNavigator
    Public WithEvents CalendarView As DevComponents.DotNetBar.Schedule.CalendarView
    Friend WithEvents mnuEvento As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuAgregar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEliminar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActualizar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetBDAdaptador As NetComponentes.NetBDAdaptador
    Friend WithEvents dsFormCalendario As torrotia.dsCalendario
End Class
