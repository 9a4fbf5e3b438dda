<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsuarios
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
        Me.DsFormUsuarios = New torrotia.dsUsuarios()
        Me.lblUsuario = New System.Windows.Forms.Label()
        Me.txtUsuario = New NetComponentes.NetTextBox(Me.components)
        Me.lblNombreApellido = New System.Windows.Forms.Label()
        Me.txtNombreApellido = New NetComponentes.NetTextBox(Me.components)
        Me.lblMail = New System.Windows.Forms.Label()
        Me.txtMail = New NetComponentes.NetTextBox(Me.components)
        Me.chkActivo = New System.Windows.Forms.CheckBox()
        Me.lblClave = New System.Windows.Forms.Label()
        Me.txtClave = New NetComponentes.NetTextBox(Me.components)
        Me.lblClavePDF = New System.Windows.Forms.Label()
        Me.txtClavePDF = New NetComponentes.NetTextBox(Me.components)
        Me.picFoto = New System.Windows.Forms.PictureBox()
        Me.bnFoto = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.cargarfoto = New System.Windows.Forms.ToolStripButton()
        Me.quitarfoto = New System.Windows.Forms.ToolStripButton()
        Me.lblPerfiles = New System.Windows.Forms.Label()
        Me.bnPerfiles = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregarperfil = New System.Windows.Forms.ToolStripButton()
        Me.editarperfil = New System.Windows.Forms.ToolStripButton()
        Me.eliminarperfil = New System.Windows.Forms.ToolStripButton()
        Me.dgPerfiles = New NetComponentes.NetDataGridView(Me.components)
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFormUsuarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnFoto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnFoto.SuspendLayout()
        CType(Me.bnPerfiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnPerfiles.SuspendLayout()
        CType(Me.dgPerfiles, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DsFormUsuarios
        '
        Me.DsFormUsuarios.DataSetName = "dsUsuarios"
        Me.DsFormUsuarios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblUsuario)
        Me.tbEdicion.Controls.Add(Me.txtUsuario)
        Me.tbEdicion.Controls.Add(Me.lblNombreApellido)
        Me.tbEdicion.Controls.Add(Me.txtNombreApellido)
        Me.tbEdicion.Controls.Add(Me.lblMail)
        Me.tbEdicion.Controls.Add(Me.txtMail)
        Me.tbEdicion.Controls.Add(Me.chkActivo)
        Me.tbEdicion.Controls.Add(Me.lblClave)
        Me.tbEdicion.Controls.Add(Me.txtClave)
        Me.tbEdicion.Controls.Add(Me.lblClavePDF)
        Me.tbEdicion.Controls.Add(Me.txtClavePDF)
        Me.tbEdicion.Controls.Add(Me.picFoto)
        Me.tbEdicion.Controls.Add(Me.bnFoto)
        Me.tbEdicion.Controls.Add(Me.lblPerfiles)
        Me.tbEdicion.Controls.Add(Me.bnPerfiles)
        Me.tbEdicion.Controls.Add(Me.dgPerfiles)
        '
        'lblUsuario
        '
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.Location = New System.Drawing.Point(15, 23)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(120, 13)
        Me.lblUsuario.TabIndex = 51
        Me.lblUsuario.Text = "Usuario:"
        '
        'txtUsuario
        '
        Me.txtUsuario.ArchivoFiltro = Nothing
        Me.txtUsuario.BackColor = System.Drawing.Color.White
        Me.txtUsuario.Border.Class = "TextBoxBorder"
        Me.txtUsuario.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUsuario.EsRequerido = True
        Me.txtUsuario.Location = New System.Drawing.Point(150, 20)
        Me.txtUsuario.MinLength = 0
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(200, 22)
        Me.txtUsuario.SoloNumeros = False
        Me.txtUsuario.TabIndex = 1
        Me.txtUsuario.TablaCampo = "USUARIO"
        Me.txtUsuario.TablaNombre = "ACCUSUARIOS"
        Me.txtUsuario.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtUsuario.UsaMenuContextual = False
        Me.txtUsuario.ValidarCampoClave = False
        '
        'lblNombreApellido
        '
        Me.lblNombreApellido.AutoSize = True
        Me.lblNombreApellido.Location = New System.Drawing.Point(15, 53)
        Me.lblNombreApellido.Name = "lblNombreApellido"
        Me.lblNombreApellido.Size = New System.Drawing.Size(120, 13)
        Me.lblNombreApellido.TabIndex = 52
        Me.lblNombreApellido.Text = "Nombre, Apellido:"
        '
        'txtNombreApellido
        '
        Me.txtNombreApellido.ArchivoFiltro = Nothing
        Me.txtNombreApellido.BackColor = System.Drawing.Color.White
        Me.txtNombreApellido.Border.Class = "TextBoxBorder"
        Me.txtNombreApellido.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNombreApellido.EsRequerido = True
        Me.txtNombreApellido.Location = New System.Drawing.Point(150, 50)
        Me.txtNombreApellido.MinLength = 0
        Me.txtNombreApellido.Name = "txtNombreApellido"
        Me.txtNombreApellido.Size = New System.Drawing.Size(300, 22)
        Me.txtNombreApellido.SoloNumeros = False
        Me.txtNombreApellido.TabIndex = 2
        Me.txtNombreApellido.TablaCampo = "NOMBRE_APELLIDO"
        Me.txtNombreApellido.TablaNombre = "ACCUSUARIOS"
        Me.txtNombreApellido.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtNombreApellido.UsaMenuContextual = False
        Me.txtNombreApellido.ValidarCampoClave = False
        '
        'lblMail
        '
        Me.lblMail.AutoSize = True
        Me.lblMail.Location = New System.Drawing.Point(15, 83)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Size = New System.Drawing.Size(120, 13)
        Me.lblMail.TabIndex = 53
        Me.lblMail.Text = "Mail:"
        '
        'txtMail
        '
        Me.txtMail.ArchivoFiltro = Nothing
        Me.txtMail.BackColor = System.Drawing.Color.White
        Me.txtMail.Border.Class = "TextBoxBorder"
        Me.txtMail.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMail.EsRequerido = False
        Me.txtMail.Location = New System.Drawing.Point(150, 80)
        Me.txtMail.MinLength = 0
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(300, 22)
        Me.txtMail.SoloNumeros = False
        Me.txtMail.TabIndex = 3
        Me.txtMail.TablaCampo = "MAIL"
        Me.txtMail.TablaNombre = "ACCUSUARIOS"
        Me.txtMail.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtMail.UsaMenuContextual = False
        Me.txtMail.ValidarCampoClave = False
        '
        'chkActivo
        '
        Me.chkActivo.AutoSize = True
        Me.chkActivo.Location = New System.Drawing.Point(150, 110)
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Size = New System.Drawing.Size(120, 17)
        Me.chkActivo.TabIndex = 4
        Me.chkActivo.Text = "Activo"
        Me.chkActivo.UseVisualStyleBackColor = True
        '
        'lblClave
        '
        Me.lblClave.AutoSize = True
        Me.lblClave.Location = New System.Drawing.Point(15, 143)
        Me.lblClave.Name = "lblClave"
        Me.lblClave.Size = New System.Drawing.Size(120, 13)
        Me.lblClave.TabIndex = 55
        Me.lblClave.Text = "Clave:"
        '
        'txtClave
        '
        Me.txtClave.ArchivoFiltro = Nothing
        Me.txtClave.BackColor = System.Drawing.Color.White
        Me.txtClave.Border.Class = "TextBoxBorder"
        Me.txtClave.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtClave.EsRequerido = False
        Me.txtClave.Location = New System.Drawing.Point(150, 140)
        Me.txtClave.MinLength = 0
        Me.txtClave.Name = "txtClave"
        Me.txtClave.Size = New System.Drawing.Size(150, 22)
        Me.txtClave.SoloNumeros = False
        Me.txtClave.TabIndex = 5
        Me.txtClave.TablaCampo = Nothing
        Me.txtClave.TablaNombre = Nothing
        Me.txtClave.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtClave.UsaMenuContextual = False
        Me.txtClave.UseSystemPasswordChar = True
        Me.txtClave.ValidarCampoClave = False
        '
        'lblClavePDF
        '
        Me.lblClavePDF.AutoSize = True
        Me.lblClavePDF.Location = New System.Drawing.Point(15, 173)
        Me.lblClavePDF.Name = "lblClavePDF"
        Me.lblClavePDF.Size = New System.Drawing.Size(120, 13)
        Me.lblClavePDF.TabIndex = 56
        Me.lblClavePDF.Text = "Clave PDF:"
        '
        'txtClavePDF
        '
        Me.txtClavePDF.ArchivoFiltro = Nothing
        Me.txtClavePDF.BackColor = System.Drawing.Color.White
        Me.txtClavePDF.Border.Class = "TextBoxBorder"
        Me.txtClavePDF.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtClavePDF.EsRequerido = False
        Me.txtClavePDF.Location = New System.Drawing.Point(150, 170)
        Me.txtClavePDF.MinLength = 0
        Me.txtClavePDF.Name = "txtClavePDF"
        Me.txtClavePDF.Size = New System.Drawing.Size(150, 22)
        Me.txtClavePDF.SoloNumeros = False
        Me.txtClavePDF.TabIndex = 6
        Me.txtClavePDF.TablaCampo = Nothing
        Me.txtClavePDF.TablaNombre = Nothing
        Me.txtClavePDF.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtClavePDF.UsaMenuContextual = False
        Me.txtClavePDF.UseSystemPasswordChar = True
        Me.txtClavePDF.ValidarCampoClave = False
        '
        'picFoto
        '
        Me.picFoto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picFoto.Location = New System.Drawing.Point(480, 20)
        Me.picFoto.Size = New System.Drawing.Size(160, 160)
        Me.picFoto.Name = "picFoto"
        Me.picFoto.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'bnFoto
        '
        Me.bnFoto.AddNewItem = Nothing
        Me.bnFoto.CountItem = Nothing
        Me.bnFoto.DeleteItem = Nothing
        Me.bnFoto.Dock = System.Windows.Forms.DockStyle.None
        Me.bnFoto.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cargarfoto, Me.quitarfoto})
        Me.bnFoto.MoveFirstItem = Nothing
        Me.bnFoto.MoveLastItem = Nothing
        Me.bnFoto.MoveNextItem = Nothing
        Me.bnFoto.MovePreviousItem = Nothing
        Me.bnFoto.Name = "bnFoto"
        Me.bnFoto.PositionItem = Nothing
        Me.bnFoto.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnFoto.Text = "bnFoto"
        '
        'cargarfoto
        '
        Me.cargarfoto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.cargarfoto.Name = "cargarfoto"
        Me.cargarfoto.Text = "Cargar foto"
        '
        'quitarfoto
        '
        Me.quitarfoto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.quitarfoto.Name = "quitarfoto"
        Me.quitarfoto.Text = "Quitar foto"
        Me.bnFoto.Location = New System.Drawing.Point(480, 185)
        Me.bnFoto.Size = New System.Drawing.Size(160, 25)
        '
        'lblPerfiles
        '
        Me.lblPerfiles.AutoSize = True
        Me.lblPerfiles.Location = New System.Drawing.Point(15, 215)
        Me.lblPerfiles.Size = New System.Drawing.Size(120, 13)
        Me.lblPerfiles.Name = "lblPerfiles"
        Me.lblPerfiles.Text = "Perfiles:"
        '
        'bnPerfiles
        '
        Me.bnPerfiles.AddNewItem = Nothing
        Me.bnPerfiles.CountItem = Nothing
        Me.bnPerfiles.DeleteItem = Nothing
        Me.bnPerfiles.Dock = System.Windows.Forms.DockStyle.None
        Me.bnPerfiles.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregarperfil, Me.editarperfil, Me.eliminarperfil})
        Me.bnPerfiles.MoveFirstItem = Nothing
        Me.bnPerfiles.MoveLastItem = Nothing
        Me.bnPerfiles.MoveNextItem = Nothing
        Me.bnPerfiles.MovePreviousItem = Nothing
        Me.bnPerfiles.Name = "bnPerfiles"
        Me.bnPerfiles.PositionItem = Nothing
        Me.bnPerfiles.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.bnPerfiles.Text = "bnPerfiles"
        '
        'agregarperfil
        '
        Me.agregarperfil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.agregarperfil.Name = "agregarperfil"
        Me.agregarperfil.Text = "Agregar"
        '
        'editarperfil
        '
        Me.editarperfil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.editarperfil.Name = "editarperfil"
        Me.editarperfil.Text = "Editar"
        '
        'eliminarperfil
        '
        Me.eliminarperfil.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.eliminarperfil.Name = "eliminarperfil"
        Me.eliminarperfil.Text = "Eliminar"
        Me.bnPerfiles.Location = New System.Drawing.Point(15, 232)
        Me.bnPerfiles.Size = New System.Drawing.Size(300, 25)
        '
        'dgPerfiles
        '
        Me.dgPerfiles.AllowUserToAddRows = False
        Me.dgPerfiles.AllowUserToDeleteRows = False
        Me.dgPerfiles.MultiSelect = False
        Me.dgPerfiles.Name = "dgPerfiles"
        Me.dgPerfiles.ReadOnly = True
        Me.dgPerfiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgPerfiles.Location = New System.Drawing.Point(15, 260)
        Me.dgPerfiles.Size = New System.Drawing.Size(450, 150)
        '
        'frmUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Name = "frmUsuarios"
        Me.Text = "Usuarios / "
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFormUsuarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFoto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnFoto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnFoto.ResumeLayout(False)
        Me.bnFoto.PerformLayout()
        CType(Me.bnPerfiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnPerfiles.ResumeLayout(False)
        Me.bnPerfiles.PerformLayout()
        CType(Me.dgPerfiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents DsFormUsuarios As torrotia.dsUsuarios
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents txtUsuario As NetComponentes.NetTextBox
    Friend WithEvents lblNombreApellido As System.Windows.Forms.Label
    Friend WithEvents txtNombreApellido As NetComponentes.NetTextBox
    Friend WithEvents lblMail As System.Windows.Forms.Label
    Friend WithEvents txtMail As NetComponentes.NetTextBox
    Friend WithEvents chkActivo As System.Windows.Forms.CheckBox
    Friend WithEvents lblClave As System.Windows.Forms.Label
    Friend WithEvents txtClave As NetComponentes.NetTextBox
    Friend WithEvents lblClavePDF As System.Windows.Forms.Label
    Friend WithEvents txtClavePDF As NetComponentes.NetTextBox
    Friend WithEvents picFoto As System.Windows.Forms.PictureBox
    Friend WithEvents bnFoto As System.Windows.Forms.BindingNavigator
    Friend WithEvents cargarfoto As System.Windows.Forms.ToolStripButton
    Friend WithEvents quitarfoto As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblPerfiles As System.Windows.Forms.Label
    Friend WithEvents bnPerfiles As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregarperfil As System.Windows.Forms.ToolStripButton
    Friend WithEvents editarperfil As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminarperfil As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgPerfiles As NetComponentes.NetDataGridView

End Class
