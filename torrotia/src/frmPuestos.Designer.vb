<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPuestos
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
        Me.dsFormComprobantes = New torrotia.dsComprobantes()
        Me.lblNumero = New System.Windows.Forms.Label()
        Me.numNumero = New System.Windows.Forms.NumericUpDown()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblInscriptoAfip = New System.Windows.Forms.Label()
        Me.chkInscriptoAfip = New System.Windows.Forms.CheckBox()
        Me.lblActivo = New System.Windows.Forms.Label()
        Me.chkActivo = New System.Windows.Forms.CheckBox()
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormComprobantes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNumero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblNumero)
        Me.tbEdicion.Controls.Add(Me.numNumero)
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        Me.tbEdicion.Controls.Add(Me.lblInscriptoAfip)
        Me.tbEdicion.Controls.Add(Me.chkInscriptoAfip)
        Me.tbEdicion.Controls.Add(Me.lblActivo)
        Me.tbEdicion.Controls.Add(Me.chkActivo)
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
        'dsFormComprobantes
        '
        Me.dsFormComprobantes.DataSetName = "dsComprobantes"
        Me.dsFormComprobantes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblNumero
        '
        Me.lblNumero.AutoSize = True
        Me.lblNumero.Location = New System.Drawing.Point(15, 24)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.TabIndex = 1
        Me.lblNumero.Text = "Número:"
        '
        'numNumero
        '
        Me.numNumero.Location = New System.Drawing.Point(160, 20)
        Me.numNumero.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.numNumero.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numNumero.Name = "numNumero"
        Me.numNumero.Size = New System.Drawing.Size(120, 20)
        Me.numNumero.TabIndex = 2
        Me.numNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 52)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.TabIndex = 3
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.ArchivoFiltro = Nothing
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(160, 48)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(364, 22)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 4
        Me.txtDescripcion.TablaCampo = Nothing
        Me.txtDescripcion.TablaNombre = Nothing
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'lblInscriptoAfip
        '
        Me.lblInscriptoAfip.AutoSize = True
        Me.lblInscriptoAfip.Location = New System.Drawing.Point(15, 80)
        Me.lblInscriptoAfip.Name = "lblInscriptoAfip"
        Me.lblInscriptoAfip.TabIndex = 5
        Me.lblInscriptoAfip.Text = "Inscripto en AFIP:"
        '
        'chkInscriptoAfip
        '
        Me.chkInscriptoAfip.AutoSize = True
        Me.chkInscriptoAfip.Location = New System.Drawing.Point(160, 80)
        Me.chkInscriptoAfip.Name = "chkInscriptoAfip"
        Me.chkInscriptoAfip.Size = New System.Drawing.Size(15, 14)
        Me.chkInscriptoAfip.TabIndex = 6
        Me.chkInscriptoAfip.UseVisualStyleBackColor = True
        '
        'lblActivo
        '
        Me.lblActivo.AutoSize = True
        Me.lblActivo.Location = New System.Drawing.Point(15, 108)
        Me.lblActivo.Name = "lblActivo"
        Me.lblActivo.TabIndex = 7
        Me.lblActivo.Text = "Activo:"
        '
        'chkActivo
        '
        Me.chkActivo.AutoSize = True
        Me.chkActivo.Location = New System.Drawing.Point(160, 108)
        Me.chkActivo.Name = "chkActivo"
        Me.chkActivo.Size = New System.Drawing.Size(15, 14)
        Me.chkActivo.TabIndex = 8
        Me.chkActivo.UseVisualStyleBackColor = True
        '
        'frmPuestos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 407)
        Me.Name = "frmPuestos"
        Me.Text = "Puestos / "
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormComprobantes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNumero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormComprobantes As torrotia.dsComprobantes
    Friend WithEvents lblNumero As System.Windows.Forms.Label
    Friend WithEvents numNumero As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblInscriptoAfip As System.Windows.Forms.Label
    Friend WithEvents chkInscriptoAfip As System.Windows.Forms.CheckBox
    Friend WithEvents lblActivo As System.Windows.Forms.Label
    Friend WithEvents chkActivo As System.Windows.Forms.CheckBox

End Class
