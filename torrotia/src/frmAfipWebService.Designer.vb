<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAfipWebService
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
        Me.dsFormAfip = New torrotia.dsAfip()
        Me.lblDescripcion = New System.Windows.Forms.Label()
        Me.txtDescripcion = New NetComponentes.NetTextBox(Me.components)
        Me.lblUrlWsaa = New System.Windows.Forms.Label()
        Me.txtUrlWsaa = New NetComponentes.NetTextBox(Me.components)
        Me.lblUrlWsfe = New System.Windows.Forms.Label()
        Me.txtUrlWsfe = New NetComponentes.NetTextBox(Me.components)
        Me.lblArchivoCertificado = New System.Windows.Forms.Label()
        Me.txtArchivoCertificado = New NetComponentes.NetTextBox(Me.components)
        Me.lblArchivoClavePrivada = New System.Windows.Forms.Label()
        Me.txtArchivoClavePrivada = New NetComponentes.NetTextBox(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormAfip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.lblDescripcion)
        Me.tbEdicion.Controls.Add(Me.txtDescripcion)
        Me.tbEdicion.Controls.Add(Me.lblUrlWsaa)
        Me.tbEdicion.Controls.Add(Me.txtUrlWsaa)
        Me.tbEdicion.Controls.Add(Me.lblUrlWsfe)
        Me.tbEdicion.Controls.Add(Me.txtUrlWsfe)
        Me.tbEdicion.Controls.Add(Me.lblArchivoCertificado)
        Me.tbEdicion.Controls.Add(Me.txtArchivoCertificado)
        Me.tbEdicion.Controls.Add(Me.lblArchivoClavePrivada)
        Me.tbEdicion.Controls.Add(Me.txtArchivoClavePrivada)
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
        'dsFormAfip
        '
        Me.dsFormAfip.DataSetName = "dsAfip"
        Me.dsFormAfip.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblDescripcion
        '
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(15, 24)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.TabIndex = 1
        Me.lblDescripcion.Text = "Descripción:"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.ArchivoFiltro = Nothing
        Me.txtDescripcion.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Border.Class = "TextBoxBorder"
        Me.txtDescripcion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtDescripcion.EsRequerido = True
        Me.txtDescripcion.Location = New System.Drawing.Point(160, 20)
        Me.txtDescripcion.MinLength = 0
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(364, 22)
        Me.txtDescripcion.SoloNumeros = False
        Me.txtDescripcion.TabIndex = 2
        Me.txtDescripcion.TablaCampo = Nothing
        Me.txtDescripcion.TablaNombre = Nothing
        Me.txtDescripcion.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtDescripcion.UsaMenuContextual = False
        Me.txtDescripcion.ValidarCampoClave = False
        '
        'lblUrlWsaa
        '
        Me.lblUrlWsaa.AutoSize = True
        Me.lblUrlWsaa.Location = New System.Drawing.Point(15, 52)
        Me.lblUrlWsaa.Name = "lblUrlWsaa"
        Me.lblUrlWsaa.TabIndex = 3
        Me.lblUrlWsaa.Text = "URL WSAA (login):"
        '
        'txtUrlWsaa
        '
        Me.txtUrlWsaa.ArchivoFiltro = Nothing
        Me.txtUrlWsaa.BackColor = System.Drawing.Color.White
        Me.txtUrlWsaa.Border.Class = "TextBoxBorder"
        Me.txtUrlWsaa.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUrlWsaa.EsRequerido = True
        Me.txtUrlWsaa.Location = New System.Drawing.Point(160, 48)
        Me.txtUrlWsaa.MinLength = 0
        Me.txtUrlWsaa.Name = "txtUrlWsaa"
        Me.txtUrlWsaa.Size = New System.Drawing.Size(364, 22)
        Me.txtUrlWsaa.SoloNumeros = False
        Me.txtUrlWsaa.TabIndex = 4
        Me.txtUrlWsaa.TablaCampo = Nothing
        Me.txtUrlWsaa.TablaNombre = Nothing
        Me.txtUrlWsaa.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtUrlWsaa.UsaMenuContextual = False
        Me.txtUrlWsaa.ValidarCampoClave = False
        '
        'lblUrlWsfe
        '
        Me.lblUrlWsfe.AutoSize = True
        Me.lblUrlWsfe.Location = New System.Drawing.Point(15, 80)
        Me.lblUrlWsfe.Name = "lblUrlWsfe"
        Me.lblUrlWsfe.TabIndex = 5
        Me.lblUrlWsfe.Text = "URL WSFE (facturación):"
        '
        'txtUrlWsfe
        '
        Me.txtUrlWsfe.ArchivoFiltro = Nothing
        Me.txtUrlWsfe.BackColor = System.Drawing.Color.White
        Me.txtUrlWsfe.Border.Class = "TextBoxBorder"
        Me.txtUrlWsfe.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtUrlWsfe.EsRequerido = True
        Me.txtUrlWsfe.Location = New System.Drawing.Point(160, 76)
        Me.txtUrlWsfe.MinLength = 0
        Me.txtUrlWsfe.Name = "txtUrlWsfe"
        Me.txtUrlWsfe.Size = New System.Drawing.Size(364, 22)
        Me.txtUrlWsfe.SoloNumeros = False
        Me.txtUrlWsfe.TabIndex = 6
        Me.txtUrlWsfe.TablaCampo = Nothing
        Me.txtUrlWsfe.TablaNombre = Nothing
        Me.txtUrlWsfe.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtUrlWsfe.UsaMenuContextual = False
        Me.txtUrlWsfe.ValidarCampoClave = False
        '
        'lblArchivoCertificado
        '
        Me.lblArchivoCertificado.AutoSize = True
        Me.lblArchivoCertificado.Location = New System.Drawing.Point(15, 108)
        Me.lblArchivoCertificado.Name = "lblArchivoCertificado"
        Me.lblArchivoCertificado.TabIndex = 7
        Me.lblArchivoCertificado.Text = "Archivo certificado:"
        '
        'txtArchivoCertificado
        '
        Me.txtArchivoCertificado.ArchivoFiltro = Nothing
        Me.txtArchivoCertificado.BackColor = System.Drawing.Color.White
        Me.txtArchivoCertificado.Border.Class = "TextBoxBorder"
        Me.txtArchivoCertificado.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtArchivoCertificado.EsRequerido = True
        Me.txtArchivoCertificado.Location = New System.Drawing.Point(160, 104)
        Me.txtArchivoCertificado.MinLength = 0
        Me.txtArchivoCertificado.Name = "txtArchivoCertificado"
        Me.txtArchivoCertificado.Size = New System.Drawing.Size(364, 22)
        Me.txtArchivoCertificado.SoloNumeros = False
        Me.txtArchivoCertificado.TabIndex = 8
        Me.txtArchivoCertificado.TablaCampo = Nothing
        Me.txtArchivoCertificado.TablaNombre = Nothing
        Me.txtArchivoCertificado.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtArchivoCertificado.UsaMenuContextual = False
        Me.txtArchivoCertificado.ValidarCampoClave = False
        '
        'lblArchivoClavePrivada
        '
        Me.lblArchivoClavePrivada.AutoSize = True
        Me.lblArchivoClavePrivada.Location = New System.Drawing.Point(15, 136)
        Me.lblArchivoClavePrivada.Name = "lblArchivoClavePrivada"
        Me.lblArchivoClavePrivada.TabIndex = 9
        Me.lblArchivoClavePrivada.Text = "Archivo clave privada:"
        '
        'txtArchivoClavePrivada
        '
        Me.txtArchivoClavePrivada.ArchivoFiltro = Nothing
        Me.txtArchivoClavePrivada.BackColor = System.Drawing.Color.White
        Me.txtArchivoClavePrivada.Border.Class = "TextBoxBorder"
        Me.txtArchivoClavePrivada.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtArchivoClavePrivada.EsRequerido = True
        Me.txtArchivoClavePrivada.Location = New System.Drawing.Point(160, 132)
        Me.txtArchivoClavePrivada.MinLength = 0
        Me.txtArchivoClavePrivada.Name = "txtArchivoClavePrivada"
        Me.txtArchivoClavePrivada.Size = New System.Drawing.Size(364, 22)
        Me.txtArchivoClavePrivada.SoloNumeros = False
        Me.txtArchivoClavePrivada.TabIndex = 10
        Me.txtArchivoClavePrivada.TablaCampo = Nothing
        Me.txtArchivoClavePrivada.TablaNombre = Nothing
        Me.txtArchivoClavePrivada.TipoBuscador = NetComponentes.NetTextBox.Identificador.Varchar
        Me.txtArchivoClavePrivada.UsaMenuContextual = False
        Me.txtArchivoClavePrivada.ValidarCampoClave = False
        '
        'frmAfipWebService
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 407)
        Me.Name = "frmAfipWebService"
        Me.Text = "Web Service AFIP / "
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        Me.tbEdicion.PerformLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormAfip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormAfip As torrotia.dsAfip
    Friend WithEvents lblDescripcion As System.Windows.Forms.Label
    Friend WithEvents txtDescripcion As NetComponentes.NetTextBox
    Friend WithEvents lblUrlWsaa As System.Windows.Forms.Label
    Friend WithEvents txtUrlWsaa As NetComponentes.NetTextBox
    Friend WithEvents lblUrlWsfe As System.Windows.Forms.Label
    Friend WithEvents txtUrlWsfe As NetComponentes.NetTextBox
    Friend WithEvents lblArchivoCertificado As System.Windows.Forms.Label
    Friend WithEvents txtArchivoCertificado As NetComponentes.NetTextBox
    Friend WithEvents lblArchivoClavePrivada As System.Windows.Forms.Label
    Friend WithEvents txtArchivoClavePrivada As NetComponentes.NetTextBox

End Class
