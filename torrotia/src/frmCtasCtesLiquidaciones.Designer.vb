<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCtasCtesLiquidaciones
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
        Me.dsFormLiquidaciones = New torrotia.dsLiquidaciones()
        Me.dgComprobantesAfectados = New NetComponentes.NetDataGridView(Me.components)
        Me.btnCobrar = New NetComponentes.NetButton(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.tbBuscar.SuspendLayout()
        Me.tbEdicion.SuspendLayout()
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFormLiquidaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgComprobantesAfectados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbBuscar
        '
        Me.tbBuscar.Controls.Add(Me.txtBuscar)
        '
        'tbEdicion
        '
        Me.tbEdicion.Controls.Add(Me.dgComprobantesAfectados)
        Me.tbEdicion.Controls.Add(Me.btnCobrar)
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
        'dsFormLiquidaciones
        '
        Me.dsFormLiquidaciones.DataSetName = "dsLiquidaciones"
        Me.dsFormLiquidaciones.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dgComprobantesAfectados
        '
        Me.dgComprobantesAfectados.AllowUserToAddRows = False
        Me.dgComprobantesAfectados.AllowUserToDeleteRows = False
        Me.dgComprobantesAfectados.BackgroundColor = System.Drawing.Color.MintCream
        Me.dgComprobantesAfectados.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgComprobantesAfectados.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgComprobantesAfectados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgComprobantesAfectados.MultiSelect = True
        Me.dgComprobantesAfectados.Name = "dgComprobantesAfectados"
        Me.dgComprobantesAfectados.ReadOnly = True
        Me.dgComprobantesAfectados.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgComprobantesAfectados.TabIndex = 1
        '
        'btnCobrar
        '
        Me.btnCobrar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCobrar.Bloqueado = False
        Me.btnCobrar.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnCobrar.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnCobrar.Name = "btnCobrar"
        Me.btnCobrar.Size = New System.Drawing.Size(580, 30)
        Me.btnCobrar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Seleccionar
        Me.btnCobrar.ProcesoNombre = "btnCobrar"
        Me.btnCobrar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.btnCobrar.TabIndex = 0
        Me.btnCobrar.TeclaAbreviada = Nothing
        Me.btnCobrar.Text = "&Cobrar"
        '
        'frmCtasCtesLiquidaciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 407)
        Me.Name = "frmCtasCtesLiquidaciones"
        Me.Text = "Ctas. Ctes. Liquidaciones / "
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.tbBuscar.ResumeLayout(False)
        Me.tbEdicion.ResumeLayout(False)
        CType(Me.txtBuscar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFormLiquidaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgComprobantesAfectados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents dsFormLiquidaciones As torrotia.dsLiquidaciones
    Protected Friend WithEvents dgComprobantesAfectados As NetComponentes.NetDataGridView
    Friend WithEvents btnCobrar As NetComponentes.NetButton

End Class
