<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTiposActividades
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
        Me.dsFormTiposActividades = New torrotia.dsTiposActividades()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblCpcc = New System.Windows.Forms.Label()
        Me.boxCpcc = New NetComponentes.NetComboBox(Me.components)
        Me.lblSubtitulos = New System.Windows.Forms.Label()
        Me.boxSubtitulos = New NetComponentes.NetComboBox(Me.components)
        Me.lblArticulo = New System.Windows.Forms.Label()
        Me.txtArticulo = New NetComponentes.NetTextBox(Me.components)
        Me.lblCanDiasVence = New System.Windows.Forms.Label()
        Me.numCanDiasVence = New System.Windows.Forms.NumericUpDown()
        Me.chekActivo = New System.Windows.Forms.CheckBox()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormTiposActividades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCanDiasVence, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tbEdicion.Controls.Add(Me.lblCpcc)
        Me.tbEdicion.Controls.Add(Me.boxCpcc)
        Me.tbEdicion.Controls.Add(Me.lblSubtitulos)
        Me.tbEdicion.Controls.Add(Me.boxSubtitulos)
        Me.tbEdicion.Controls.Add(Me.lblArticulo)
        Me.tbEdicion.Controls.Add(Me.txtArticulo)
        Me.tbEdicion.Controls.Add(Me.lblCanDiasVence)
        Me.tbEdicion.Controls.Add(Me.numCanDiasVence)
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
        'dsFormTiposActividades
        '
        Me.dsFormTiposActividades.DataSetName = "dsTiposActividades"
        Me.dsFormTiposActividades.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'lblCpcc
        '
        Me.lblCpcc.AutoSize = True
        Me.lblCpcc.Location = New System.Drawing.Point(15, 51)
        Me.lblCpcc.Name = "lblCpcc"
        Me.lblCpcc.Text = "Cpcc:"
        '
        'boxCpcc
        '
        Me.boxCpcc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxCpcc.EsRequerido = True
        Me.boxCpcc.Location = New System.Drawing.Point(130, 48)
        Me.boxCpcc.Name = "boxCpcc"
        Me.boxCpcc.Size = New System.Drawing.Size(360, 20)
        Me.boxCpcc.TabIndex = 2
        '
        'lblSubtitulos
        '
        Me.lblSubtitulos.AutoSize = True
        Me.lblSubtitulos.Location = New System.Drawing.Point(15, 79)
        Me.lblSubtitulos.Name = "lblSubtitulos"
        Me.lblSubtitulos.Text = "Subtítulo:"
        '
        'boxSubtitulos
        '
        Me.boxSubtitulos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxSubtitulos.EsRequerido = False
        Me.boxSubtitulos.Location = New System.Drawing.Point(130, 76)
        Me.boxSubtitulos.Name = "boxSubtitulos"
        Me.boxSubtitulos.Size = New System.Drawing.Size(360, 20)
        Me.boxSubtitulos.TabIndex = 3
        '
        'lblArticulo
        '
        Me.lblArticulo.AutoSize = True
        Me.lblArticulo.Location = New System.Drawing.Point(15, 107)
        Me.lblArticulo.Name = "lblArticulo"
        Me.lblArticulo.Text = "Artículo:"
        '
        'txtArticulo
        '
        Me.txtArticulo.BackColor = System.Drawing.Color.White
        Me.txtArticulo.EsRequerido = False
        Me.txtArticulo.Location = New System.Drawing.Point(130, 104)
        Me.txtArticulo.Name = "txtArticulo"
        Me.txtArticulo.Size = New System.Drawing.Size(360, 20)
        Me.txtArticulo.TabIndex = 4
        '
        'lblCanDiasVence
        '
        Me.lblCanDiasVence.AutoSize = True
        Me.lblCanDiasVence.Location = New System.Drawing.Point(15, 135)
        Me.lblCanDiasVence.Name = "lblCanDiasVence"
        Me.lblCanDiasVence.Text = "Días vencimiento:"
        '
        'numCanDiasVence
        '
        Me.numCanDiasVence.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.numCanDiasVence.Location = New System.Drawing.Point(130, 132)
        Me.numCanDiasVence.Name = "numCanDiasVence"
        Me.numCanDiasVence.Size = New System.Drawing.Size(130, 20)
        Me.numCanDiasVence.TabIndex = 5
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
        'frmTiposActividades
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 435)
        Me.Name = "frmTiposActividades"
        Me.Text = "frmTiposActividades"
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormTiposActividades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCanDiasVence, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormTiposActividades As torrotia.dsTiposActividades
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblCpcc As System.Windows.Forms.Label
    Friend WithEvents boxCpcc As NetComponentes.NetComboBox
    Friend WithEvents lblSubtitulos As System.Windows.Forms.Label
    Friend WithEvents boxSubtitulos As NetComponentes.NetComboBox
    Friend WithEvents lblArticulo As System.Windows.Forms.Label
    Friend WithEvents txtArticulo As NetComponentes.NetTextBox
    Friend WithEvents lblCanDiasVence As System.Windows.Forms.Label
    Friend WithEvents numCanDiasVence As System.Windows.Forms.NumericUpDown
    Friend WithEvents chekActivo As System.Windows.Forms.CheckBox

End Class
