<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProvincias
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
        Me.dsFormProvincias = New torrotia.dsParametros()
        Me.lblPaises = New System.Windows.Forms.Label()
        Me.boxPaises = New NetComponentes.NetComboBox(Me.components)
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormProvincias, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dsFormProvincias
        '
        Me.dsFormProvincias.DataSetName = "dsParametros"
        Me.dsFormProvincias.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblPaises)
        Me.tbEdicion.Controls.Add(Me.boxPaises)
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        '
        'lblPaises
        '
        Me.lblPaises.AutoSize = True
        Me.lblPaises.Location = New System.Drawing.Point(15, 23)
        Me.lblPaises.Name = "lblPaises"
        Me.lblPaises.Size = New System.Drawing.Size(120, 13)
        Me.lblPaises.TabIndex = 51
        Me.lblPaises.Text = "País:"
        '
        'boxPaises
        '
        Me.boxPaises.BackColor = System.Drawing.SystemColors.Window
        Me.boxPaises.EsRequerido = True
        Me.boxPaises.Location = New System.Drawing.Point(150, 20)
        Me.boxPaises.Name = "boxPaises"
        Me.boxPaises.Size = New System.Drawing.Size(300, 23)
        Me.boxPaises.TabIndex = 1
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 53)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(120, 13)
        Me.lblDescripcion.TabIndex = 52
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.ArchivoFiltro = Nothing
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(150, 50)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(300, 22)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 2
        Me.txtDescripcion.TablaCampo = "DESCRIPCION"
        Me.txtDescripcion.TablaNombre = "PROVINCIAS"
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'frmProvincias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 500)
        Me.Name = "frmProvincias"
        Me.Text = "Provincias / "
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormProvincias, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormProvincias As torrotia.dsParametros
    Friend WithEvents lblPaises As System.Windows.Forms.Label
    Friend WithEvents boxPaises As NetComponentes.NetComboBox
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox

End Class
