<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFechas
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFechas))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tabPrincipal = New System.Windows.Forms.TabControl()
        Me.tbFecha = New System.Windows.Forms.TabPage()
        Me.dtFecha = New System.Windows.Forms.DateTimePicker()
        Me.tbCalculoFechas = New System.Windows.Forms.TabPage()
        Me.boxOperacionMatematica = New System.Windows.Forms.ComboBox()
        Me.dtFinal = New System.Windows.Forms.DateTimePicker()
        Me.dtInicio = New System.Windows.Forms.DateTimePicker()
        Me.boxOpciones = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.btnAceptar = New NetComponentes.NetButton(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tabPrincipal.SuspendLayout()
        Me.tbFecha.SuspendLayout()
        Me.tbCalculoFechas.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(336, 231)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.tabPrincipal)
        Me.Panel1.Controls.Add(Me.boxOpciones)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 185)
        Me.Panel1.TabIndex = 0
        '
        'tabPrincipal
        '
        Me.tabPrincipal.Controls.Add(Me.tbFecha)
        Me.tabPrincipal.Controls.Add(Me.tbCalculoFechas)
        Me.tabPrincipal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabPrincipal.Location = New System.Drawing.Point(0, 54)
        Me.tabPrincipal.Name = "tabPrincipal"
        Me.tabPrincipal.SelectedIndex = 0
        Me.tabPrincipal.Size = New System.Drawing.Size(330, 131)
        Me.tabPrincipal.TabIndex = 2
        '
        'tbFecha
        '
        Me.tbFecha.Controls.Add(Me.dtFecha)
        Me.tbFecha.Location = New System.Drawing.Point(4, 22)
        Me.tbFecha.Name = "tbFecha"
        Me.tbFecha.Padding = New System.Windows.Forms.Padding(3)
        Me.tbFecha.Size = New System.Drawing.Size(322, 105)
        Me.tbFecha.TabIndex = 0
        Me.tbFecha.Text = "Fecha"
        Me.tbFecha.UseVisualStyleBackColor = True
        '
        'dtFecha
        '
        Me.dtFecha.Location = New System.Drawing.Point(49, 37)
        Me.dtFecha.Name = "dtFecha"
        Me.dtFecha.Size = New System.Drawing.Size(220, 20)
        Me.dtFecha.TabIndex = 0
        '
        'tbCalculoFechas
        '
        Me.tbCalculoFechas.Controls.Add(Me.boxOperacionMatematica)
        Me.tbCalculoFechas.Controls.Add(Me.dtFinal)
        Me.tbCalculoFechas.Controls.Add(Me.dtInicio)
        Me.tbCalculoFechas.Location = New System.Drawing.Point(4, 22)
        Me.tbCalculoFechas.Name = "tbCalculoFechas"
        Me.tbCalculoFechas.Padding = New System.Windows.Forms.Padding(3)
        Me.tbCalculoFechas.Size = New System.Drawing.Size(322, 105)
        Me.tbCalculoFechas.TabIndex = 1
        Me.tbCalculoFechas.Text = "Calculo fechas"
        Me.tbCalculoFechas.UseVisualStyleBackColor = True
        '
        'boxOperacionMatematica
        '
        Me.boxOperacionMatematica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxOperacionMatematica.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxOperacionMatematica.FormattingEnabled = True
        Me.boxOperacionMatematica.Items.AddRange(New Object() {"-"})
        Me.boxOperacionMatematica.Location = New System.Drawing.Point(132, 40)
        Me.boxOperacionMatematica.Name = "boxOperacionMatematica"
        Me.boxOperacionMatematica.Size = New System.Drawing.Size(40, 26)
        Me.boxOperacionMatematica.TabIndex = 3
        '
        'dtFinal
        '
        Me.dtFinal.Location = New System.Drawing.Point(55, 72)
        Me.dtFinal.Name = "dtFinal"
        Me.dtFinal.Size = New System.Drawing.Size(220, 20)
        Me.dtFinal.TabIndex = 2
        '
        'dtInicio
        '
        Me.dtInicio.Location = New System.Drawing.Point(55, 15)
        Me.dtInicio.Name = "dtInicio"
        Me.dtInicio.Size = New System.Drawing.Size(220, 20)
        Me.dtInicio.TabIndex = 1
        '
        'boxOpciones
        '
        Me.boxOpciones.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxOpciones.FormattingEnabled = True
        Me.boxOpciones.Items.AddRange(New Object() {"Fecha", "Calculo Fechas"})
        Me.boxOpciones.Location = New System.Drawing.Point(21, 18)
        Me.boxOpciones.Name = "boxOpciones"
        Me.boxOpciones.Size = New System.Drawing.Size(290, 21)
        Me.boxOpciones.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 194)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(330, 34)
        Me.Panel2.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnSalir, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAceptar, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(234, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(96, 34)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.Location = New System.Drawing.Point(51, 3)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.tdiNoValida
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(42, 28)
        Me.btnSalir.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnSalir.TabIndex = 1
        '
        'btnAceptar
        '
        Me.btnAceptar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAceptar.Bloqueado = False
        Me.btnAceptar.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.Location = New System.Drawing.Point(3, 3)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.PermisoIdentificador = NetComponentes.NetButton.Identificador.tdiNoValida
        Me.btnAceptar.ProcesoNombre = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(42, 28)
        Me.btnAceptar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnAceptar.TabIndex = 0
        '
        'frmFechas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 231)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmFechas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fechas"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.tabPrincipal.ResumeLayout(False)
        Me.tbFecha.ResumeLayout(False)
        Me.tbCalculoFechas.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnAceptar As NetComponentes.NetButton
    Friend WithEvents dtFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents boxOpciones As System.Windows.Forms.ComboBox
    Friend WithEvents tabPrincipal As System.Windows.Forms.TabControl
    Friend WithEvents tbFecha As System.Windows.Forms.TabPage
    Friend WithEvents tbCalculoFechas As System.Windows.Forms.TabPage
    Friend WithEvents dtInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtFinal As System.Windows.Forms.DateTimePicker
    Friend WithEvents boxOperacionMatematica As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSalir As NetComponentes.NetButton
End Class
