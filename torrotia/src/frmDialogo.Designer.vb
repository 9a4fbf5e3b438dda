<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDialogo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDialogo))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnInformacion = New NetComponentes.NetButton(Me.components)
        Me.btnSoporte = New NetComponentes.NetButton(Me.components)
        Me.btnAceptar = New NetComponentes.NetButton(Me.components)
        Me.btnCancelar = New NetComponentes.NetButton(Me.components)
        Me.lblTituloLeyenda = New System.Windows.Forms.Label()
        Me.txtMensaje = New System.Windows.Forms.TextBox()
        Me.txtDescripcion = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.pAcceso = New System.Windows.Forms.PictureBox()
        Me.pInformacion = New System.Windows.Forms.PictureBox()
        Me.pWaiting = New System.Windows.Forms.PictureBox()
        Me.pPregunta = New System.Windows.Forms.PictureBox()
        Me.pError = New System.Windows.Forms.PictureBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.NetMail = New NetComponentes.NetMail(Me.components)
        Me.checkEnviarInformacion = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.pAcceso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pInformacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pWaiting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pPregunta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.80357!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.19643!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnInformacion, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSoporte, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAceptar, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancelar, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(394, 30)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnInformacion
        '
        Me.btnInformacion.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnInformacion.Bloqueado = False
        Me.btnInformacion.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnInformacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnInformacion.Image = CType(resources.GetObject("btnInformacion.Image"), System.Drawing.Image)
        Me.btnInformacion.Location = New System.Drawing.Point(3, 3)
        Me.btnInformacion.Name = "btnInformacion"
        Me.btnInformacion.PermisoIdentificador = NetComponentes.NetButton.Identificador.Imprimir
        Me.btnInformacion.ProcesoNombre = "btnInformacion"
        Me.btnInformacion.Size = New System.Drawing.Size(116, 24)
        Me.btnInformacion.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnInformacion.TabIndex = 4
        Me.btnInformacion.TeclaAbreviada = Nothing
        Me.btnInformacion.Text = "&Más Información"
        '
        'btnSoporte
        '
        Me.btnSoporte.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSoporte.Bloqueado = False
        Me.btnSoporte.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSoporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSoporte.Image = CType(resources.GetObject("btnSoporte.Image"), System.Drawing.Image)
        Me.btnSoporte.Location = New System.Drawing.Point(125, 3)
        Me.btnSoporte.Name = "btnSoporte"
        Me.btnSoporte.PermisoIdentificador = NetComponentes.NetButton.Identificador.Imprimir
        Me.btnSoporte.ProcesoNombre = "btnSoporte"
        Me.btnSoporte.Size = New System.Drawing.Size(91, 24)
        Me.btnSoporte.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSoporte.TabIndex = 3
        Me.btnSoporte.TeclaAbreviada = Nothing
        Me.btnSoporte.Text = "&Soporte"
        Me.btnSoporte.Visible = False
        '
        'btnAceptar
        '
        Me.btnAceptar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAceptar.Bloqueado = False
        Me.btnAceptar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.Location = New System.Drawing.Point(222, 3)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Imprimir
        Me.btnAceptar.ProcesoNombre = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(82, 24)
        Me.btnAceptar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.TeclaAbreviada = Nothing
        Me.btnAceptar.Text = "&Aceptar"
        '
        'btnCancelar
        '
        Me.btnCancelar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelar.Bloqueado = False
        Me.btnCancelar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.Location = New System.Drawing.Point(310, 3)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Imprimir
        Me.btnCancelar.ProcesoNombre = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(81, 24)
        Me.btnCancelar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCancelar.TabIndex = 2
        Me.btnCancelar.TeclaAbreviada = Nothing
        Me.btnCancelar.Text = "&Cancelar"
        '
        'lblTituloLeyenda
        '
        Me.lblTituloLeyenda.AutoSize = True
        Me.lblTituloLeyenda.BackColor = System.Drawing.Color.Transparent
        Me.lblTituloLeyenda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTituloLeyenda.Location = New System.Drawing.Point(2, 6)
        Me.lblTituloLeyenda.Name = "lblTituloLeyenda"
        Me.lblTituloLeyenda.Size = New System.Drawing.Size(124, 16)
        Me.lblTituloLeyenda.TabIndex = 22
        Me.lblTituloLeyenda.Text = "lblTituloLeyenda"
        '
        'txtMensaje
        '
        Me.txtMensaje.BackColor = System.Drawing.Color.MintCream
        Me.txtMensaje.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMensaje.Location = New System.Drawing.Point(6, 27)
        Me.txtMensaje.Multiline = True
        Me.txtMensaje.Name = "txtMensaje"
        Me.txtMensaje.ReadOnly = True
        Me.txtMensaje.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMensaje.Size = New System.Drawing.Size(322, 83)
        Me.txtMensaje.TabIndex = 19
        Me.txtMensaje.TabStop = False
        '
        'txtDescripcion
        '
        Me.txtDescripcion.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDescripcion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescripcion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDescripcion.Location = New System.Drawing.Point(3, 16)
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.ReadOnly = True
        Me.txtDescripcion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescripcion.Size = New System.Drawing.Size(396, 145)
        Me.txtDescripcion.TabIndex = 23
        Me.txtDescripcion.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.MintCream
        Me.GroupBox1.Controls.Add(Me.txtMensaje)
        Me.GroupBox1.Controls.Add(Me.lblTituloLeyenda)
        Me.GroupBox1.Location = New System.Drawing.Point(69, -4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(335, 117)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtDescripcion)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 181)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(402, 164)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.MintCream
        Me.GroupBox3.Controls.Add(Me.pAcceso)
        Me.GroupBox3.Controls.Add(Me.pInformacion)
        Me.GroupBox3.Controls.Add(Me.pWaiting)
        Me.GroupBox3.Controls.Add(Me.pPregunta)
        Me.GroupBox3.Controls.Add(Me.pError)
        Me.GroupBox3.Location = New System.Drawing.Point(4, -4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(66, 117)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        '
        'pAcceso
        '
        Me.pAcceso.BackColor = System.Drawing.Color.Transparent
        Me.pAcceso.Image = CType(resources.GetObject("pAcceso.Image"), System.Drawing.Image)
        Me.pAcceso.Location = New System.Drawing.Point(4, 9)
        Me.pAcceso.Name = "pAcceso"
        Me.pAcceso.Size = New System.Drawing.Size(54, 100)
        Me.pAcceso.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pAcceso.TabIndex = 26
        Me.pAcceso.TabStop = False
        Me.pAcceso.Visible = False
        '
        'pInformacion
        '
        Me.pInformacion.BackColor = System.Drawing.Color.Transparent
        Me.pInformacion.Image = CType(resources.GetObject("pInformacion.Image"), System.Drawing.Image)
        Me.pInformacion.Location = New System.Drawing.Point(6, 10)
        Me.pInformacion.Name = "pInformacion"
        Me.pInformacion.Size = New System.Drawing.Size(53, 100)
        Me.pInformacion.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pInformacion.TabIndex = 22
        Me.pInformacion.TabStop = False
        Me.pInformacion.Visible = False
        '
        'pWaiting
        '
        Me.pWaiting.Image = CType(resources.GetObject("pWaiting.Image"), System.Drawing.Image)
        Me.pWaiting.Location = New System.Drawing.Point(4, 11)
        Me.pWaiting.Name = "pWaiting"
        Me.pWaiting.Size = New System.Drawing.Size(53, 100)
        Me.pWaiting.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pWaiting.TabIndex = 25
        Me.pWaiting.TabStop = False
        Me.pWaiting.Visible = False
        '
        'pPregunta
        '
        Me.pPregunta.Image = CType(resources.GetObject("pPregunta.Image"), System.Drawing.Image)
        Me.pPregunta.Location = New System.Drawing.Point(6, 11)
        Me.pPregunta.Name = "pPregunta"
        Me.pPregunta.Size = New System.Drawing.Size(53, 100)
        Me.pPregunta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pPregunta.TabIndex = 24
        Me.pPregunta.TabStop = False
        Me.pPregunta.Visible = False
        '
        'pError
        '
        Me.pError.Image = CType(resources.GetObject("pError.Image"), System.Drawing.Image)
        Me.pError.Location = New System.Drawing.Point(6, 11)
        Me.pError.Name = "pError"
        Me.pError.Size = New System.Drawing.Size(53, 100)
        Me.pError.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pError.TabIndex = 23
        Me.pError.TabStop = False
        Me.pError.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.MintCream
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox4.Location = New System.Drawing.Point(2, 130)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(400, 49)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        '
        'NetMail
        '
        Me.NetMail.FirmaAlPie = Nothing
        Me.NetMail.From = Nothing
        Me.NetMail.MailPasword = Nothing
        Me.NetMail.MailUsuario = Nothing
        Me.NetMail.Puerto = 0
        Me.NetMail.RegistraLogDeEnvio = False
        Me.NetMail.Smtp = Nothing
        '
        'checkEnviarInformacion
        '
        Me.checkEnviarInformacion.AutoSize = True
        Me.checkEnviarInformacion.Checked = True
        Me.checkEnviarInformacion.CheckState = System.Windows.Forms.CheckState.Checked
        Me.checkEnviarInformacion.Location = New System.Drawing.Point(8, 115)
        Me.checkEnviarInformacion.Name = "checkEnviarInformacion"
        Me.checkEnviarInformacion.Size = New System.Drawing.Size(373, 17)
        Me.checkEnviarInformacion.TabIndex = 23
        Me.checkEnviarInformacion.Text = "Enviar esta información a Soporte Técnico para ayudar a mejorar Torrotia."
        Me.checkEnviarInformacion.UseVisualStyleBackColor = True
        '
        'frmDialogo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(409, 184)
        Me.ControlBox = False
        Me.Controls.Add(Me.checkEnviarInformacion)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDialogo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmdialog"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.pAcceso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pInformacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pWaiting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pPregunta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTituloLeyenda As System.Windows.Forms.Label
    Friend WithEvents txtMensaje As System.Windows.Forms.TextBox
    Friend WithEvents txtDescripcion As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents pInformacion As System.Windows.Forms.PictureBox
    Friend WithEvents pWaiting As System.Windows.Forms.PictureBox
    Friend WithEvents pPregunta As System.Windows.Forms.PictureBox
    Friend WithEvents pError As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnInformacion As NetComponentes.NetButton
    Friend WithEvents btnSoporte As NetComponentes.NetButton
    Friend WithEvents btnAceptar As NetComponentes.NetButton
    Friend WithEvents btnCancelar As NetComponentes.NetButton
    Friend WithEvents NetMail As NetComponentes.NetMail
    Friend WithEvents pAcceso As System.Windows.Forms.PictureBox
    Friend WithEvents checkEnviarInformacion As System.Windows.Forms.CheckBox
End Class
