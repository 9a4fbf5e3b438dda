<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGruposFormulas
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
        Me.dsFormGruposFormulas = New torrotia.dsGruposFormulas()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.bnFormulas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregar = New System.Windows.Forms.ToolStripButton()
        Me.eliminar = New System.Windows.Forms.ToolStripButton()
        Me.dgFormulas = New NetComponentes.NetDataGridView(Me.components)
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormGruposFormulas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnFormulas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnFormulas.SuspendLayout()
        CType(Me.dgFormulas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        Me.tbEdicion.Controls.Add(Me.bnFormulas)
        Me.tbEdicion.Controls.Add(Me.dgFormulas)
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
        'dsFormGruposFormulas
        '
        Me.dsFormGruposFormulas.DataSetName = "dsGruposFormulas"
        Me.dsFormGruposFormulas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 23)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(130, 20)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(360, 20)
        Me.txtDescripcion.TabIndex = 1
        '
        'bnFormulas
        '
        Me.bnFormulas.AddNewItem = Nothing
        Me.bnFormulas.CountItem = Nothing
        Me.bnFormulas.DeleteItem = Nothing
        Me.bnFormulas.Dock = System.Windows.Forms.DockStyle.None
        Me.bnFormulas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregar, Me.eliminar})
        Me.bnFormulas.Location = New System.Drawing.Point(15, 52)
        Me.bnFormulas.MoveFirstItem = Nothing
        Me.bnFormulas.MoveLastItem = Nothing
        Me.bnFormulas.MoveNextItem = Nothing
        Me.bnFormulas.MovePreviousItem = Nothing
        Me.bnFormulas.Name = "bnFormulas"
        Me.bnFormulas.PositionItem = Nothing
        Me.bnFormulas.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnFormulas.Size = New System.Drawing.Size(200, 25)
        Me.bnFormulas.TabIndex = 2
        Me.bnFormulas.Text = "Fórmulas del grupo"
        '
        'agregar
        '
        Me.agregar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.agregar.Name = "agregar"
        Me.agregar.Text = "Agregar fórmula"
        '
        'eliminar
        '
        Me.eliminar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.eliminar.Name = "eliminar"
        Me.eliminar.Text = "Quitar fórmula"
        '
        'dgFormulas
        '
        Me.dgFormulas.AllowUserToAddRows = False
        Me.dgFormulas.AllowUserToDeleteRows = False
        Me.dgFormulas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgFormulas.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgFormulas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFormulas.Location = New System.Drawing.Point(15, 80)
        Me.dgFormulas.Name = "dgFormulas"
        Me.dgFormulas.ReadOnly = True
        Me.dgFormulas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFormulas.Size = New System.Drawing.Size(620, 290)
        Me.dgFormulas.TabIndex = 3
        '
        'frmGruposFormulas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 435)
        Me.Name = "frmGruposFormulas"
        Me.Text = "frmGruposFormulas"
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormGruposFormulas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnFormulas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnFormulas.ResumeLayout(False)
        Me.bnFormulas.PerformLayout()
        CType(Me.dgFormulas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormGruposFormulas As torrotia.dsGruposFormulas
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents bnFormulas As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgFormulas As NetComponentes.NetDataGridView

End Class
