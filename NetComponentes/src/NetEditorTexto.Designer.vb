<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetEditorTexto
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetEditorTexto))
        Dim CharStyle1 As NetComponentes.NetRichTextBox.CharStyle = New NetComponentes.NetRichTextBox.CharStyle
        Dim ParaLineSpacing1 As NetComponentes.NetRichTextBox.ParaLineSpacing = New NetComponentes.NetRichTextBox.ParaLineSpacing
        Dim ParaListStyle1 As NetComponentes.NetRichTextBox.ParaListStyle = New NetComponentes.NetRichTextBox.ParaListStyle
        Me.tsFuncionesBasicas = New System.Windows.Forms.ToolStrip
        Me.tsbGuardar = New System.Windows.Forms.ToolStripButton
        Me.tsbAbrir = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbPageSetting = New System.Windows.Forms.ToolStripButton
        Me.tsbPreview = New System.Windows.Forms.ToolStripButton
        Me.tsbImprimir = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbMargenesSimetricos = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbPDF = New System.Windows.Forms.ToolStripButton
        Me.tsTipoFuente = New System.Windows.Forms.ToolStrip
        Me.tscmbFont = New System.Windows.Forms.ToolStripComboBox
        Me.tscmbFontSize = New System.Windows.Forms.ToolStripComboBox
        Me.tsbTipoFuente = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbNegrita = New System.Windows.Forms.ToolStripButton
        Me.tsbItalica = New System.Windows.Forms.ToolStripButton
        Me.tsbSubrayado = New System.Windows.Forms.ToolStripButton
        Me.tsbTachado = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAlinearIzquierda = New System.Windows.Forms.ToolStripButton
        Me.tsbCentrar = New System.Windows.Forms.ToolStripButton
        Me.tsbAlinearDerecha = New System.Windows.Forms.ToolStripButton
        Me.tsbJustificar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbColorFuente = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbParrafo = New System.Windows.Forms.ToolStripButton
        Me.tsbIndent = New System.Windows.Forms.ToolStripButton
        Me.tsbOutIndent = New System.Windows.Forms.ToolStripButton
        Me.tsbBullets = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbPicture = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbZoomIn = New System.Windows.Forms.ToolStripButton
        Me.tsbZoomOut = New System.Windows.Forms.ToolStripButton
        Me.tstxtZoomFactor = New System.Windows.Forms.ToolStripTextBox
        Me.dlgColor = New System.Windows.Forms.ColorDialog
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.tsAccion = New System.Windows.Forms.ToolStrip
        Me.tsbVolverAtras = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbCortar = New System.Windows.Forms.ToolStripButton
        Me.tsbCopiar = New System.Windows.Forms.ToolStripButton
        Me.tsbPegar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbBorrar = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbCorrectorOrtografico = New System.Windows.Forms.ToolStripButton
        Me.tsbBuscar = New System.Windows.Forms.ToolStripButton
        Me.spellPrincipal = New NetSpell.SpellChecker.Spelling(Me.components)
        Me.WordDictionary = New NetSpell.SpellChecker.Dictionary.WordDictionary(Me.components)
        Me.pgSetting = New System.Windows.Forms.PageSetupDialog
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.richDocumento = New NetComponentes.NetRichTextBox(Me.components)
        Me.NetFunciones = New NetComponentes.NetFunciones(Me.components)
        Me.tsFuncionesBasicas.SuspendLayout()
        Me.tsTipoFuente.SuspendLayout()
        Me.tsAccion.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsFuncionesBasicas
        '
        Me.tsFuncionesBasicas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbGuardar, Me.tsbAbrir, Me.ToolStripSeparator4, Me.tsbPageSetting, Me.tsbPreview, Me.tsbImprimir, Me.ToolStripSeparator12, Me.tsbMargenesSimetricos, Me.ToolStripSeparator11, Me.tsbPDF})
        Me.tsFuncionesBasicas.Location = New System.Drawing.Point(0, 0)
        Me.tsFuncionesBasicas.Name = "tsFuncionesBasicas"
        Me.tsFuncionesBasicas.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFuncionesBasicas.Size = New System.Drawing.Size(692, 25)
        Me.tsFuncionesBasicas.TabIndex = 12
        Me.tsFuncionesBasicas.Text = "Funciones Basicas"
        '
        'tsbGuardar
        '
        Me.tsbGuardar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGuardar.Image = CType(resources.GetObject("tsbGuardar.Image"), System.Drawing.Image)
        Me.tsbGuardar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGuardar.Name = "tsbGuardar"
        Me.tsbGuardar.Size = New System.Drawing.Size(23, 22)
        Me.tsbGuardar.Text = "Guardar"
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'tsbPageSetting
        '
        Me.tsbPageSetting.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPageSetting.Image = CType(resources.GetObject("tsbPageSetting.Image"), System.Drawing.Image)
        Me.tsbPageSetting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPageSetting.Name = "tsbPageSetting"
        Me.tsbPageSetting.Size = New System.Drawing.Size(23, 22)
        Me.tsbPageSetting.Text = "Configuración de página"
        '
        'tsbPreview
        '
        Me.tsbPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPreview.Image = CType(resources.GetObject("tsbPreview.Image"), System.Drawing.Image)
        Me.tsbPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPreview.Name = "tsbPreview"
        Me.tsbPreview.Size = New System.Drawing.Size(23, 22)
        Me.tsbPreview.Text = "Vista preliminar"
        '
        'tsbImprimir
        '
        Me.tsbImprimir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbImprimir.Image = CType(resources.GetObject("tsbImprimir.Image"), System.Drawing.Image)
        Me.tsbImprimir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbImprimir.Name = "tsbImprimir"
        Me.tsbImprimir.Size = New System.Drawing.Size(23, 22)
        Me.tsbImprimir.Text = "Imprimir"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'tsbMargenesSimetricos
        '
        Me.tsbMargenesSimetricos.CheckOnClick = True
        Me.tsbMargenesSimetricos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbMargenesSimetricos.Image = CType(resources.GetObject("tsbMargenesSimetricos.Image"), System.Drawing.Image)
        Me.tsbMargenesSimetricos.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbMargenesSimetricos.Name = "tsbMargenesSimetricos"
        Me.tsbMargenesSimetricos.Size = New System.Drawing.Size(23, 22)
        Me.tsbMargenesSimetricos.Text = "Márgenes simétricos"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'tsbPDF
        '
        Me.tsbPDF.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPDF.Image = CType(resources.GetObject("tsbPDF.Image"), System.Drawing.Image)
        Me.tsbPDF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPDF.Name = "tsbPDF"
        Me.tsbPDF.Size = New System.Drawing.Size(23, 22)
        Me.tsbPDF.Text = "Convertir a PDF"
        '
        'tsTipoFuente
        '
        Me.tsTipoFuente.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tscmbFont, Me.tscmbFontSize, Me.tsbTipoFuente, Me.ToolStripSeparator3, Me.tsbNegrita, Me.tsbItalica, Me.tsbSubrayado, Me.tsbTachado, Me.ToolStripSeparator1, Me.tsbAlinearIzquierda, Me.tsbCentrar, Me.tsbAlinearDerecha, Me.tsbJustificar, Me.ToolStripSeparator2, Me.tsbColorFuente, Me.ToolStripSeparator5, Me.tsbParrafo, Me.tsbIndent, Me.tsbOutIndent, Me.tsbBullets, Me.ToolStripSeparator6, Me.tsbPicture, Me.ToolStripSeparator7, Me.tsbZoomIn, Me.tsbZoomOut, Me.tstxtZoomFactor})
        Me.tsTipoFuente.Location = New System.Drawing.Point(0, 25)
        Me.tsTipoFuente.Name = "tsTipoFuente"
        Me.tsTipoFuente.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsTipoFuente.Size = New System.Drawing.Size(692, 25)
        Me.tsTipoFuente.TabIndex = 13
        Me.tsTipoFuente.Text = "Fuentes"
        '
        'tscmbFont
        '
        Me.tscmbFont.Name = "tscmbFont"
        Me.tscmbFont.Size = New System.Drawing.Size(121, 25)
        '
        'tscmbFontSize
        '
        Me.tscmbFontSize.AutoSize = False
        Me.tscmbFontSize.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.tscmbFontSize.Name = "tscmbFontSize"
        Me.tscmbFontSize.Size = New System.Drawing.Size(40, 21)
        '
        'tsbTipoFuente
        '
        Me.tsbTipoFuente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTipoFuente.Image = CType(resources.GetObject("tsbTipoFuente.Image"), System.Drawing.Image)
        Me.tsbTipoFuente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTipoFuente.Name = "tsbTipoFuente"
        Me.tsbTipoFuente.Size = New System.Drawing.Size(23, 22)
        Me.tsbTipoFuente.Text = "Tipo de Fuente"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbNegrita
        '
        Me.tsbNegrita.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbNegrita.Image = CType(resources.GetObject("tsbNegrita.Image"), System.Drawing.Image)
        Me.tsbNegrita.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNegrita.Name = "tsbNegrita"
        Me.tsbNegrita.Size = New System.Drawing.Size(23, 22)
        Me.tsbNegrita.Text = "Negrita"
        '
        'tsbItalica
        '
        Me.tsbItalica.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbItalica.Image = CType(resources.GetObject("tsbItalica.Image"), System.Drawing.Image)
        Me.tsbItalica.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbItalica.Name = "tsbItalica"
        Me.tsbItalica.Size = New System.Drawing.Size(23, 22)
        Me.tsbItalica.Text = "Italica"
        '
        'tsbSubrayado
        '
        Me.tsbSubrayado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSubrayado.Image = CType(resources.GetObject("tsbSubrayado.Image"), System.Drawing.Image)
        Me.tsbSubrayado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSubrayado.Name = "tsbSubrayado"
        Me.tsbSubrayado.Size = New System.Drawing.Size(23, 22)
        Me.tsbSubrayado.Text = "Subrayado"
        '
        'tsbTachado
        '
        Me.tsbTachado.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTachado.Image = CType(resources.GetObject("tsbTachado.Image"), System.Drawing.Image)
        Me.tsbTachado.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTachado.Name = "tsbTachado"
        Me.tsbTachado.Size = New System.Drawing.Size(23, 22)
        Me.tsbTachado.Text = "Tachado"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbAlinearIzquierda
        '
        Me.tsbAlinearIzquierda.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAlinearIzquierda.Image = CType(resources.GetObject("tsbAlinearIzquierda.Image"), System.Drawing.Image)
        Me.tsbAlinearIzquierda.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAlinearIzquierda.Name = "tsbAlinearIzquierda"
        Me.tsbAlinearIzquierda.Size = New System.Drawing.Size(23, 22)
        Me.tsbAlinearIzquierda.Text = "Alinear a la izquierda"
        '
        'tsbCentrar
        '
        Me.tsbCentrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCentrar.Image = CType(resources.GetObject("tsbCentrar.Image"), System.Drawing.Image)
        Me.tsbCentrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCentrar.Name = "tsbCentrar"
        Me.tsbCentrar.Size = New System.Drawing.Size(23, 22)
        Me.tsbCentrar.Text = "Centrar"
        '
        'tsbAlinearDerecha
        '
        Me.tsbAlinearDerecha.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbAlinearDerecha.Image = CType(resources.GetObject("tsbAlinearDerecha.Image"), System.Drawing.Image)
        Me.tsbAlinearDerecha.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAlinearDerecha.Name = "tsbAlinearDerecha"
        Me.tsbAlinearDerecha.Size = New System.Drawing.Size(23, 22)
        Me.tsbAlinearDerecha.Text = "Alinear a la derecha"
        '
        'tsbJustificar
        '
        Me.tsbJustificar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbJustificar.Image = CType(resources.GetObject("tsbJustificar.Image"), System.Drawing.Image)
        Me.tsbJustificar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbJustificar.Name = "tsbJustificar"
        Me.tsbJustificar.Size = New System.Drawing.Size(23, 22)
        Me.tsbJustificar.Text = "Justificar"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbColorFuente
        '
        Me.tsbColorFuente.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbColorFuente.Image = CType(resources.GetObject("tsbColorFuente.Image"), System.Drawing.Image)
        Me.tsbColorFuente.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbColorFuente.Name = "tsbColorFuente"
        Me.tsbColorFuente.Size = New System.Drawing.Size(23, 22)
        Me.tsbColorFuente.Text = "Color de la fuente"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'tsbParrafo
        '
        Me.tsbParrafo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbParrafo.Image = CType(resources.GetObject("tsbParrafo.Image"), System.Drawing.Image)
        Me.tsbParrafo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbParrafo.Name = "tsbParrafo"
        Me.tsbParrafo.Size = New System.Drawing.Size(23, 22)
        Me.tsbParrafo.Text = "Párrafo"
        '
        'tsbIndent
        '
        Me.tsbIndent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbIndent.Image = CType(resources.GetObject("tsbIndent.Image"), System.Drawing.Image)
        Me.tsbIndent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbIndent.Name = "tsbIndent"
        Me.tsbIndent.Size = New System.Drawing.Size(23, 22)
        Me.tsbIndent.Text = "+ Sangria"
        '
        'tsbOutIndent
        '
        Me.tsbOutIndent.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbOutIndent.Image = CType(resources.GetObject("tsbOutIndent.Image"), System.Drawing.Image)
        Me.tsbOutIndent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbOutIndent.Name = "tsbOutIndent"
        Me.tsbOutIndent.Size = New System.Drawing.Size(23, 22)
        Me.tsbOutIndent.Text = "- Sangria"
        '
        'tsbBullets
        '
        Me.tsbBullets.CheckOnClick = True
        Me.tsbBullets.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbBullets.Image = CType(resources.GetObject("tsbBullets.Image"), System.Drawing.Image)
        Me.tsbBullets.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBullets.Name = "tsbBullets"
        Me.tsbBullets.Size = New System.Drawing.Size(23, 22)
        Me.tsbBullets.Text = "Viñetas"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'tsbPicture
        '
        Me.tsbPicture.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPicture.Image = CType(resources.GetObject("tsbPicture.Image"), System.Drawing.Image)
        Me.tsbPicture.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPicture.Name = "tsbPicture"
        Me.tsbPicture.Size = New System.Drawing.Size(23, 22)
        Me.tsbPicture.Text = "Insertar imagen"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'tsbZoomIn
        '
        Me.tsbZoomIn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbZoomIn.Image = CType(resources.GetObject("tsbZoomIn.Image"), System.Drawing.Image)
        Me.tsbZoomIn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbZoomIn.Name = "tsbZoomIn"
        Me.tsbZoomIn.Size = New System.Drawing.Size(23, 22)
        Me.tsbZoomIn.Text = "Zoom +"
        '
        'tsbZoomOut
        '
        Me.tsbZoomOut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbZoomOut.Image = CType(resources.GetObject("tsbZoomOut.Image"), System.Drawing.Image)
        Me.tsbZoomOut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbZoomOut.Name = "tsbZoomOut"
        Me.tsbZoomOut.Size = New System.Drawing.Size(23, 22)
        Me.tsbZoomOut.Text = "Zoom -"
        '
        'tstxtZoomFactor
        '
        Me.tstxtZoomFactor.Name = "tstxtZoomFactor"
        Me.tstxtZoomFactor.Size = New System.Drawing.Size(50, 25)
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Title = "Archivos"
        '
        'tsAccion
        '
        Me.tsAccion.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbVolverAtras, Me.ToolStripSeparator8, Me.tsbCortar, Me.tsbCopiar, Me.tsbPegar, Me.ToolStripSeparator9, Me.tsbBorrar, Me.ToolStripSeparator10, Me.tsbCorrectorOrtografico, Me.tsbBuscar})
        Me.tsAccion.Location = New System.Drawing.Point(0, 50)
        Me.tsAccion.Name = "tsAccion"
        Me.tsAccion.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsAccion.Size = New System.Drawing.Size(692, 25)
        Me.tsAccion.TabIndex = 15
        Me.tsAccion.Text = "Fuentes"
        '
        'tsbVolverAtras
        '
        Me.tsbVolverAtras.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbVolverAtras.Image = CType(resources.GetObject("tsbVolverAtras.Image"), System.Drawing.Image)
        Me.tsbVolverAtras.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbVolverAtras.Name = "tsbVolverAtras"
        Me.tsbVolverAtras.Size = New System.Drawing.Size(23, 22)
        Me.tsbVolverAtras.Text = "Volver para atras"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'tsbCortar
        '
        Me.tsbCortar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCortar.Image = CType(resources.GetObject("tsbCortar.Image"), System.Drawing.Image)
        Me.tsbCortar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCortar.Name = "tsbCortar"
        Me.tsbCortar.Size = New System.Drawing.Size(23, 22)
        Me.tsbCortar.Text = "Cortar"
        '
        'tsbCopiar
        '
        Me.tsbCopiar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCopiar.Image = CType(resources.GetObject("tsbCopiar.Image"), System.Drawing.Image)
        Me.tsbCopiar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCopiar.Name = "tsbCopiar"
        Me.tsbCopiar.Size = New System.Drawing.Size(23, 22)
        Me.tsbCopiar.Text = "Copiar"
        '
        'tsbPegar
        '
        Me.tsbPegar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPegar.Image = CType(resources.GetObject("tsbPegar.Image"), System.Drawing.Image)
        Me.tsbPegar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPegar.Name = "tsbPegar"
        Me.tsbPegar.Size = New System.Drawing.Size(23, 22)
        Me.tsbPegar.Text = "Pegar"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 25)
        '
        'tsbBorrar
        '
        Me.tsbBorrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbBorrar.Image = CType(resources.GetObject("tsbBorrar.Image"), System.Drawing.Image)
        Me.tsbBorrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBorrar.Name = "tsbBorrar"
        Me.tsbBorrar.Size = New System.Drawing.Size(23, 22)
        Me.tsbBorrar.Text = "Borrar"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'tsbCorrectorOrtografico
        '
        Me.tsbCorrectorOrtografico.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCorrectorOrtografico.Image = CType(resources.GetObject("tsbCorrectorOrtografico.Image"), System.Drawing.Image)
        Me.tsbCorrectorOrtografico.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCorrectorOrtografico.Name = "tsbCorrectorOrtografico"
        Me.tsbCorrectorOrtografico.Size = New System.Drawing.Size(23, 22)
        Me.tsbCorrectorOrtografico.Text = "Corrector Ortográfico"
        '
        'tsbBuscar
        '
        Me.tsbBuscar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbBuscar.Image = CType(resources.GetObject("tsbBuscar.Image"), System.Drawing.Image)
        Me.tsbBuscar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBuscar.Name = "tsbBuscar"
        Me.tsbBuscar.Size = New System.Drawing.Size(23, 22)
        Me.tsbBuscar.Text = "Buscar"
        '
        'spellPrincipal
        '
        Me.spellPrincipal.Dictionary = Me.WordDictionary
        '
        'WordDictionary
        '
        Me.WordDictionary.DictionaryFile = "es-ES.dic"
        '
        'pgSetting
        '
        Me.pgSetting.Document = Me.PrintDocument
        Me.pgSetting.EnableMetric = True
        Me.pgSetting.ShowNetwork = False
        '
        'PrintDocument
        '
        Me.PrintDocument.OriginAtMargins = True
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Document = Me.PrintDocument
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog"
        Me.PrintPreviewDialog.ShowIcon = False
        Me.PrintPreviewDialog.Visible = False
        '
        'PrintDialog
        '
        Me.PrintDialog.Document = Me.PrintDocument
        '
        'richDocumento
        '
        Me.richDocumento.AcceptsTab = True
        Me.richDocumento.AutoWordSelection = True
        Me.richDocumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.richDocumento.EnableAutoDragDrop = True
        Me.richDocumento.Location = New System.Drawing.Point(0, 75)
        Me.richDocumento.Name = "richDocumento"
        Me.richDocumento.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        CharStyle1.Bold = False
        CharStyle1.Italic = False
        CharStyle1.Link = False
        CharStyle1.Strikeout = False
        CharStyle1.Underline = False
        Me.richDocumento.SelectionCharStyle = CharStyle1
        Me.richDocumento.SelectionFont2 = New System.Drawing.Font("Microsoft Sans Serif", 0.45!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Inch)
        ParaLineSpacing1.ExactSpacing = 0
        ParaLineSpacing1.SpacingStyle = NetComponentes.NetRichTextBox.ParaLineSpacing.LineSpacingStyle.Unknown
        Me.richDocumento.SelectionLineSpacing = ParaLineSpacing1
        ParaListStyle1.BulletCharCode = 0
        ParaListStyle1.NumberingStart = 0
        ParaListStyle1.Style = NetComponentes.NetRichTextBox.ParaListStyle.ListStyle.NumberAndParenthesis
        ParaListStyle1.Type = NetComponentes.NetRichTextBox.ParaListStyle.ListType.None
        Me.richDocumento.SelectionListType = ParaListStyle1
        Me.richDocumento.SelectionOffsetType = NetComponentes.NetRichTextBox.OffsetType.None
        Me.richDocumento.SelectionSpaceAfter = 0
        Me.richDocumento.SelectionSpaceBefore = 0
        Me.richDocumento.Size = New System.Drawing.Size(692, 266)
        Me.richDocumento.TabIndex = 16
        Me.richDocumento.Text = ""
        '
        'NetEditorTexto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.richDocumento)
        Me.Controls.Add(Me.tsAccion)
        Me.Controls.Add(Me.tsTipoFuente)
        Me.Controls.Add(Me.tsFuncionesBasicas)
        Me.Name = "NetEditorTexto"
        Me.Size = New System.Drawing.Size(692, 341)
        Me.tsFuncionesBasicas.ResumeLayout(False)
        Me.tsFuncionesBasicas.PerformLayout()
        Me.tsTipoFuente.ResumeLayout(False)
        Me.tsTipoFuente.PerformLayout()
        Me.tsAccion.ResumeLayout(False)
        Me.tsAccion.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
   Friend WithEvents tsbTipoFuente As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbNegrita As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbItalica As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSubrayado As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTachado As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAlinearIzquierda As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCentrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAlinearDerecha As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbJustificar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbColorFuente As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbIndent As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbOutIndent As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbBullets As System.Windows.Forms.ToolStripButton
    Public WithEvents tsFuncionesBasicas As System.Windows.Forms.ToolStrip
    Public WithEvents tsbGuardar As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbAbrir As System.Windows.Forms.ToolStripButton
    Public WithEvents tsTipoFuente As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbPicture As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbZoomIn As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbZoomOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tstxtZoomFactor As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbVolverAtras As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCortar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopiar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPegar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbBorrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCorrectorOrtografico As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbBuscar As System.Windows.Forms.ToolStripButton
    Public WithEvents richDocumento As NetComponentes.NetRichTextBox
    Public WithEvents spellPrincipal As NetSpell.SpellChecker.Spelling
    Public WithEvents WordDictionary As NetSpell.SpellChecker.Dictionary.WordDictionary
    Public WithEvents tsbPageSetting As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbPreview As System.Windows.Forms.ToolStripButton
    Public WithEvents tsbImprimir As System.Windows.Forms.ToolStripButton
    Private WithEvents tscmbFont As System.Windows.Forms.ToolStripComboBox
    Private WithEvents tscmbFontSize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents NetFunciones As NetComponentes.NetFunciones
    Public WithEvents dlgColor As System.Windows.Forms.ColorDialog
    Public WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Public WithEvents tsAccion As System.Windows.Forms.ToolStrip
    Public WithEvents pgSetting As System.Windows.Forms.PageSetupDialog
    Public WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Public WithEvents PrintPreviewDialog As System.Windows.Forms.PrintPreviewDialog
    Public WithEvents PrintDialog As System.Windows.Forms.PrintDialog
    Public WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
   Public WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
   Friend WithEvents tsbPDF As System.Windows.Forms.ToolStripButton
   Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
   Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
   Public WithEvents tsbMargenesSimetricos As System.Windows.Forms.ToolStripButton
   Friend WithEvents tsbParrafo As System.Windows.Forms.ToolStripButton

End Class
