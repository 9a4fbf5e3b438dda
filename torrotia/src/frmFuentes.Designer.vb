<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFuentes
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
        Me.dsFormFuentes = New torrotia.dsFuentes()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblSubFuenteDe = New System.Windows.Forms.Label()
        Me.boxSubFuenteDe = New NetComponentes.NetComboBox(Me.components)
        Me.bnTextos = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregartexto = New System.Windows.Forms.ToolStripButton()
        Me.editartexto = New System.Windows.Forms.ToolStripButton()
        Me.eliminartexto = New System.Windows.Forms.ToolStripButton()
        Me.dgTextos = New NetComponentes.NetDataGridView(Me.components)
        Me.txtTexto = New NetComponentes.NetRichTextBox(Me.components)
        Me.bnAdjuntos = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregaradjunto = New System.Windows.Forms.ToolStripButton()
        Me.eliminaradjunto = New System.Windows.Forms.ToolStripButton()
        Me.dgAdjuntos = New NetComponentes.NetDataGridView(Me.components)
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormFuentes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnTextos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnTextos.SuspendLayout()
        CType(Me.dgTextos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnAdjuntos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnAdjuntos.SuspendLayout()
        CType(Me.dgAdjuntos, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tbEdicion.Controls.Add(Me.lblSubFuenteDe)
        Me.tbEdicion.Controls.Add(Me.boxSubFuenteDe)
        Me.tbEdicion.Controls.Add(Me.bnTextos)
        Me.tbEdicion.Controls.Add(Me.dgTextos)
        Me.tbEdicion.Controls.Add(Me.txtTexto)
        Me.tbEdicion.Controls.Add(Me.bnAdjuntos)
        Me.tbEdicion.Controls.Add(Me.dgAdjuntos)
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
        'dsFormFuentes
        '
        Me.dsFormFuentes.DataSetName = "dsFuentes"
        Me.dsFormFuentes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 15)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(130, 12)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(360, 20)
        Me.txtDescripcion.TabIndex = 1
        '
        'lblSubFuenteDe
        '
        Me.lblSubFuenteDe.AutoSize = True
        Me.lblSubFuenteDe.Location = New System.Drawing.Point(15, 41)
        Me.lblSubFuenteDe.Name = "lblSubFuenteDe"
        Me.lblSubFuenteDe.Text = "Depende de:"
        '
        'boxSubFuenteDe
        '
        Me.boxSubFuenteDe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxSubFuenteDe.EsRequerido = False
        Me.boxSubFuenteDe.Location = New System.Drawing.Point(130, 38)
        Me.boxSubFuenteDe.Name = "boxSubFuenteDe"
        Me.boxSubFuenteDe.Size = New System.Drawing.Size(360, 21)
        Me.boxSubFuenteDe.TabIndex = 2
        '
        'bnTextos
        '
        Me.bnTextos.AddNewItem = Nothing
        Me.bnTextos.CountItem = Nothing
        Me.bnTextos.DeleteItem = Nothing
        Me.bnTextos.Dock = System.Windows.Forms.DockStyle.None
        Me.bnTextos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregartexto, Me.editartexto, Me.eliminartexto})
        Me.bnTextos.Location = New System.Drawing.Point(15, 66)
        Me.bnTextos.MoveFirstItem = Nothing
        Me.bnTextos.MoveLastItem = Nothing
        Me.bnTextos.MoveNextItem = Nothing
        Me.bnTextos.MovePreviousItem = Nothing
        Me.bnTextos.Name = "bnTextos"
        Me.bnTextos.PositionItem = Nothing
        Me.bnTextos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnTextos.Size = New System.Drawing.Size(300, 25)
        Me.bnTextos.TabIndex = 3
        Me.bnTextos.Text = "Textos"
        '
        'agregartexto
        '
        Me.agregartexto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.agregartexto.Name = "agregartexto"
        Me.agregartexto.Text = "Agregar texto"
        '
        'editartexto
        '
        Me.editartexto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.editartexto.Name = "editartexto"
        Me.editartexto.Text = "Editar texto"
        '
        'eliminartexto
        '
        Me.eliminartexto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.eliminartexto.Name = "eliminartexto"
        Me.eliminartexto.Text = "Eliminar texto"
        '
        'dgTextos
        '
        Me.dgTextos.AllowUserToAddRows = False
        Me.dgTextos.AllowUserToDeleteRows = False
        Me.dgTextos.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgTextos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTextos.Location = New System.Drawing.Point(15, 94)
        Me.dgTextos.MultiSelect = False
        Me.dgTextos.Name = "dgTextos"
        Me.dgTextos.ReadOnly = True
        Me.dgTextos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgTextos.Size = New System.Drawing.Size(300, 150)
        Me.dgTextos.TabIndex = 4
        '
        'txtTexto
        '
        Me.txtTexto.Location = New System.Drawing.Point(325, 94)
        Me.txtTexto.Name = "txtTexto"
        Me.txtTexto.ReadOnly = True
        Me.txtTexto.Size = New System.Drawing.Size(320, 150)
        Me.txtTexto.TabIndex = 5
        Me.txtTexto.Text = ""
        '
        'bnAdjuntos
        '
        Me.bnAdjuntos.AddNewItem = Nothing
        Me.bnAdjuntos.CountItem = Nothing
        Me.bnAdjuntos.DeleteItem = Nothing
        Me.bnAdjuntos.Dock = System.Windows.Forms.DockStyle.None
        Me.bnAdjuntos.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregaradjunto, Me.eliminaradjunto})
        Me.bnAdjuntos.Location = New System.Drawing.Point(15, 250)
        Me.bnAdjuntos.MoveFirstItem = Nothing
        Me.bnAdjuntos.MoveLastItem = Nothing
        Me.bnAdjuntos.MoveNextItem = Nothing
        Me.bnAdjuntos.MovePreviousItem = Nothing
        Me.bnAdjuntos.Name = "bnAdjuntos"
        Me.bnAdjuntos.PositionItem = Nothing
        Me.bnAdjuntos.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnAdjuntos.Size = New System.Drawing.Size(300, 25)
        Me.bnAdjuntos.TabIndex = 6
        Me.bnAdjuntos.Text = "Adjuntos"
        '
        'agregaradjunto
        '
        Me.agregaradjunto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.agregaradjunto.Name = "agregaradjunto"
        Me.agregaradjunto.Text = "Agregar adjunto"
        '
        'eliminaradjunto
        '
        Me.eliminaradjunto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.eliminaradjunto.Name = "eliminaradjunto"
        Me.eliminaradjunto.Text = "Eliminar adjunto"
        '
        'dgAdjuntos
        '
        Me.dgAdjuntos.AllowUserToAddRows = False
        Me.dgAdjuntos.AllowUserToDeleteRows = False
        Me.dgAdjuntos.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgAdjuntos.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAdjuntos.Location = New System.Drawing.Point(15, 278)
        Me.dgAdjuntos.MultiSelect = False
        Me.dgAdjuntos.Name = "dgAdjuntos"
        Me.dgAdjuntos.ReadOnly = True
        Me.dgAdjuntos.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgAdjuntos.Size = New System.Drawing.Size(630, 100)
        Me.dgAdjuntos.TabIndex = 7
        '
        'frmFuentes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 435)
        Me.Name = "frmFuentes"
        Me.Text = "frmFuentes"
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormFuentes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnTextos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnTextos.ResumeLayout(False)
        Me.bnTextos.PerformLayout()
        CType(Me.dgTextos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnAdjuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnAdjuntos.ResumeLayout(False)
        Me.bnAdjuntos.PerformLayout()
        CType(Me.dgAdjuntos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormFuentes As torrotia.dsFuentes
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblSubFuenteDe As System.Windows.Forms.Label
    Friend WithEvents boxSubFuenteDe As NetComponentes.NetComboBox
    Friend WithEvents bnTextos As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregartexto As System.Windows.Forms.ToolStripButton
    Friend WithEvents editartexto As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminartexto As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgTextos As NetComponentes.NetDataGridView
    Friend WithEvents txtTexto As NetComponentes.NetRichTextBox
    Friend WithEvents bnAdjuntos As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregaradjunto As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminaradjunto As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgAdjuntos As NetComponentes.NetDataGridView

End Class
