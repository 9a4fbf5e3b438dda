<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCorreosCuentas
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
        Me.dsFormCorreosCuentas = New torrotia.dsCorreosCuentas()
        Me.lblUsuarios = New System.Windows.Forms.Label()
        Me.boxUsuarios = New NetComponentes.NetComboBox(Me.components)
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblDireccion = New System.Windows.Forms.Label()
        Me.txtDireccion = New NetComponentes.NetTextBox(Me.components)
        Me.lblSmtp = New System.Windows.Forms.Label()
        Me.txtSmtp = New NetComponentes.NetTextBox(Me.components)
        Me.lblPuerto = New System.Windows.Forms.Label()
        Me.txtPuerto = New NetComponentes.NetTextBox(Me.components)
        Me.lblUsuario = New System.Windows.Forms.Label()
        Me.txtUsuario = New NetComponentes.NetTextBox(Me.components)
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtPassword = New NetComponentes.NetTextBox(Me.components)
        Me.lblFirma = New System.Windows.Forms.Label()
        Me.txtFirma = New NetComponentes.NetTextBox(Me.components)
        Me.chkSslActivo = New System.Windows.Forms.CheckBox()
        Me.chkActivo = New System.Windows.Forms.CheckBox()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormCorreosCuentas, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dsFormCorreosCuentas
        '
        Me.dsFormCorreosCuentas.DataSetName = "dsCorreosCuentas"
        Me.dsFormCorreosCuentas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblUsuarios)
        Me.tbEdicion.Controls.Add(Me.boxUsuarios)
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        Me.tbEdicion.Controls.Add(Me.lblDireccion)
        Me.tbEdicion.Controls.Add(Me.txtDireccion)
        Me.tbEdicion.Controls.Add(Me.lblSmtp)
        Me.tbEdicion.Controls.Add(Me.txtSmtp)
        Me.tbEdicion.Controls.Add(Me.lblPuerto)
        Me.tbEdicion.Controls.Add(Me.txtPuerto)
        Me.tbEdicion.Controls.Add(Me.lblUsuario)
        Me.tbEdicion.Controls.Add(Me.txtUsuario)
        Me.tbEdicion.Controls.Add(Me.lblPassword)
        Me.tbEdicion.Controls.Add(Me.txtPassword)
        Me.tbEdicion.Controls.Add(Me.lblFirma)
        Me.tbEdicion.Controls.Add(Me.txtFirma)
        Me.tbEdicion.Controls.Add(Me.chkSslActivo)
        Me.tbEdicion.Controls.Add(Me.chkActivo)
        '
        'lblUsuarios
        '
        Me.lblUsuarios.AutoSize = True
        Me.lblUsuarios.Location = New System.Drawing.Point(15, 23)
        Me.lblUsuarios.Name = "lblUsuarios"
        Me.lblUsuarios.Size = New System.Drawing.Size(120, 13)
        Me.lblUsuarios.TabIndex = 51
        Me.lblUsuarios.Text = "Usuario del sistema:"
        '
        'boxUsuarios
        '
        Me.boxUsuarios.BackColor = System.Drawing.SystemColors.Window
        Me.boxUsuarios.EsRequerido = False
        Me.boxUsuarios.Location = New System.Drawing.Point(150, 20)
        Me.boxUsuarios.Name = "boxUsuarios"
        Me.boxUsuarios.Size = New System.Drawing.Size(300, 23)
        Me.boxUsuarios.TabIndex = 1
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 53)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(120, 13)
        Me.lblDescripcion.TabIndex = 52
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.ArchivoFiltro = Nothing
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(150, 50)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(300, 22)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 2
        Me.txtDescripcion.TablaCampo = "DESCRIPCION"
        Me.txtDescripcion.TablaNombre = "CORREOSCUENTAS"
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'lblDireccion
        '
        Me.lblDireccion.AutoSize = True
        Me.lblDireccion.Location = New System.Drawing.Point(15, 83)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(120, 13)
        Me.lblDireccion.TabIndex = 53
        Me.lblDireccion.Text = "Dirección:"
        '
        'txtDireccion
        '
        Me.txtDireccion.ArchivoFiltro = Nothing
        Me.txtDireccion.BackColor = System.Drawing.Color.White
        Me.txtDireccion.Border.Class = "TextBoxBorder"
        Me.txtDireccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDireccion.EsRequerido = True
        Me.txtDireccion.Location = New System.Drawing.Point(150, 80)
        Me.txtDireccion.MinLength = 0
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(300, 22)
        Me.txtDireccion.SoloNumeros = False
        Me.txtDireccion.TabIndex = 3
        Me.txtDireccion.TablaCampo = "DIRECCION"
        Me.txtDireccion.TablaNombre = "CORREOSCUENTAS"
        Me.txtDireccion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDireccion.UsaMenuContextual = False
        Me.txtDireccion.ValidarCampoClave = False
        '
        'lblSmtp
        '
        Me.lblSmtp.AutoSize = True
        Me.lblSmtp.Location = New System.Drawing.Point(15, 113)
        Me.lblSmtp.Name = "lblSmtp"
        Me.lblSmtp.Size = New System.Drawing.Size(120, 13)
        Me.lblSmtp.TabIndex = 54
        Me.lblSmtp.Text = "Servidor SMTP:"
        '
        'txtSmtp
        '
        Me.txtSmtp.ArchivoFiltro = Nothing
        Me.txtSmtp.BackColor = System.Drawing.Color.White
        Me.txtSmtp.Border.Class = "TextBoxBorder"
        Me.txtSmtp.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSmtp.EsRequerido = True
        Me.txtSmtp.Location = New System.Drawing.Point(150, 110)
        Me.txtSmtp.MinLength = 0
        Me.txtSmtp.Name = "txtSmtp"
        Me.txtSmtp.Size = New System.Drawing.Size(300, 22)
        Me.txtSmtp.SoloNumeros = False
        Me.txtSmtp.TabIndex = 4
        Me.txtSmtp.TablaCampo = "SMTP"
        Me.txtSmtp.TablaNombre = "CORREOSCUENTAS"
        Me.txtSmtp.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtSmtp.UsaMenuContextual = False
        Me.txtSmtp.ValidarCampoClave = False
        '
        'lblPuerto
        '
        Me.lblPuerto.AutoSize = True
        Me.lblPuerto.Location = New System.Drawing.Point(15, 143)
        Me.lblPuerto.Name = "lblPuerto"
        Me.lblPuerto.Size = New System.Drawing.Size(120, 13)
        Me.lblPuerto.TabIndex = 55
        Me.lblPuerto.Text = "Puerto:"
        '
        'txtPuerto
        '
        Me.txtPuerto.ArchivoFiltro = Nothing
        Me.txtPuerto.BackColor = System.Drawing.Color.White
        Me.txtPuerto.Border.Class = "TextBoxBorder"
        Me.txtPuerto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPuerto.EsRequerido = True
        Me.txtPuerto.Location = New System.Drawing.Point(150, 140)
        Me.txtPuerto.MinLength = 0
        Me.txtPuerto.Name = "txtPuerto"
        Me.txtPuerto.Size = New System.Drawing.Size(80, 22)
        Me.txtPuerto.SoloNumeros = True
        Me.txtPuerto.TabIndex = 5
        Me.txtPuerto.TablaCampo = "PUERTO"
        Me.txtPuerto.TablaNombre = "CORREOSCUENTAS"
        Me.txtPuerto.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtPuerto.UsaMenuContextual = False
        Me.txtPuerto.ValidarCampoClave = False
        '
        'lblUsuario
        '
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.Location = New System.Drawing.Point(15, 173)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(120, 13)
        Me.lblUsuario.TabIndex = 56
        Me.lblUsuario.Text = "Usuario:"
        '
        'txtUsuario
        '
        Me.txtUsuario.ArchivoFiltro = Nothing
        Me.txtUsuario.BackColor = System.Drawing.Color.White
        Me.txtUsuario.Border.Class = "TextBoxBorder"
        Me.txtUsuario.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUsuario.EsRequerido = False
        Me.txtUsuario.Location = New System.Drawing.Point(150, 170)
        Me.txtUsuario.MinLength = 0
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(300, 22)
        Me.txtUsuario.SoloNumeros = False
        Me.txtUsuario.TabIndex = 6
        Me.txtUsuario.TablaCampo = "USUARIO"
        Me.txtUsuario.TablaNombre = "CORREOSCUENTAS"
        Me.txtUsuario.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtUsuario.UsaMenuContextual = False
        Me.txtUsuario.ValidarCampoClave = False
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(15, 203)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(120, 13)
        Me.lblPassword.TabIndex = 57
        Me.lblPassword.Text = "Clave:"
        '
        'txtPassword
        '
        Me.txtPassword.ArchivoFiltro = Nothing
        Me.txtPassword.BackColor = System.Drawing.Color.White
        Me.txtPassword.Border.Class = "TextBoxBorder"
        Me.txtPassword.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPassword.EsRequerido = False
        Me.txtPassword.Location = New System.Drawing.Point(150, 200)
        Me.txtPassword.MinLength = 0
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(150, 22)
        Me.txtPassword.SoloNumeros = False
        Me.txtPassword.TabIndex = 7
        Me.txtPassword.TablaCampo = Nothing
        Me.txtPassword.TablaNombre = Nothing
        Me.txtPassword.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtPassword.UsaMenuContextual = False
        Me.txtPassword.UseSystemPasswordChar = True
        Me.txtPassword.ValidarCampoClave = False
        '
        'lblFirma
        '
        Me.lblFirma.AutoSize = True
        Me.lblFirma.Location = New System.Drawing.Point(15, 233)
        Me.lblFirma.Name = "lblFirma"
        Me.lblFirma.Size = New System.Drawing.Size(120, 13)
        Me.lblFirma.TabIndex = 58
        Me.lblFirma.Text = "Firma:"
        '
        'txtFirma
        '
        Me.txtFirma.ArchivoFiltro = Nothing
        Me.txtFirma.BackColor = System.Drawing.Color.White
        Me.txtFirma.Border.Class = "TextBoxBorder"
        Me.txtFirma.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFirma.EsRequerido = False
        Me.txtFirma.Location = New System.Drawing.Point(150, 230)
        Me.txtFirma.MinLength = 0
        Me.txtFirma.Multiline = True
        Me.txtFirma.Name = "txtFirma"
        Me.txtFirma.Size = New System.Drawing.Size(300, 60)
        Me.txtFirma.SoloNumeros = False
        Me.txtFirma.TabIndex = 8
        Me.txtFirma.TablaCampo = "FIRMA"
        Me.txtFirma.TablaNombre = "CORREOSCUENTAS"
        Me.txtFirma.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtFirma.UsaMenuContextual = False
        Me.txtFirma.ValidarCampoClave = False
        '
        'chkSslActivo
        '
        Me.chkSslActivo.AutoSize = True
        Me.chkSslActivo.Location = New System.Drawing.Point(150, 298)
        Me.chkSslActivo.Name = "chkSslActivo"
        Me.chkSslActivo.Size = New System.Drawing.Size(120, 17)
        Me.chkSslActivo.TabIndex = 9
        Me.chkSslActivo.Text = "SSL"
        Me.chkSslActivo.UseVisualStyleBackColor = True
        '
        'chkActivo
        '
        Me.chkActivo.AutoSize = True
        Me.chkActivo.Location = New System.Drawing.Point(150, 328)
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Size = New System.Drawing.Size(120, 17)
        Me.chkActivo.TabIndex = 10
        Me.chkActivo.Text = "Activo"
        Me.chkActivo.UseVisualStyleBackColor = True
        '
        'frmCorreosCuentas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Name = "frmCorreosCuentas"
        Me.Text = "Cuentas de correo / "
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormCorreosCuentas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormCorreosCuentas As torrotia.dsCorreosCuentas
    Friend WithEvents lblUsuarios As System.Windows.Forms.Label
    Friend WithEvents boxUsuarios As NetComponentes.NetComboBox
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblDireccion As System.Windows.Forms.Label
    Friend WithEvents txtDireccion As NetComponentes.NetTextBox
    Friend WithEvents lblSmtp As System.Windows.Forms.Label
    Friend WithEvents txtSmtp As NetComponentes.NetTextBox
    Friend WithEvents lblPuerto As System.Windows.Forms.Label
    Friend WithEvents txtPuerto As NetComponentes.NetTextBox
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents txtUsuario As NetComponentes.NetTextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtPassword As NetComponentes.NetTextBox
    Friend WithEvents lblFirma As System.Windows.Forms.Label
    Friend WithEvents txtFirma As NetComponentes.NetTextBox
    Friend WithEvents chkSslActivo As System.Windows.Forms.CheckBox
    Friend WithEvents chkActivo As System.Windows.Forms.CheckBox

End Class
