<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParrafo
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
        Me.components = New System.ComponentModel.Container
        Dim CharStyle1 As NetComponentes.NetRichTextBox.CharStyle = New NetComponentes.NetRichTextBox.CharStyle
        Dim ParaLineSpacing1 As NetComponentes.NetRichTextBox.ParaLineSpacing = New NetComponentes.NetRichTextBox.ParaLineSpacing
        Dim ParaListStyle1 As NetComponentes.NetRichTextBox.ParaListStyle = New NetComponentes.NetRichTextBox.ParaListStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmParrafo))
        Me.tabPrincipal = New System.Windows.Forms.TabControl
        Me.tbEspaciado = New System.Windows.Forms.TabPage
        Me.richDocumento = New NetComponentes.NetRichTextBox(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.numValor = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.boxInterlineado = New System.Windows.Forms.ComboBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.btnAceptar = New NetComponentes.NetButton(Me.components)
        Me.tabPrincipal.SuspendLayout()
        Me.tbEspaciado.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numValor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabPrincipal
        '
        Me.tabPrincipal.Controls.Add(Me.tbEspaciado)
        Me.tabPrincipal.Location = New System.Drawing.Point(4, 4)
        Me.tabPrincipal.Name = "tabPrincipal"
        Me.tabPrincipal.SelectedIndex = 0
        Me.tabPrincipal.Size = New System.Drawing.Size(345, 250)
        Me.tabPrincipal.TabIndex = 0
        '
        'tbEspaciado
        '
        Me.tbEspaciado.Controls.Add(Me.richDocumento)
        Me.tbEspaciado.Controls.Add(Me.GroupBox1)
        Me.tbEspaciado.Location = New System.Drawing.Point(4, 22)
        Me.tbEspaciado.Name = "tbEspaciado"
        Me.tbEspaciado.Padding = New System.Windows.Forms.Padding(3)
        Me.tbEspaciado.Size = New System.Drawing.Size(337, 224)
        Me.tbEspaciado.TabIndex = 0
        Me.tbEspaciado.Text = "Espaciado"
        Me.tbEspaciado.UseVisualStyleBackColor = True
        '
        'richDocumento
        '
        Me.richDocumento.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.richDocumento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.richDocumento.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.richDocumento.ForeColor = System.Drawing.Color.Gray
        Me.richDocumento.Location = New System.Drawing.Point(6, 80)
        Me.richDocumento.Name = "richDocumento"
        Me.richDocumento.ReadOnly = True
        CharStyle1.Bold = False
        CharStyle1.Italic = False
        CharStyle1.Link = False
        CharStyle1.Strikeout = False
        CharStyle1.Underline = False
        Me.richDocumento.SelectionCharStyle = CharStyle1
        Me.richDocumento.SelectionFont2 = New System.Drawing.Font("Arial", 0.05!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Inch)
        ParaLineSpacing1.ExactSpacing = 0
        ParaLineSpacing1.SpacingStyle = NetComponentes.NetRichTextBox.ParaLineSpacing.LineSpacingStyle.Unknown
        Me.richDocumento.SelectionLineSpacing = ParaLineSpacing1
        ParaListStyle1.BulletCharCode = CType(0, UShort)
        ParaListStyle1.NumberingStart = 0
        ParaListStyle1.Style = NetComponentes.NetRichTextBox.ParaListStyle.ListStyle.NumberAndParenthesis
        ParaListStyle1.Type = NetComponentes.NetRichTextBox.ParaListStyle.ListType.None
        Me.richDocumento.SelectionListType = ParaListStyle1
        Me.richDocumento.SelectionOffsetType = NetComponentes.NetRichTextBox.OffsetType.None
        Me.richDocumento.SelectionSpaceAfter = 0
        Me.richDocumento.SelectionSpaceBefore = 0
        Me.richDocumento.Size = New System.Drawing.Size(321, 136)
        Me.richDocumento.TabIndex = 3
        Me.richDocumento.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.numValor)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.boxInterlineado)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(321, 68)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'numValor
        '
        Me.numValor.Location = New System.Drawing.Point(235, 36)
        Me.numValor.Maximum = New Decimal(New Integer() {132, 0, 0, 0})
        Me.numValor.Name = "numValor"
        Me.numValor.Size = New System.Drawing.Size(70, 20)
        Me.numValor.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(233, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "En:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Interlineado:"
        '
        'boxInterlineado
        '
        Me.boxInterlineado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxInterlineado.FormattingEnabled = True
        Me.boxInterlineado.Items.AddRange(New Object() {"Sencillo", "1,5 lineas", "Doble", "Mínimo", "Exacto", "Múltiple"})
        Me.boxInterlineado.Location = New System.Drawing.Point(8, 35)
        Me.boxInterlineado.Name = "boxInterlineado"
        Me.boxInterlineado.Size = New System.Drawing.Size(221, 21)
        Me.boxInterlineado.TabIndex = 14
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnSalir, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAceptar, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(249, 256)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(96, 34)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.Location = New System.Drawing.Point(51, 3)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.tdiNoValida
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(42, 28)
        Me.btnSalir.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnSalir.TabIndex = 1
        Me.btnSalir.TeclaAbreviada = Nothing
        '
        'btnAceptar
        '
        Me.btnAceptar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAceptar.Bloqueado = False
        Me.btnAceptar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.Location = New System.Drawing.Point(3, 3)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.PermisoIdentificador = NetComponentes.NetButton.Identificador.tdiNoValida
        Me.btnAceptar.ProcesoNombre = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(42, 28)
        Me.btnAceptar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnAceptar.TabIndex = 0
        Me.btnAceptar.TeclaAbreviada = Nothing
        '
        'frmParrafo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 293)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.tabPrincipal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmParrafo"
        Me.Opacity = 0.9
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Párrafo"
        Me.tabPrincipal.ResumeLayout(False)
        Me.tbEspaciado.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numValor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabPrincipal As System.Windows.Forms.TabControl
    Friend WithEvents tbEspaciado As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents numValor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents boxInterlineado As System.Windows.Forms.ComboBox
    Friend WithEvents btnAceptar As NetComponentes.NetButton
    Friend WithEvents btnSalir As NetComponentes.NetButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents richDocumento As NetComponentes.NetRichTextBox
End Class
