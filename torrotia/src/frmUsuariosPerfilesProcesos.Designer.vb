<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuariosPerfilesProcesos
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
        Me.dsFormPerfiles = New torrotia.dsPerfiles()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblProcesos = New System.Windows.Forms.Label()
        Me.bnProcesos = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregarproceso = New System.Windows.Forms.ToolStripButton()
        Me.eliminarproceso = New System.Windows.Forms.ToolStripButton()
        Me.dgProcesos = New NetComponentes.NetDataGridView(Me.components)
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormPerfiles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnProcesos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnProcesos.SuspendLayout()
        CType(Me.dgProcesos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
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
        Me.txtBuscar.TablaCampo = Nothing
        Me.txtBuscar.TablaNombre = Nothing
        Me.txtBuscar.TabStop = False
        Me.txtBuscar.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.Varchar
        '
        'dsFormPerfiles
        '
        Me.dsFormPerfiles.DataSetName = "dsPerfiles"
        Me.dsFormPerfiles.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        Me.tbEdicion.Controls.Add(Me.lblProcesos)
        Me.tbEdicion.Controls.Add(Me.bnProcesos)
        Me.tbEdicion.Controls.Add(Me.dgProcesos)
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 23)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(120, 13)
        Me.lblDescripcion.TabIndex = 51
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.ArchivoFiltro = Nothing
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(150, 20)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(300, 22)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 1
        Me.txtDescripcion.TablaCampo = "DESCRIPCION"
        Me.txtDescripcion.TablaNombre = "ACCPERFILES"
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'lblProcesos
        '
        Me.lblProcesos.AutoSize = True
        Me.lblProcesos.Location = New System.Drawing.Point(15, 60)
        Me.lblProcesos.Size = New System.Drawing.Size(120, 13)
        Me.lblProcesos.Name = "lblProcesos"
        Me.lblProcesos.Text = "Procesos:"
        '
        'bnProcesos
        '
        Me.bnProcesos.AddNewItem = Nothing
        Me.bnProcesos.CountItem = Nothing
        Me.bnProcesos.DeleteItem = Nothing
        Me.bnProcesos.Dock = System.Windows.Forms.DockStyle.None
        Me.bnProcesos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregarproceso, Me.eliminarproceso})
        Me.bnProcesos.MoveFirstItem = Nothing
        Me.bnProcesos.MoveLastItem = Nothing
        Me.bnProcesos.MoveNextItem = Nothing
        Me.bnProcesos.MovePreviousItem = Nothing
        Me.bnProcesos.Name = "bnProcesos"
        Me.bnProcesos.PositionItem = Nothing
        Me.bnProcesos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnProcesos.Text = "bnProcesos"
        '
        'agregarproceso
        '
        Me.agregarproceso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.agregarproceso.Name = "agregarproceso"
        Me.agregarproceso.Text = "Agregar"
        '
        'eliminarproceso
        '
        Me.eliminarproceso.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.eliminarproceso.Name = "eliminarproceso"
        Me.eliminarproceso.Text = "Eliminar"
        Me.bnProcesos.Location = New System.Drawing.Point(15, 78)
        Me.bnProcesos.Size = New System.Drawing.Size(300, 25)
        '
        'dgProcesos
        '
        Me.dgProcesos.AllowUserToAddRows = False
        Me.dgProcesos.AllowUserToDeleteRows = False
        Me.dgProcesos.MultiSelect = False
        Me.dgProcesos.Name = "dgProcesos"
        Me.dgProcesos.ReadOnly = True
        Me.dgProcesos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgProcesos.Location = New System.Drawing.Point(15, 106)
        Me.dgProcesos.Size = New System.Drawing.Size(450, 250)
        '
        'frmUsuariosPerfilesProcesos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Name = "frmUsuariosPerfilesProcesos"
        Me.Text = "Perfiles / "
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormPerfiles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnProcesos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnProcesos.ResumeLayout(False)
        Me.bnProcesos.PerformLayout()
        CType(Me.dgProcesos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormPerfiles As torrotia.dsPerfiles
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblProcesos As System.Windows.Forms.Label
    Friend WithEvents bnProcesos As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregarproceso As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminarproceso As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgProcesos As NetComponentes.NetDataGridView

End Class
