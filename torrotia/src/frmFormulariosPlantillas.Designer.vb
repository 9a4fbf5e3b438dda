<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormulariosPlantillas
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
        Me.dsFormPlantillasFormularios = New torrotia.dsPlantillasFormularios()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.txtNombre = New NetComponentes.NetTextBox(Me.components)
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblTipoPlantilla = New System.Windows.Forms.Label()
        Me.boxTiposPlantillas = New NetComponentes.NetComboBox(Me.components)
        Me.lblArchivoImagen = New System.Windows.Forms.Label()
        Me.txtArchivoImagen = New NetComponentes.NetTextBox(Me.components)
        Me.lblArchivoReporte = New System.Windows.Forms.Label()
        Me.txtArchivoReporte = New NetComponentes.NetTextBox(Me.components)
        Me.chekActivo = New System.Windows.Forms.CheckBox()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormPlantillasFormularios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblNombre)
        Me.tbEdicion.Controls.Add(Me.txtNombre)
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        Me.tbEdicion.Controls.Add(Me.lblTipoPlantilla)
        Me.tbEdicion.Controls.Add(Me.boxTiposPlantillas)
        Me.tbEdicion.Controls.Add(Me.lblArchivoImagen)
        Me.tbEdicion.Controls.Add(Me.txtArchivoImagen)
        Me.tbEdicion.Controls.Add(Me.lblArchivoReporte)
        Me.tbEdicion.Controls.Add(Me.txtArchivoReporte)
        Me.tbEdicion.Controls.Add(Me.chekActivo)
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
        'dsFormPlantillasFormularios
        '
        Me.dsFormPlantillasFormularios.DataSetName = "dsPlantillasFormularios"
        Me.dsFormPlantillasFormularios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblNombre
        '
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Location = New System.Drawing.Point(15, 23)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Text = "Nombre:"
        '
        'txtNombre
        '
        Me.txtNombre.BackColor = System.Drawing.Color.White
        Me.txtNombre.EsRequerido = True
        Me.txtNombre.Location = New System.Drawing.Point(130, 20)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(360, 20)
        Me.txtNombre.TabIndex = 1
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 51)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.EsRequerido = False
        Me.txtDescripcion.Location = New System.Drawing.Point(130, 48)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(360, 20)
        Me.txtDescripcion.TabIndex = 2
        '
        'lblTipoPlantilla
        '
        Me.lblTipoPlantilla.AutoSize = True
        Me.lblTipoPlantilla.Location = New System.Drawing.Point(15, 79)
        Me.lblTipoPlantilla.Name = "lblTipoPlantilla"
        Me.lblTipoPlantilla.Text = "Tipo plantilla:"
        '
        'boxTiposPlantillas
        '
        Me.boxTiposPlantillas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposPlantillas.EsRequerido = False
        Me.boxTiposPlantillas.Location = New System.Drawing.Point(130, 76)
        Me.boxTiposPlantillas.Name = "boxTiposPlantillas"
        Me.boxTiposPlantillas.Size = New System.Drawing.Size(360, 21)
        Me.boxTiposPlantillas.TabIndex = 3
        '
        'lblArchivoImagen
        '
        Me.lblArchivoImagen.AutoSize = True
        Me.lblArchivoImagen.Location = New System.Drawing.Point(15, 107)
        Me.lblArchivoImagen.Name = "lblArchivoImagen"
        Me.lblArchivoImagen.Text = "Imagen:"
        '
        'txtArchivoImagen
        '
        Me.txtArchivoImagen.BackColor = System.Drawing.Color.White
        Me.txtArchivoImagen.EsRequerido = False
        Me.txtArchivoImagen.Location = New System.Drawing.Point(130, 104)
        Me.txtArchivoImagen.Name = "txtArchivoImagen"
        Me.txtArchivoImagen.Size = New System.Drawing.Size(360, 20)
        Me.txtArchivoImagen.TabIndex = 4
        '
        'lblArchivoReporte
        '
        Me.lblArchivoReporte.AutoSize = True
        Me.lblArchivoReporte.Location = New System.Drawing.Point(15, 135)
        Me.lblArchivoReporte.Name = "lblArchivoReporte"
        Me.lblArchivoReporte.Text = "Reporte:"
        '
        'txtArchivoReporte
        '
        Me.txtArchivoReporte.BackColor = System.Drawing.Color.White
        Me.txtArchivoReporte.EsRequerido = False
        Me.txtArchivoReporte.Location = New System.Drawing.Point(130, 132)
        Me.txtArchivoReporte.Name = "txtArchivoReporte"
        Me.txtArchivoReporte.Size = New System.Drawing.Size(360, 20)
        Me.txtArchivoReporte.TabIndex = 5
        '
        'chekActivo
        '
        Me.chekActivo.AutoSize = True
        Me.chekActivo.Checked = True
        Me.chekActivo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chekActivo.Location = New System.Drawing.Point(130, 160)
        Me.chekActivo.Name = "chekActivo"
        Me.chekActivo.TabIndex = 6
        Me.chekActivo.Text = "Activo"
        Me.chekActivo.UseVisualStyleBackColor = True
        '
        'frmFormulariosPlantillas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 435)
        Me.Name = "frmFormulariosPlantillas"
        Me.Text = "frmFormulariosPlantillas"
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormPlantillasFormularios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormPlantillasFormularios As torrotia.dsPlantillasFormularios
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As NetComponentes.NetTextBox
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblTipoPlantilla As System.Windows.Forms.Label
    Friend WithEvents boxTiposPlantillas As NetComponentes.NetComboBox
    Friend WithEvents lblArchivoImagen As System.Windows.Forms.Label
    Friend WithEvents txtArchivoImagen As NetComponentes.NetTextBox
    Friend WithEvents lblArchivoReporte As System.Windows.Forms.Label
    Friend WithEvents txtArchivoReporte As NetComponentes.NetTextBox
    Friend WithEvents chekActivo As System.Windows.Forms.CheckBox

End Class
