<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFtp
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
        Me.dsFormConfiguracion = New torrotia.dsConfiguracion()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblDireccion = New System.Windows.Forms.Label()
        Me.txtDireccion = New NetComponentes.NetTextBox(Me.components)
        Me.lblUsuario = New System.Windows.Forms.Label()
        Me.txtUsuario = New NetComponentes.NetTextBox(Me.components)
        Me.lblClave = New System.Windows.Forms.Label()
        Me.txtClave = New NetComponentes.NetTextBox(Me.components)
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormConfiguracion, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dsFormConfiguracion
        '
        Me.dsFormConfiguracion.DataSetName = "dsConfiguracion"
        Me.dsFormConfiguracion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        Me.tbEdicion.Controls.Add(Me.lblDireccion)
        Me.tbEdicion.Controls.Add(Me.txtDireccion)
        Me.tbEdicion.Controls.Add(Me.lblUsuario)
        Me.tbEdicion.Controls.Add(Me.txtUsuario)
        Me.tbEdicion.Controls.Add(Me.lblClave)
        Me.tbEdicion.Controls.Add(Me.txtClave)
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
        Me.txtDescripcion.TablaNombre = "FTP"
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'lblDireccion
        '
        Me.lblDireccion.AutoSize = True
        Me.lblDireccion.Location = New System.Drawing.Point(15, 53)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(120, 13)
        Me.lblDireccion.TabIndex = 52
        Me.lblDireccion.Text = "Dirección:"
        '
        'txtDireccion
        '
        Me.txtDireccion.ArchivoFiltro = Nothing
        Me.txtDireccion.BackColor = System.Drawing.Color.White
        Me.txtDireccion.Border.Class = "TextBoxBorder"
        Me.txtDireccion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDireccion.EsRequerido = True
        Me.txtDireccion.Location = New System.Drawing.Point(150, 50)
        Me.txtDireccion.MinLength = 0
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(300, 22)
        Me.txtDireccion.SoloNumeros = False
        Me.txtDireccion.TabIndex = 2
        Me.txtDireccion.TablaCampo = "DIRECCION"
        Me.txtDireccion.TablaNombre = "FTP"
        Me.txtDireccion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDireccion.UsaMenuContextual = False
        Me.txtDireccion.ValidarCampoClave = False
        '
        'lblUsuario
        '
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.Location = New System.Drawing.Point(15, 83)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(120, 13)
        Me.lblUsuario.TabIndex = 53
        Me.lblUsuario.Text = "Usuario:"
        '
        'txtUsuario
        '
        Me.txtUsuario.ArchivoFiltro = Nothing
        Me.txtUsuario.BackColor = System.Drawing.Color.White
        Me.txtUsuario.Border.Class = "TextBoxBorder"
        Me.txtUsuario.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUsuario.EsRequerido = False
        Me.txtUsuario.Location = New System.Drawing.Point(150, 80)
        Me.txtUsuario.MinLength = 0
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(300, 22)
        Me.txtUsuario.SoloNumeros = False
        Me.txtUsuario.TabIndex = 3
        Me.txtUsuario.TablaCampo = "USUARIO"
        Me.txtUsuario.TablaNombre = "FTP"
        Me.txtUsuario.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtUsuario.UsaMenuContextual = False
        Me.txtUsuario.ValidarCampoClave = False
        '
        'lblClave
        '
        Me.lblClave.AutoSize = True
        Me.lblClave.Location = New System.Drawing.Point(15, 113)
        Me.lblClave.Name = "lblClave"
        Me.lblClave.Size = New System.Drawing.Size(120, 13)
        Me.lblClave.TabIndex = 54
        Me.lblClave.Text = "Clave:"
        '
        'txtClave
        '
        Me.txtClave.ArchivoFiltro = Nothing
        Me.txtClave.BackColor = System.Drawing.Color.White
        Me.txtClave.Border.Class = "TextBoxBorder"
        Me.txtClave.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtClave.EsRequerido = False
        Me.txtClave.Location = New System.Drawing.Point(150, 110)
        Me.txtClave.MinLength = 0
        Me.txtClave.Name = "txtClave"
        Me.txtClave.Size = New System.Drawing.Size(150, 22)
        Me.txtClave.SoloNumeros = False
        Me.txtClave.TabIndex = 4
        Me.txtClave.TablaCampo = Nothing
        Me.txtClave.TablaNombre = Nothing
        Me.txtClave.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtClave.UsaMenuContextual = False
        Me.txtClave.UseSystemPasswordChar = True
        Me.txtClave.ValidarCampoClave = False
        '
        'frmFtp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Name = "frmFtp"
        Me.Text = "FPT / "
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormConfiguracion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormConfiguracion As torrotia.dsConfiguracion
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblDireccion As System.Windows.Forms.Label
    Friend WithEvents txtDireccion As NetComponentes.NetTextBox
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents txtUsuario As NetComponentes.NetTextBox
    Friend WithEvents lblClave As System.Windows.Forms.Label
    Friend WithEvents txtClave As NetComponentes.NetTextBox

End Class
