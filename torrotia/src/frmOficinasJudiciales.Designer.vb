<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOficinasJudiciales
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
        Me.dsFormOficinasJudiciales = New torrotia.dsOficinasJudiciales()
        Me.lblNominacion = New System.Windows.Forms.Label()
        Me.txtNominacion = New NetComponentes.NetTextBox(Me.components)
        Me.lblSubnominacion = New System.Windows.Forms.Label()
        Me.txtSubnominacion = New NetComponentes.NetTextBox(Me.components)
        Me.lblJuzgados = New System.Windows.Forms.Label()
        Me.boxJuzgados = New NetComponentes.NetComboBox(Me.components)
        Me.lblFueros = New System.Windows.Forms.Label()
        Me.boxFueros = New NetComponentes.NetComboBox(Me.components)
        Me.lblJurisdicciones = New System.Windows.Forms.Label()
        Me.boxJurisdicciones = New NetComponentes.NetComboBox(Me.components)
        Me.lblDireccion = New System.Windows.Forms.Label()
        Me.txtDireccion = New NetComponentes.NetTextBox(Me.components)
        Me.lblCodigoPostal = New System.Windows.Forms.Label()
        Me.txtCodigoPostal = New NetComponentes.NetTextBox(Me.components)
        Me.lblTelefono = New System.Windows.Forms.Label()
        Me.txtTelefono = New NetComponentes.NetTextBox(Me.components)
        Me.lblFax = New System.Windows.Forms.Label()
        Me.txtFax = New NetComponentes.NetTextBox(Me.components)
        Me.lblMail = New System.Windows.Forms.Label()
        Me.txtMail = New NetComponentes.NetTextBox(Me.components)
        Me.lblContacto = New System.Windows.Forms.Label()
        Me.txtContacto = New NetComponentes.NetTextBox(Me.components)
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormOficinasJudiciales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblNominacion)
        Me.tbEdicion.Controls.Add(Me.txtNominacion)
        Me.tbEdicion.Controls.Add(Me.lblSubnominacion)
        Me.tbEdicion.Controls.Add(Me.txtSubnominacion)
        Me.tbEdicion.Controls.Add(Me.lblJuzgados)
        Me.tbEdicion.Controls.Add(Me.boxJuzgados)
        Me.tbEdicion.Controls.Add(Me.lblFueros)
        Me.tbEdicion.Controls.Add(Me.boxFueros)
        Me.tbEdicion.Controls.Add(Me.lblJurisdicciones)
        Me.tbEdicion.Controls.Add(Me.boxJurisdicciones)
        Me.tbEdicion.Controls.Add(Me.lblDireccion)
        Me.tbEdicion.Controls.Add(Me.txtDireccion)
        Me.tbEdicion.Controls.Add(Me.lblCodigoPostal)
        Me.tbEdicion.Controls.Add(Me.txtCodigoPostal)
        Me.tbEdicion.Controls.Add(Me.lblTelefono)
        Me.tbEdicion.Controls.Add(Me.txtTelefono)
        Me.tbEdicion.Controls.Add(Me.lblFax)
        Me.tbEdicion.Controls.Add(Me.txtFax)
        Me.tbEdicion.Controls.Add(Me.lblMail)
        Me.tbEdicion.Controls.Add(Me.txtMail)
        Me.tbEdicion.Controls.Add(Me.lblContacto)
        Me.tbEdicion.Controls.Add(Me.txtContacto)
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
        'dsFormOficinasJudiciales
        '
        Me.dsFormOficinasJudiciales.DataSetName = "dsOficinasJudiciales"
        Me.dsFormOficinasJudiciales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblNominacion
        '
        Me.lblNominacion.AutoSize = True
        Me.lblNominacion.Location = New System.Drawing.Point(15, 23)
        Me.lblNominacion.Name = "lblNominacion"
        Me.lblNominacion.Text = "Nominación:"
        '
        'txtNominacion
        '
        Me.txtNominacion.BackColor = System.Drawing.Color.White
        Me.txtNominacion.EsRequerido = True
        Me.txtNominacion.Location = New System.Drawing.Point(130, 20)
        Me.txtNominacion.Name = "txtNominacion"
        Me.txtNominacion.Size = New System.Drawing.Size(360, 20)
        Me.txtNominacion.TabIndex = 1
        '
        'lblSubnominacion
        '
        Me.lblSubnominacion.AutoSize = True
        Me.lblSubnominacion.Location = New System.Drawing.Point(15, 51)
        Me.lblSubnominacion.Name = "lblSubnominacion"
        Me.lblSubnominacion.Text = "Subnominación:"
        '
        'txtSubnominacion
        '
        Me.txtSubnominacion.BackColor = System.Drawing.Color.White
        Me.txtSubnominacion.EsRequerido = False
        Me.txtSubnominacion.Location = New System.Drawing.Point(130, 48)
        Me.txtSubnominacion.Name = "txtSubnominacion"
        Me.txtSubnominacion.Size = New System.Drawing.Size(360, 20)
        Me.txtSubnominacion.TabIndex = 2
        '
        'lblJuzgados
        '
        Me.lblJuzgados.AutoSize = True
        Me.lblJuzgados.Location = New System.Drawing.Point(15, 79)
        Me.lblJuzgados.Name = "lblJuzgados"
        Me.lblJuzgados.Text = "Juzgado:"
        '
        'boxJuzgados
        '
        Me.boxJuzgados.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxJuzgados.EsRequerido = True
        Me.boxJuzgados.Location = New System.Drawing.Point(130, 76)
        Me.boxJuzgados.Name = "boxJuzgados"
        Me.boxJuzgados.Size = New System.Drawing.Size(360, 20)
        Me.boxJuzgados.TabIndex = 3
        '
        'lblFueros
        '
        Me.lblFueros.AutoSize = True
        Me.lblFueros.Location = New System.Drawing.Point(15, 107)
        Me.lblFueros.Name = "lblFueros"
        Me.lblFueros.Text = "Fuero:"
        '
        'boxFueros
        '
        Me.boxFueros.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxFueros.EsRequerido = True
        Me.boxFueros.Location = New System.Drawing.Point(130, 104)
        Me.boxFueros.Name = "boxFueros"
        Me.boxFueros.Size = New System.Drawing.Size(360, 20)
        Me.boxFueros.TabIndex = 4
        '
        'lblJurisdicciones
        '
        Me.lblJurisdicciones.AutoSize = True
        Me.lblJurisdicciones.Location = New System.Drawing.Point(15, 135)
        Me.lblJurisdicciones.Name = "lblJurisdicciones"
        Me.lblJurisdicciones.Text = "Jurisdicción:"
        '
        'boxJurisdicciones
        '
        Me.boxJurisdicciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxJurisdicciones.EsRequerido = True
        Me.boxJurisdicciones.Location = New System.Drawing.Point(130, 132)
        Me.boxJurisdicciones.Name = "boxJurisdicciones"
        Me.boxJurisdicciones.Size = New System.Drawing.Size(360, 20)
        Me.boxJurisdicciones.TabIndex = 5
        '
        'lblDireccion
        '
        Me.lblDireccion.AutoSize = True
        Me.lblDireccion.Location = New System.Drawing.Point(15, 163)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Text = "Dirección:"
        '
        'txtDireccion
        '
        Me.txtDireccion.BackColor = System.Drawing.Color.White
        Me.txtDireccion.EsRequerido = False
        Me.txtDireccion.Location = New System.Drawing.Point(130, 160)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(360, 20)
        Me.txtDireccion.TabIndex = 6
        '
        'lblCodigoPostal
        '
        Me.lblCodigoPostal.AutoSize = True
        Me.lblCodigoPostal.Location = New System.Drawing.Point(15, 191)
        Me.lblCodigoPostal.Name = "lblCodigoPostal"
        Me.lblCodigoPostal.Text = "Código postal:"
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.BackColor = System.Drawing.Color.White
        Me.txtCodigoPostal.EsRequerido = False
        Me.txtCodigoPostal.Location = New System.Drawing.Point(130, 188)
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New System.Drawing.Size(360, 20)
        Me.txtCodigoPostal.TabIndex = 7
        '
        'lblTelefono
        '
        Me.lblTelefono.AutoSize = True
        Me.lblTelefono.Location = New System.Drawing.Point(15, 219)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Text = "Teléfono:"
        '
        'txtTelefono
        '
        Me.txtTelefono.BackColor = System.Drawing.Color.White
        Me.txtTelefono.EsRequerido = False
        Me.txtTelefono.Location = New System.Drawing.Point(130, 216)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(360, 20)
        Me.txtTelefono.TabIndex = 8
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(15, 247)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Text = "Fax:"
        '
        'txtFax
        '
        Me.txtFax.BackColor = System.Drawing.Color.White
        Me.txtFax.EsRequerido = False
        Me.txtFax.Location = New System.Drawing.Point(130, 244)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(360, 20)
        Me.txtFax.TabIndex = 9
        '
        'lblMail
        '
        Me.lblMail.AutoSize = True
        Me.lblMail.Location = New System.Drawing.Point(15, 275)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Text = "Mail:"
        '
        'txtMail
        '
        Me.txtMail.BackColor = System.Drawing.Color.White
        Me.txtMail.EsRequerido = False
        Me.txtMail.Location = New System.Drawing.Point(130, 272)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(360, 20)
        Me.txtMail.TabIndex = 10
        '
        'lblContacto
        '
        Me.lblContacto.AutoSize = True
        Me.lblContacto.Location = New System.Drawing.Point(15, 303)
        Me.lblContacto.Name = "lblContacto"
        Me.lblContacto.Text = "Contacto:"
        '
        'txtContacto
        '
        Me.txtContacto.BackColor = System.Drawing.Color.White
        Me.txtContacto.EsRequerido = False
        Me.txtContacto.Location = New System.Drawing.Point(130, 300)
        Me.txtContacto.Name = "txtContacto"
        Me.txtContacto.Size = New System.Drawing.Size(360, 20)
        Me.txtContacto.TabIndex = 11
        '
        'frmOficinasJudiciales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 435)
        Me.Name = "frmOficinasJudiciales"
        Me.Text = "frmOficinasJudiciales"
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormOficinasJudiciales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormOficinasJudiciales As torrotia.dsOficinasJudiciales
    Friend WithEvents lblNominacion As System.Windows.Forms.Label
    Friend WithEvents txtNominacion As NetComponentes.NetTextBox
    Friend WithEvents lblSubnominacion As System.Windows.Forms.Label
    Friend WithEvents txtSubnominacion As NetComponentes.NetTextBox
    Friend WithEvents lblJuzgados As System.Windows.Forms.Label
    Friend WithEvents boxJuzgados As NetComponentes.NetComboBox
    Friend WithEvents lblFueros As System.Windows.Forms.Label
    Friend WithEvents boxFueros As NetComponentes.NetComboBox
    Friend WithEvents lblJurisdicciones As System.Windows.Forms.Label
    Friend WithEvents boxJurisdicciones As NetComponentes.NetComboBox
    Friend WithEvents lblDireccion As System.Windows.Forms.Label
    Friend WithEvents txtDireccion As NetComponentes.NetTextBox
    Friend WithEvents lblCodigoPostal As System.Windows.Forms.Label
    Friend WithEvents txtCodigoPostal As NetComponentes.NetTextBox
    Friend WithEvents lblTelefono As System.Windows.Forms.Label
    Friend WithEvents txtTelefono As NetComponentes.NetTextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents txtFax As NetComponentes.NetTextBox
    Friend WithEvents lblMail As System.Windows.Forms.Label
    Friend WithEvents txtMail As NetComponentes.NetTextBox
    Friend WithEvents lblContacto As System.Windows.Forms.Label
    Friend WithEvents txtContacto As NetComponentes.NetTextBox

End Class
