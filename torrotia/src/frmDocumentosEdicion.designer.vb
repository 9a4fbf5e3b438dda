<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocumentosEdicion
    Inherits torrotia.frmBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentosEdicion))
        Me.DsFormExpedientes = New torrotia.dsExpedientes()
        Me.NetEditor = New NetComponentes.NetEditorTexto()
        Me.tsFuncionesBasicas = New System.Windows.Forms.ToolStrip()
        Me.tsbNuevo = New System.Windows.Forms.ToolStripButton()
        Me.tsbAbrir = New System.Windows.Forms.ToolStripButton()
        Me.tsbGuardarOpciones = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsGuardarDoc = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsGuardarPDF = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSalir = New System.Windows.Forms.ToolStripButton()
        Me.GuardarArchivo = New System.Windows.Forms.SaveFileDialog()
        Me.Mnu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NetFunciones = New NetComponentes.NetFunciones(Me.components)
        CType(Me.DsFormExpedientes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsFuncionesBasicas.SuspendLayout()
        Me.SuspendLayout()
        '
        'DsFormExpedientes
        '
        Me.DsFormExpedientes.DataSetName = "dsExpedientes"
        Me.DsFormExpedientes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NetEditor
        '
        Me.NetEditor.BackColor = System.Drawing.Color.Transparent
        Me.NetEditor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NetEditor.Location = New System.Drawing.Point(0, 25)
        Me.NetEditor.Name = "NetEditor"
        Me.NetEditor.Size = New System.Drawing.Size(702, 427)
        Me.NetEditor.TabIndex = 3
        '
        'tsFuncionesBasicas
        '
        Me.tsFuncionesBasicas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNuevo, Me.tsbAbrir, Me.tsbGuardarOpciones, Me.ToolStripSeparator4, Me.tsbSalir})
        Me.tsFuncionesBasicas.Location = New System.Drawing.Point(0, 0)
        Me.tsFuncionesBasicas.Name = "tsFuncionesBasicas"
        Me.tsFuncionesBasicas.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFuncionesBasicas.Size = New System.Drawing.Size(702, 25)
        Me.tsFuncionesBasicas.TabIndex = 2
        Me.tsFuncionesBasicas.Text = "Funciones Basicas"
        '
        'tsbNuevo
        '
        Me.tsbNuevo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNuevo.Image = CType(resources.GetObject("tsbNuevo.Image"), System.Drawing.Image)
        Me.tsbNuevo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNuevo.Name = "tsbNuevo"
        Me.tsbNuevo.Size = New System.Drawing.Size(23, 22)
        Me.tsbNuevo.Text = "Nuevo"
        '
        'tsbAbrir
        '
        Me.tsbAbrir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAbrir.Image = CType(resources.GetObject("tsbAbrir.Image"), System.Drawing.Image)
        Me.tsbAbrir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAbrir.Name = "tsbAbrir"
        Me.tsbAbrir.Size = New System.Drawing.Size(23, 22)
        Me.tsbAbrir.Text = "Abrir"
        '
        'tsbGuardarOpciones
        '
        Me.tsbGuardarOpciones.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGuardarOpciones.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsGuardarDoc, Me.tsGuardarPDF})
        Me.tsbGuardarOpciones.Image = CType(resources.GetObject("tsbGuardarOpciones.Image"), System.Drawing.Image)
        Me.tsbGuardarOpciones.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGuardarOpciones.Name = "tsbGuardarOpciones"
        Me.tsbGuardarOpciones.Size = New System.Drawing.Size(29, 22)
        Me.tsbGuardarOpciones.Text = "Guardar Opciones"
        '
        'tsGuardarDoc
        '
        Me.tsGuardarDoc.Image = CType(resources.GetObject("tsGuardarDoc.Image"), System.Drawing.Image)
        Me.tsGuardarDoc.Name = "tsGuardarDoc"
        Me.tsGuardarDoc.Size = New System.Drawing.Size(140, 22)
        Me.tsGuardarDoc.Text = "&Guardar"
        Me.tsGuardarDoc.ToolTipText = "Guardar como DOC"
        '
        'tsGuardarPDF
        '
        Me.tsGuardarPDF.Image = CType(resources.GetObject("tsGuardarPDF.Image"), System.Drawing.Image)
        Me.tsGuardarPDF.Name = "tsGuardarPDF"
        Me.tsGuardarPDF.Size = New System.Drawing.Size(140, 22)
        Me.tsGuardarPDF.Text = "Guardar PDF"
        Me.tsGuardarPDF.ToolTipText = "Guardar PDF"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSalir
        '
        Me.tsbSalir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSalir.Image = CType(resources.GetObject("tsbSalir.Image"), System.Drawing.Image)
        Me.tsbSalir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSalir.Name = "tsbSalir"
        Me.tsbSalir.Size = New System.Drawing.Size(23, 22)
        Me.tsbSalir.Text = "Salir"
        '
        'Mnu
        '
        Me.Mnu.Name = "Mnu"
        Me.Mnu.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Mnu.ShowImageMargin = False
        Me.Mnu.Size = New System.Drawing.Size(36, 4)
        '
        'frmDocumentosEdicion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(702, 474)
        Me.Controls.Add(Me.NetEditor)
        Me.Controls.Add(Me.tsFuncionesBasicas)
        Me.Name = "frmDocumentosEdicion"
        Me.Text = "frmDocumentosEdicion"
        Me.Controls.SetChildIndex(Me.tsFuncionesBasicas, 0)
        Me.Controls.SetChildIndex(Me.NetEditor, 0)
        CType(Me.DsFormExpedientes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsFuncionesBasicas.ResumeLayout(False)
        Me.tsFuncionesBasicas.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GuardarArchivo As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Mnu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DsFormExpedientes As torrotia.dsExpedientes
    Friend WithEvents IdlocalidadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents departamento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NetFunciones As NetComponentes.NetFunciones
    Friend WithEvents tsFuncionesBasicas As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNuevo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAbrir As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSalir As System.Windows.Forms.ToolStripButton
    Friend WithEvents NetEditor As NetComponentes.NetEditorTexto
    Friend WithEvents tsbGuardarOpciones As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsGuardarDoc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsGuardarPDF As System.Windows.Forms.ToolStripMenuItem
End Class
