<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentosPlantillas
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
        Me.dsFormPlantillasDocumentos = New torrotia.dsPlantillasDocumentos()
        Me.pnlDatos = New System.Windows.Forms.Panel()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.txtNombre = New NetComponentes.NetTextBox(Me.components)
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblTipoPlantilla = New System.Windows.Forms.Label()
        Me.boxTiposPlantillas = New NetComponentes.NetComboBox(Me.components)
        Me.chekActivo = New System.Windows.Forms.CheckBox()
        Me.btnNodos = New System.Windows.Forms.Button()
        Me.NetEditor = New NetComponentes.NetEditorTexto()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        Me.pnlDatos.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormPlantillasDocumentos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.NetEditor)
        Me.tbEdicion.Controls.Add(Me.pnlDatos)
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
        'dsFormPlantillasDocumentos
        '
        Me.dsFormPlantillasDocumentos.DataSetName = "dsPlantillasDocumentos"
        Me.dsFormPlantillasDocumentos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pnlDatos
        '
        Me.pnlDatos.Controls.Add(Me.lblNombre)
        Me.pnlDatos.Controls.Add(Me.txtNombre)
        Me.pnlDatos.Controls.Add(Me.lblDescripcion)
        Me.pnlDatos.Controls.Add(Me.txtDescripcion)
        Me.pnlDatos.Controls.Add(Me.lblTipoPlantilla)
        Me.pnlDatos.Controls.Add(Me.boxTiposPlantillas)
        Me.pnlDatos.Controls.Add(Me.chekActivo)
        Me.pnlDatos.Controls.Add(Me.btnNodos)
        Me.pnlDatos.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlDatos.Location = New System.Drawing.Point(0, 0)
        Me.pnlDatos.Name = "pnlDatos"
        Me.pnlDatos.Size = New System.Drawing.Size(657, 84)
        Me.pnlDatos.TabIndex = 0
        '
        'lblNombre
        '
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Location = New System.Drawing.Point(10, 9)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Text = "Nombre:"
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.Color.White
        Me.txtNombre.EsRequerido = True
        Me.txtNombre.Location = New System.Drawing.Point(100, 6)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(300, 20)
        Me.txtNombre.TabIndex = 1
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(10, 35)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.EsRequerido = False
        Me.txtDescripcion.Location = New System.Drawing.Point(100, 32)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(300, 20)
        Me.txtDescripcion.TabIndex = 2
        '
        'lblTipoPlantilla
        '
        Me.lblTipoPlantilla.AutoSize = True
        Me.lblTipoPlantilla.Location = New System.Drawing.Point(10, 61)
        Me.lblTipoPlantilla.Name = "lblTipoPlantilla"
        Me.lblTipoPlantilla.Text = "Tipo plantilla:"
        '
        'boxTiposPlantillas
        '
        Me.boxTiposPlantillas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposPlantillas.EsRequerido = False
        Me.boxTiposPlantillas.Location = New System.Drawing.Point(100, 58)
        Me.boxTiposPlantillas.Name = "boxTiposPlantillas"
        Me.boxTiposPlantillas.Size = New System.Drawing.Size(300, 21)
        Me.boxTiposPlantillas.TabIndex = 3
        '
        'chekActivo
        '
        Me.chekActivo.AutoSize = True
        Me.chekActivo.Checked = True
        Me.chekActivo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chekActivo.Location = New System.Drawing.Point(420, 8)
        Me.chekActivo.Name = "chekActivo"
        Me.chekActivo.TabIndex = 4
        Me.chekActivo.Text = "Activo"
        Me.chekActivo.UseVisualStyleBackColor = True
        '
        'btnNodos
        '
        Me.btnNodos.Location = New System.Drawing.Point(420, 56)
        Me.btnNodos.Name = "btnNodos"
        Me.btnNodos.Size = New System.Drawing.Size(120, 23)
        Me.btnNodos.TabIndex = 5
        Me.btnNodos.Text = "Insertar nodo..."
        Me.btnNodos.UseVisualStyleBackColor = True
        '
        'NetEditor
        '
        Me.NetEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetEditor.Location = New System.Drawing.Point(0, 84)
        Me.NetEditor.Name = "NetEditor"
        Me.NetEditor.Size = New System.Drawing.Size(657, 302)
        Me.NetEditor.TabIndex = 6
        '
        'frmDocumentosPlantillas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 435)
        Me.Name = "frmDocumentosPlantillas"
        Me.Text = "frmDocumentosPlantillas"
        Me.tbBuscar.ResumeLayout(False)
        Me.pnlDatos.ResumeLayout(False)
        Me.pnlDatos.PerformLayout()
        Me.tbEdicion.ResumeLayout(False)
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormPlantillasDocumentos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormPlantillasDocumentos As torrotia.dsPlantillasDocumentos
    Friend WithEvents pnlDatos As System.Windows.Forms.Panel
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As NetComponentes.NetTextBox
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblTipoPlantilla As System.Windows.Forms.Label
    Friend WithEvents boxTiposPlantillas As NetComponentes.NetComboBox
    Friend WithEvents chekActivo As System.Windows.Forms.CheckBox
    Friend WithEvents btnNodos As System.Windows.Forms.Button
    Friend WithEvents NetEditor As NetComponentes.NetEditorTexto

End Class
