<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpedientesPruebas
    Inherits torrotia.frmVALVONIABase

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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.boxTiposCategoriasPruebas = New NetComponentes.NetComboBox(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.boxTiposPruebas = New NetComponentes.NetComboBox(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.boxEstadosPruebas = New NetComponentes.NetComboBox(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.boxPersonas = New NetComponentes.NetComboBox(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPathArchivo = New NetComponentes.NetTextBoxSearch(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtFojas = New NetComponentes.NetTextBox(Me.components)
        Me.bnFechas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.agregarfecha = New System.Windows.Forms.ToolStripButton
        Me.eliminarfecha = New System.Windows.Forms.ToolStripButton
        Me.dgFechas = New NetComponentes.NetDataGridView(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPathArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bnFechas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnFechas.SuspendLayout()
        CType(Me.dgFechas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnGuardar
        '
        Me.btnGuardar.Enabled = True
        '
        'Bar1
        '
        Me.Bar1.Size = New System.Drawing.Size(560, 50)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.dgFechas)
        Me.tabGeneral.Controls.Add(Me.bnFechas)
        Me.tabGeneral.Controls.Add(Me.txtFojas)
        Me.tabGeneral.Controls.Add(Me.Label7)
        Me.tabGeneral.Controls.Add(Me.txtPathArchivo)
        Me.tabGeneral.Controls.Add(Me.Label6)
        Me.tabGeneral.Controls.Add(Me.txtDescripcion)
        Me.tabGeneral.Controls.Add(Me.Label5)
        Me.tabGeneral.Controls.Add(Me.boxPersonas)
        Me.tabGeneral.Controls.Add(Me.Label4)
        Me.tabGeneral.Controls.Add(Me.boxEstadosPruebas)
        Me.tabGeneral.Controls.Add(Me.Label3)
        Me.tabGeneral.Controls.Add(Me.boxTiposPruebas)
        Me.tabGeneral.Controls.Add(Me.Label2)
        Me.tabGeneral.Controls.Add(Me.boxTiposCategoriasPruebas)
        Me.tabGeneral.Controls.Add(Me.Label1)
        Me.tabGeneral.Size = New System.Drawing.Size(546, 400)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.Text = "Categoría:"
        '
        'boxTiposCategoriasPruebas
        '
        Me.boxTiposCategoriasPruebas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposCategoriasPruebas.EsRequerido = True
        Me.boxTiposCategoriasPruebas.Location = New System.Drawing.Point(110, 12)
        Me.boxTiposCategoriasPruebas.Name = "boxTiposCategoriasPruebas"
        Me.boxTiposCategoriasPruebas.Size = New System.Drawing.Size(300, 21)
        Me.boxTiposCategoriasPruebas.TabIndex = 1
        Me.boxTiposCategoriasPruebas.TablaCampo = Nothing
        Me.boxTiposCategoriasPruebas.TablaNombre = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.Text = "Tipo prueba:"
        '
        'boxTiposPruebas
        '
        Me.boxTiposPruebas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxTiposPruebas.EsRequerido = True
        Me.boxTiposPruebas.Location = New System.Drawing.Point(110, 39)
        Me.boxTiposPruebas.Name = "boxTiposPruebas"
        Me.boxTiposPruebas.Size = New System.Drawing.Size(300, 21)
        Me.boxTiposPruebas.TabIndex = 2
        Me.boxTiposPruebas.TablaCampo = Nothing
        Me.boxTiposPruebas.TablaNombre = Nothing
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.Text = "Estado:"
        '
        'boxEstadosPruebas
        '
        Me.boxEstadosPruebas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxEstadosPruebas.EsRequerido = True
        Me.boxEstadosPruebas.Location = New System.Drawing.Point(110, 66)
        Me.boxEstadosPruebas.Name = "boxEstadosPruebas"
        Me.boxEstadosPruebas.Size = New System.Drawing.Size(300, 21)
        Me.boxEstadosPruebas.TabIndex = 3
        Me.boxEstadosPruebas.TablaCampo = Nothing
        Me.boxEstadosPruebas.TablaNombre = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.Text = "Parte:"
        '
        'boxPersonas
        '
        Me.boxPersonas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxPersonas.EsRequerido = False
        Me.boxPersonas.Location = New System.Drawing.Point(110, 93)
        Me.boxPersonas.Name = "boxPersonas"
        Me.boxPersonas.Size = New System.Drawing.Size(300, 21)
        Me.boxPersonas.TabIndex = 4
        Me.boxPersonas.TablaCampo = Nothing
        Me.boxPersonas.TablaNombre = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.EsRequerido = False
        Me.txtDescripcion.Location = New System.Drawing.Point(110, 120)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(420, 50)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 5
        Me.txtDescripcion.TablaCampo = Nothing
        Me.txtDescripcion.TablaNombre = Nothing
        Me.txtDescripcion.UsaMenuContextual = True
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.Text = "Archivo:"
        '
        'txtPathArchivo
        '
        Me.txtPathArchivo.EsRequerido = False
        Me.txtPathArchivo.Location = New System.Drawing.Point(110, 176)
        Me.txtPathArchivo.Name = "txtPathArchivo"
        Me.txtPathArchivo.Size = New System.Drawing.Size(420, 20)
        Me.txtPathArchivo.SoloMayusculas = False
        Me.txtPathArchivo.SoloNumeros = False
        Me.txtPathArchivo.TabIndex = 6
        Me.txtPathArchivo.TablaCampo = Nothing
        Me.txtPathArchivo.TablaNombre = Nothing
        Me.txtPathArchivo.TabStop = False
        Me.txtPathArchivo.TipoBuscador = NetComponentes.NetTextBoxSearch.Identificador.Archivo
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.Text = "Fojas:"
        '
        'txtFojas
        '
        Me.txtFojas.BackColor = System.Drawing.Color.White
        Me.txtFojas.EsRequerido = False
        Me.txtFojas.Location = New System.Drawing.Point(110, 202)
        Me.txtFojas.MinLength = 0
        Me.txtFojas.Name = "txtFojas"
        Me.txtFojas.Size = New System.Drawing.Size(120, 20)
        Me.txtFojas.SoloNumeros = False
        Me.txtFojas.TabIndex = 7
        Me.txtFojas.TablaCampo = Nothing
        Me.txtFojas.TablaNombre = Nothing
        Me.txtFojas.UsaMenuContextual = True
        Me.txtFojas.ValidarCampoClave = False
        '
        'bnFechas
        '
        Me.bnFechas.AddNewItem = Nothing
        Me.bnFechas.CountItem = Nothing
        Me.bnFechas.DeleteItem = Nothing
        Me.bnFechas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.agregarfecha, Me.eliminarfecha})
        Me.bnFechas.Location = New System.Drawing.Point(3, 230)
        Me.bnFechas.MoveFirstItem = Nothing
        Me.bnFechas.MoveLastItem = Nothing
        Me.bnFechas.MoveNextItem = Nothing
        Me.bnFechas.MovePreviousItem = Nothing
        Me.bnFechas.Name = "bnFechas"
        Me.bnFechas.PositionItem = Nothing
        Me.bnFechas.Dock = System.Windows.Forms.DockStyle.None
        Me.bnFechas.Size = New System.Drawing.Size(540, 25)
        Me.bnFechas.TabIndex = 8
        '
        'agregarfecha
        '
        Me.agregarfecha.Name = "agregarfecha"
        Me.agregarfecha.Size = New System.Drawing.Size(50, 22)
        Me.agregarfecha.Text = "Agregar fecha"
        '
        'eliminarfecha
        '
        Me.eliminarfecha.Name = "eliminarfecha"
        Me.eliminarfecha.Size = New System.Drawing.Size(50, 22)
        Me.eliminarfecha.Text = "Eliminar fecha"
        '
        'dgFechas
        '
        Me.dgFechas.AllowUserToAddRows = False
        Me.dgFechas.AllowUserToDeleteRows = False
        Me.dgFechas.Location = New System.Drawing.Point(3, 258)
        Me.dgFechas.MultiSelect = False
        Me.dgFechas.Name = "dgFechas"
        Me.dgFechas.ReadOnly = True
        Me.dgFechas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFechas.Size = New System.Drawing.Size(540, 135)
        Me.dgFechas.TabIndex = 9
        '
        'frmExpedientesPruebas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 500)
        Me.Name = "frmExpedientesPruebas"
        Me.Text = "frmExpedientesPruebas"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabGeneral.PerformLayout()
        CType(Me.dsFormParametros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPathArchivo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnFechas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnFechas.ResumeLayout(False)
        Me.bnFechas.PerformLayout()
        CType(Me.dgFechas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents boxTiposCategoriasPruebas As NetComponentes.NetComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents boxTiposPruebas As NetComponentes.NetComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents boxEstadosPruebas As NetComponentes.NetComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents boxPersonas As NetComponentes.NetComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPathArchivo As NetComponentes.NetTextBoxSearch
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFojas As NetComponentes.NetTextBox
    Friend WithEvents bnFechas As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregarfecha As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminarfecha As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgFechas As NetComponentes.NetDataGridView
End Class
