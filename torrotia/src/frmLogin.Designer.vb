<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
    'Se puede modificar usando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblBasedeDatos = New System.Windows.Forms.Label()
        Me.cmbBasedeDatos = New System.Windows.Forms.ComboBox()
        Me.btnBasedeDatos = New System.Windows.Forms.Button()
        Me.lblUsuario = New System.Windows.Forms.Label()
        Me.txtUsuario = New System.Windows.Forms.TextBox()
        Me.lblClave = New System.Windows.Forms.Label()
        Me.txtClave = New System.Windows.Forms.TextBox()
        Me.lnkRecuperarUsuario = New System.Windows.Forms.LinkLabel()
        Me.lnkLicencia = New System.Windows.Forms.LinkLabel()
        Me.btnAceptar = New System.Windows.Forms.Button()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lblBasedeDatos
        '
        Me.lblBasedeDatos.AutoSize = True
        Me.lblBasedeDatos.Location = New System.Drawing.Point(12, 18)
        Me.lblBasedeDatos.Name = "lblBasedeDatos"
        Me.lblBasedeDatos.Text = "Conexión:"
        '
        'cmbBasedeDatos
        '
        Me.cmbBasedeDatos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBasedeDatos.Location = New System.Drawing.Point(90, 14)
        Me.cmbBasedeDatos.Name = "cmbBasedeDatos"
        Me.cmbBasedeDatos.Size = New System.Drawing.Size(190, 21)
        Me.cmbBasedeDatos.TabIndex = 0
        '
        'btnBasedeDatos
        '
        Me.btnBasedeDatos.Location = New System.Drawing.Point(286, 13)
        Me.btnBasedeDatos.Name = "btnBasedeDatos"
        Me.btnBasedeDatos.Size = New System.Drawing.Size(30, 23)
        Me.btnBasedeDatos.TabIndex = 1
        Me.btnBasedeDatos.Text = "..."
        Me.ToolTip.SetToolTip(Me.btnBasedeDatos, "Configuración de Bases")
        '
        'lblUsuario
        '
        Me.lblUsuario.AutoSize = True
        Me.lblUsuario.Location = New System.Drawing.Point(12, 52)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Text = "Usuario:"
        '
        'txtUsuario
        '
        Me.txtUsuario.Location = New System.Drawing.Point(90, 48)
        Me.txtUsuario.MaxLength = 45
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(226, 20)
        Me.txtUsuario.TabIndex = 2
        '
        'lblClave
        '
        Me.lblClave.AutoSize = True
        Me.lblClave.Location = New System.Drawing.Point(12, 82)
        Me.lblClave.Name = "lblClave"
        Me.lblClave.Text = "Clave:"
        '
        'txtClave
        '
        Me.txtClave.Location = New System.Drawing.Point(90, 78)
        Me.txtClave.MaxLength = 45
        Me.txtClave.Name = "txtClave"
        Me.txtClave.Size = New System.Drawing.Size(226, 20)
        Me.txtClave.TabIndex = 3
        Me.txtClave.UseSystemPasswordChar = True
        '
        'lnkRecuperarUsuario
        '
        Me.lnkRecuperarUsuario.AutoSize = True
        Me.lnkRecuperarUsuario.Location = New System.Drawing.Point(87, 108)
        Me.lnkRecuperarUsuario.Name = "lnkRecuperarUsuario"
        Me.lnkRecuperarUsuario.TabIndex = 6
        Me.lnkRecuperarUsuario.TabStop = True
        Me.lnkRecuperarUsuario.Text = "Recuperar Usuario"
        '
        'lnkLicencia
        '
        Me.lnkLicencia.AutoSize = True
        Me.lnkLicencia.Location = New System.Drawing.Point(220, 108)
        Me.lnkLicencia.Name = "lnkLicencia"
        Me.lnkLicencia.TabIndex = 7
        Me.lnkLicencia.TabStop = True
        Me.lnkLicencia.Text = "Licencia"
        '
        'btnAceptar
        '
        Me.btnAceptar.Location = New System.Drawing.Point(160, 136)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 4
        Me.btnAceptar.Text = "Aceptar"
        '
        'btnCancelar
        '
        Me.btnCancelar.Location = New System.Drawing.Point(241, 136)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 5
        Me.btnCancelar.Text = "Salir"
        '
        'frmLogin
        '
        Me.AcceptButton = Me.btnAceptar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(330, 172)
        Me.Controls.Add(Me.lblBasedeDatos)
        Me.Controls.Add(Me.cmbBasedeDatos)
        Me.Controls.Add(Me.btnBasedeDatos)
        Me.Controls.Add(Me.lblUsuario)
        Me.Controls.Add(Me.txtUsuario)
        Me.Controls.Add(Me.lblClave)
        Me.Controls.Add(Me.txtClave)
        Me.Controls.Add(Me.lnkRecuperarUsuario)
        Me.Controls.Add(Me.lnkLicencia)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.btnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ingreso al sistema"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBasedeDatos As System.Windows.Forms.Label
    Friend WithEvents cmbBasedeDatos As System.Windows.Forms.ComboBox
    Friend WithEvents btnBasedeDatos As System.Windows.Forms.Button
    Friend WithEvents lblUsuario As System.Windows.Forms.Label
    Friend WithEvents txtUsuario As System.Windows.Forms.TextBox
    Friend WithEvents lblClave As System.Windows.Forms.Label
    Friend WithEvents txtClave As System.Windows.Forms.TextBox
    Friend WithEvents lnkRecuperarUsuario As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkLicencia As System.Windows.Forms.LinkLabel
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
