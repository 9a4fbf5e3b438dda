<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTareas
    Inherits torrotia.frmABM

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
        Me.txtBuscar = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.dsFormTareas = New torrotia.dsTareas()
        Me.bnTareas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbAgregarTarea = New System.Windows.Forms.ToolStripButton()
        Me.tbEditarTarea = New System.Windows.Forms.ToolStripButton()
        Me.tbEliminarTarea = New System.Windows.Forms.ToolStripButton()
        Me.dgTareas = New NetComponentes.NetDataGridView()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormTareas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnTareas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnTareas.SuspendLayout()
        CType(Me.dgTareas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.dgTareas)
        Me.tbEdicion.Controls.Add(Me.bnTareas)
        '
        'txtBuscar
        '
        Me.txtBuscar.ArchivoFiltro = Nothing
        Me.txtBuscar.CamposBusqueda = NetComponentes.NetTextBoxSearch.IdentificadorBusqueda.Letras
        Me.txtBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBuscar.EsRequerido = False
        Me.txtBuscar.Location = New System.Drawing.Point(0, 0)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(467, 20)
        Me.txtBuscar.SoloMayusculas = False
        Me.txtBuscar.SoloNumeros = False
        Me.txtBuscar.TabIndex = 7
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.Varchar
        '
        'dsFormTareas
        '
        Me.dsFormTareas.DataSetName = "dsTareas"
        Me.dsFormTareas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bnTareas
        '
        Me.bnTareas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbAgregarTarea, Me.tbEditarTarea, Me.tbEliminarTarea})
        Me.bnTareas.Location = New System.Drawing.Point(3, 3)
        Me.bnTareas.Name = "bnTareas"
        Me.bnTareas.TabIndex = 0
        '
        'tbAgregarTarea
        '
        Me.tbAgregarTarea.Name = "tbAgregarTarea"
        Me.tbAgregarTarea.Text = "Agregar tarea"
        '
        'tbEditarTarea
        '
        Me.tbEditarTarea.Name = "tbEditarTarea"
        Me.tbEditarTarea.Text = "Editar tarea"
        '
        'tbEliminarTarea
        '
        Me.tbEliminarTarea.Name = "tbEliminarTarea"
        Me.tbEliminarTarea.Text = "Eliminar tarea"
        '
        'dgTareas
        '
        Me.dgTareas.AllowUserToAddRows = False
        Me.dgTareas.AllowUserToDeleteRows = False
        Me.dgTareas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgTareas.Name = "dgTareas"
        Me.dgTareas.ReadOnly = True
        Me.dgTareas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTareas.TabIndex = 1
        '
        'frmTareas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 435)
        Me.Name = "frmTareas"
        Me.Text = "frmTareas"
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormTareas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnTareas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnTareas.ResumeLayout(False)
        Me.bnTareas.PerformLayout()
        CType(Me.dgTareas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormTareas As torrotia.dsTareas
    Friend WithEvents bnTareas As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbAgregarTarea As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbEditarTarea As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbEliminarTarea As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgTareas As NetComponentes.NetDataGridView

End Class
