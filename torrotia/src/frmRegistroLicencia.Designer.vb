<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegistroLicencia
    Inherits System.Windows.Forms.Form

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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblTipoLicencia = New System.Windows.Forms.Label()
        Me.cmbTipoLicencia = New System.Windows.Forms.ComboBox()
        Me.lblLeyenda = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.txtNombre = New System.Windows.Forms.TextBox()
        Me.lblRazonSocial = New System.Windows.Forms.Label()
        Me.txtRazonSocial = New System.Windows.Forms.TextBox()
        Me.lblCuit = New System.Windows.Forms.Label()
        Me.txtCuit = New System.Windows.Forms.TextBox()
        Me.lblMail = New System.Windows.Forms.Label()
        Me.txtMail = New System.Windows.Forms.TextBox()
        Me.lblTelefono = New System.Windows.Forms.Label()
        Me.txtTelefono = New System.Windows.Forms.TextBox()
        Me.lblProvincia = New System.Windows.Forms.Label()
        Me.txtProvincia = New System.Windows.Forms.TextBox()
        Me.lblPais = New System.Windows.Forms.Label()
        Me.txtPais = New System.Windows.Forms.TextBox()
        Me.chkContactar = New System.Windows.Forms.CheckBox()
        Me.txtTerminos = New System.Windows.Forms.TextBox()
        Me.chkAcepto = New System.Windows.Forms.CheckBox()
        Me.btnEnviar = New System.Windows.Forms.Button()
        Me.btnBuscarArchivo = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.dlgArchivoLicencia = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'lblTipoLicencia
        '
        Me.lblTipoLicencia.AutoSize = True
        Me.lblTipoLicencia.Location = New System.Drawing.Point(12, 16)
        Me.lblTipoLicencia.Name = "lblTipoLicencia"
        Me.lblTipoLicencia.Text = "Licencia:"
        '
        'cmbTipoLicencia
        '
        Me.cmbTipoLicencia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoLicencia.Items.AddRange(New Object() {"DEMO", "JOVENESABOGADOS", "CONTRATO"})
        Me.cmbTipoLicencia.Location = New System.Drawing.Point(100, 12)
        Me.cmbTipoLicencia.Name = "cmbTipoLicencia"
        Me.cmbTipoLicencia.Size = New System.Drawing.Size(150, 21)
        Me.cmbTipoLicencia.TabIndex = 0
        '
        'lblLeyenda
        '
        Me.lblLeyenda.Location = New System.Drawing.Point(256, 8)
        Me.lblLeyenda.Name = "lblLeyenda"
        Me.lblLeyenda.Size = New System.Drawing.Size(330, 32)
        '
        'lblNombre
        '
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Location = New System.Drawing.Point(12, 48)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Text = "Nombre:"
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(100, 44)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(300, 20)
        Me.txtNombre.TabIndex = 1
        '
        'lblRazonSocial
        '
        Me.lblRazonSocial.AutoSize = True
        Me.lblRazonSocial.Location = New System.Drawing.Point(12, 74)
        Me.lblRazonSocial.Name = "lblRazonSocial"
        Me.lblRazonSocial.Text = "Razón social:"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.Location = New System.Drawing.Point(100, 70)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(300, 20)
        Me.txtRazonSocial.TabIndex = 2
        '
        'lblCuit
        '
        Me.lblCuit.AutoSize = True
        Me.lblCuit.Location = New System.Drawing.Point(12, 100)
        Me.lblCuit.Name = "lblCuit"
        Me.lblCuit.Text = "CUIT:"
        '
        'txtCuit
        '
        Me.txtCuit.Location = New System.Drawing.Point(100, 96)
        Me.txtCuit.Name = "txtCuit"
        Me.txtCuit.Size = New System.Drawing.Size(300, 20)
        Me.txtCuit.TabIndex = 3
        '
        'lblMail
        '
        Me.lblMail.AutoSize = True
        Me.lblMail.Location = New System.Drawing.Point(12, 126)
        Me.lblMail.Name = "lblMail"
        Me.lblMail.Text = "Mail:"
        '
        'txtMail
        '
        Me.txtMail.Location = New System.Drawing.Point(100, 122)
        Me.txtMail.Name = "txtMail"
        Me.txtMail.Size = New System.Drawing.Size(300, 20)
        Me.txtMail.TabIndex = 4
        '
        'lblTelefono
        '
        Me.lblTelefono.AutoSize = True
        Me.lblTelefono.Location = New System.Drawing.Point(12, 152)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Text = "Teléfono:"
        '
        'txtTelefono
        '
        Me.txtTelefono.Location = New System.Drawing.Point(100, 148)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(300, 20)
        Me.txtTelefono.TabIndex = 5
        '
        'lblProvincia
        '
        Me.lblProvincia.AutoSize = True
        Me.lblProvincia.Location = New System.Drawing.Point(12, 178)
        Me.lblProvincia.Name = "lblProvincia"
        Me.lblProvincia.Text = "Provincia:"
        '
        'txtProvincia
        '
        Me.txtProvincia.Location = New System.Drawing.Point(100, 174)
        Me.txtProvincia.Name = "txtProvincia"
        Me.txtProvincia.Size = New System.Drawing.Size(300, 20)
        Me.txtProvincia.TabIndex = 6
        '
        'lblPais
        '
        Me.lblPais.AutoSize = True
        Me.lblPais.Location = New System.Drawing.Point(12, 204)
        Me.lblPais.Name = "lblPais"
        Me.lblPais.Text = "País:"
        '
        'txtPais
        '
        Me.txtPais.Location = New System.Drawing.Point(100, 200)
        Me.txtPais.Name = "txtPais"
        Me.txtPais.Size = New System.Drawing.Size(300, 20)
        Me.txtPais.TabIndex = 7
        '
        'chkContactar
        '
        Me.chkContactar.AutoSize = True
        Me.chkContactar.Location = New System.Drawing.Point(100, 226)
        Me.chkContactar.Name = "chkContactar"
        Me.chkContactar.TabIndex = 8
        Me.chkContactar.Text = "Deseo que me contacten"
        '
        'txtTerminos
        '
        Me.txtTerminos.Location = New System.Drawing.Point(12, 250)
        Me.txtTerminos.Multiline = True
        Me.txtTerminos.Name = "txtTerminos"
        Me.txtTerminos.ReadOnly = True
        Me.txtTerminos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTerminos.Size = New System.Drawing.Size(574, 104)
        Me.txtTerminos.TabStop = False
        '
        'chkAcepto
        '
        Me.chkAcepto.AutoSize = True
        Me.chkAcepto.Location = New System.Drawing.Point(12, 360)
        Me.chkAcepto.Name = "chkAcepto"
        Me.chkAcepto.TabIndex = 9
        Me.chkAcepto.Text = "Acepto los términos y condiciones de uso."
        '
        'btnEnviar
        '
        Me.btnEnviar.Location = New System.Drawing.Point(264, 388)
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.Size = New System.Drawing.Size(120, 23)
        Me.btnEnviar.TabIndex = 10
        Me.btnEnviar.Text = "Enviar registro"
        '
        'btnBuscarArchivo
        '
        Me.btnBuscarArchivo.Location = New System.Drawing.Point(390, 388)
        Me.btnBuscarArchivo.Name = "btnBuscarArchivo"
        Me.btnBuscarArchivo.Size = New System.Drawing.Size(115, 23)
        Me.btnBuscarArchivo.TabIndex = 11
        Me.btnBuscarArchivo.Text = "Archivo de licencia"
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(511, 388)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 12
        Me.btnCancelar.Text = "Cancelar"
        '
        'dlgArchivoLicencia
        '
        Me.dlgArchivoLicencia.Filter = "Licencia (*.mj22)|*.mj22"
        '
        'frmRegistroLicencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(598, 424)
        Me.Controls.Add(Me.lblTipoLicencia)
        Me.Controls.Add(Me.cmbTipoLicencia)
        Me.Controls.Add(Me.lblLeyenda)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.txtNombre)
        Me.Controls.Add(Me.lblRazonSocial)
        Me.Controls.Add(Me.txtRazonSocial)
        Me.Controls.Add(Me.lblCuit)
        Me.Controls.Add(Me.txtCuit)
        Me.Controls.Add(Me.lblMail)
        Me.Controls.Add(Me.txtMail)
        Me.Controls.Add(Me.lblTelefono)
        Me.Controls.Add(Me.txtTelefono)
        Me.Controls.Add(Me.lblProvincia)
        Me.Controls.Add(Me.txtProvincia)
        Me.Controls.Add(Me.lblPais)
        Me.Controls.Add(Me.txtPais)
        Me.Controls.Add(Me.chkContactar)
        Me.Controls.Add(Me.txtTerminos)
        Me.Controls.Add(Me.chkAcepto)
        Me.Controls.Add(Me.btnEnviar)
        Me.Controls.Add(Me.btnBuscarArchivo)
        Me.Controls.Add(Me.btnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRegistroLicencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Licencia / "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTipoLicencia As System.Windows.Forms.Label
    Friend WithEvents cmbTipoLicencia As System.Windows.Forms.ComboBox
    Friend WithEvents lblLeyenda As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents txtNombre As System.Windows.Forms.TextBox
    Friend WithEvents lblRazonSocial As System.Windows.Forms.Label
    Friend WithEvents txtRazonSocial As System.Windows.Forms.TextBox
    Friend WithEvents lblCuit As System.Windows.Forms.Label
    Friend WithEvents txtCuit As System.Windows.Forms.TextBox
    Friend WithEvents lblMail As System.Windows.Forms.Label
    Friend WithEvents txtMail As System.Windows.Forms.TextBox
    Friend WithEvents lblTelefono As System.Windows.Forms.Label
    Friend WithEvents txtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents lblProvincia As System.Windows.Forms.Label
    Friend WithEvents txtProvincia As System.Windows.Forms.TextBox
    Friend WithEvents lblPais As System.Windows.Forms.Label
    Friend WithEvents txtPais As System.Windows.Forms.TextBox
    Friend WithEvents chkContactar As System.Windows.Forms.CheckBox
    Friend WithEvents txtTerminos As System.Windows.Forms.TextBox
    Friend WithEvents chkAcepto As System.Windows.Forms.CheckBox
    Friend WithEvents btnEnviar As System.Windows.Forms.Button
    Friend WithEvents btnBuscarArchivo As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents dlgArchivoLicencia As System.Windows.Forms.OpenFileDialog
End Class
