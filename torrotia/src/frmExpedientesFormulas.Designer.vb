<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpedientesFormulas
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
        Me.dsFormExpedientesFormulas = New torrotia.dsExpedientesFormulas()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblExpediente = New System.Windows.Forms.Label()
        Me.boxExpedientes = New NetComponentes.NetComboBox(Me.components)
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblObservaciones = New System.Windows.Forms.Label()
        Me.txtObservaciones = New NetComponentes.NetTextBox(Me.components)
        Me.bnFormulas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.tbAgregarFormula = New System.Windows.Forms.ToolStripButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormExpedientesFormulas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.bnFormulas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bnFormulas.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.Panel3)
        Me.tbEdicion.Controls.Add(Me.Panel1)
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
        'dsFormExpedientesFormulas
        '
        Me.dsFormExpedientesFormulas.DataSetName = "dsExpedientesFormulas"
        Me.dsFormExpedientesFormulas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblExpediente)
        Me.Panel1.Controls.Add(Me.boxExpedientes)
        Me.Panel1.Controls.Add(Me.lblDescripcion)
        Me.Panel1.Controls.Add(Me.txtDescripcion)
        Me.Panel1.Controls.Add(Me.lblObservaciones)
        Me.Panel1.Controls.Add(Me.txtObservaciones)
        Me.Panel1.Controls.Add(Me.bnFormulas)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 110)
        Me.Panel1.TabIndex = 0
        '
        'lblExpediente
        '
        Me.lblExpediente.AutoSize = True
        Me.lblExpediente.Location = New System.Drawing.Point(15, 10)
        Me.lblExpediente.Name = "lblExpediente"
        Me.lblExpediente.Text = "Expediente:"
        '
        'boxExpedientes
        '
        Me.boxExpedientes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.boxExpedientes.EsRequerido = True
        Me.boxExpedientes.Location = New System.Drawing.Point(130, 7)
        Me.boxExpedientes.Name = "boxExpedientes"
        Me.boxExpedientes.Size = New System.Drawing.Size(360, 21)
        Me.boxExpedientes.TabIndex = 1
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 37)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(130, 34)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(360, 20)
        Me.txtDescripcion.TabIndex = 2
        '
        'lblObservaciones
        '
        Me.lblObservaciones.AutoSize = True
        Me.lblObservaciones.Location = New System.Drawing.Point(15, 63)
        Me.lblObservaciones.Name = "lblObservaciones"
        Me.lblObservaciones.Text = "Observaciones:"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(130, 60)
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(360, 20)
        Me.txtObservaciones.TabIndex = 3
        '
        'bnFormulas
        '
        Me.bnFormulas.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bnFormulas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbAgregarFormula})
        Me.bnFormulas.Name = "bnFormulas"
        Me.bnFormulas.TabIndex = 4
        '
        'tbAgregarFormula
        '
        Me.tbAgregarFormula.Name = "tbAgregarFormula"
        Me.tbAgregarFormula.Text = "Agregar fórmula"
        '
        'Panel3
        '
        Me.Panel3.AutoScroll = True
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Name = "Panel3"
        Me.Panel3.TabIndex = 5
        '
        'frmExpedientesFormulas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 435)
        Me.Name = "frmExpedientesFormulas"
        Me.Text = "frmExpedientesFormulas"
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormExpedientesFormulas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bnFormulas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bnFormulas.ResumeLayout(False)
        Me.bnFormulas.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormExpedientesFormulas As torrotia.dsExpedientesFormulas
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblExpediente As System.Windows.Forms.Label
    Friend WithEvents boxExpedientes As NetComponentes.NetComboBox
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblObservaciones As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As NetComponentes.NetTextBox
    Friend WithEvents bnFormulas As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbAgregarFormula As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel

End Class
