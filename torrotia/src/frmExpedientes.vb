' Holds the control fields and the private working state of an editing form derived from frmABM.
' Several tab pages pair a NetDataGridView (or, for one page, an AdvTree) with a BindingNavigator
' whose extra ToolStripButtons act on that list. Text boxes, date pickers and combo boxes hold
' single values. Every control field is declared WithEvents, so any method whose Handles clause
' names it is attached when the field is assigned. The private fields at the end keep helper
' objects, search strings, paths, an Integer key and a Decimal total that the form's instance
' methods share between calls. Option Compare Text makes every string comparison written in this
' file, such as = and Like, ignore letter case.
Option Compare Text

Imports NetComponentes.NetFunciones
Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmExpedientes
    Inherits torrotia.frmABM

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The control fields are Friend, so any code in the same assembly can reach them. They are
    ''' also WithEvents, so assigning a new control to one of them detaches Handles-bound handlers
    ''' from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents tbDatos As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtObservaciones As NetComponentes.NetTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents timeFechaFin As NetComponentes.NetDateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents timeFechaInicio As NetComponentes.NetDateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents boxEstadosExpedientes As NetComponentes.NetComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAutos As NetComponentes.NetTextBox
    Friend WithEvents tbActuaciones As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Declaration order does not decide which TabControl holds which TabPage. A page belongs to
    ''' whichever control's TabPages collection it is added to, and the several TabControl fields
    ''' below each own their own set.
    ''' </summary>
    Friend WithEvents tabHistorial As System.Windows.Forms.TabControl
    Friend WithEvents tbGeneral As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A BindingNavigator only moves through, adds and deletes rows of the BindingSource it is
    ''' given. The extra ToolStripButtons next to it just raise Click events and do nothing until a
    ''' handler is attached.
    ''' </summary>
    Friend WithEvents bnActuaciones As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbagregaractuacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbPartes As System.Windows.Forms.TabPage
    Friend WithEvents tbPruebas As System.Windows.Forms.TabPage
    Friend WithEvents tbUbicacion As System.Windows.Forms.TabPage
    Friend WithEvents tbAccesos As System.Windows.Forms.TabPage
    Friend WithEvents tbEtiquetas As System.Windows.Forms.TabPage
    ''' <summary>
    ''' ComboTree is a DotNetBar control that shows its choices as a tree in a drop-down, unlike the
    ''' flat NetComboBox fields.
    ''' </summary>
    Friend WithEvents boxTiposProcesos As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents bnEtiquetas As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbAgregarEtiqueta As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbEditarEtiqueta As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbEliminarEtiqueta As System.Windows.Forms.ToolStripButton
    Friend WithEvents bnAccesos As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregaraccesos As System.Windows.Forms.ToolStripButton
    Friend WithEvents editaraccesos As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminaraccesos As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgActuaciones As NetComponentes.NetDataGridView
    Friend WithEvents dgAccesos As NetComponentes.NetDataGridView
    Friend WithEvents dgEtiquetas As NetComponentes.NetDataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtCarpeta As NetComponentes.NetTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFichero As NetComponentes.NetTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtNumero As NetComponentes.NetTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSeccion As NetComponentes.NetTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbeditaractuacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbeliminaractuacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgRadicaciones As NetComponentes.NetDataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bnOficinasJudiciales As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbagregaroficina As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbeditaroficina As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbeliminaroficina As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtObsUbicacion As NetComponentes.NetTextBox
    ''' <summary>
    ''' Typed DataSet held as a field. Controls bound to it keep pointing at the instance they were
    ''' bound to, so assigning a new dsExpedientes here does not rebind them.
    ''' </summary>
    Friend WithEvents dsFormExpedientes As torrotia.dsExpedientes
    ''' <summary>
    ''' In a DataGridViewImageColumn, a cell whose value is null draws the standard missing-image
    ''' glyph unless the column's DefaultCellStyle.NullValue is set. Each icon column here therefore
    ''' shows that glyph for any row with no image value.
    ''' </summary>
    Friend WithEvents imagenetiquetas As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents boxAsignacion As NetComponentes.NetComboBox
    Friend WithEvents boxTiposExpedientes As NetComponentes.NetComboBox
    Friend WithEvents imagenradicaciones As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bnPruebas As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbagregarprueba As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbeditarprueba As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbeliminarprueba As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The AdvTree works with the ElementStyle fields, which set node appearance, and with
    ''' NodeConnector2, which draws the lines joining parent and child nodes such as Node2.
    ''' </summary>
    Friend WithEvents devPruebas As DevComponents.AdvTree.AdvTree
    Friend WithEvents ElementStyle6 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents Node2 As DevComponents.AdvTree.Node
    Friend WithEvents NodeConnector2 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle7 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle8 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle9 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle10 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents imagenaccesos As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents tabExpediente As System.Windows.Forms.TabControl
    Friend WithEvents tabPartes As System.Windows.Forms.TabControl
    Friend WithEvents tbAdjuntos As System.Windows.Forms.TabPage
    Friend WithEvents dgAdjuntos As NetComponentes.NetDataGridView
    Friend WithEvents imagenadjuntos As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bnAdjuntos As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbagregaradjuntos As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbeditaradjuntos As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbeliminaradjunto As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbverarchivoadjunto As System.Windows.Forms.ToolStripButton
    Friend WithEvents NetArchivos As NetComponentes.NetManejodeArchivos
    Friend WithEvents tbarchivo As System.Windows.Forms.ToolStripButton
    Friend WithEvents bnDatos As System.Windows.Forms.BindingNavigator
    Friend WithEvents tsbResumen As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' ButtonItem fields are DotNetBar items, not ToolStrip items. They raise their own Click
    ''' events and cannot be placed on the BindingNavigator strips.
    ''' </summary>
    Friend WithEvents btnEtiquetas As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnAvery5x2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnAvery4x2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents tbDomiciliosPartes As System.Windows.Forms.TabPage
    Friend WithEvents dgDomicilios As NetComponentes.NetDataGridView
    Friend WithEvents imagendomicilios As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents bnDomicilios As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregar As System.Windows.Forms.ToolStripButton
    Friend WithEvents editar As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminar As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbGeneralPartes As System.Windows.Forms.TabPage
    Friend WithEvents dgPartes As NetComponentes.NetDataGridView
    Friend WithEvents bnPartes As System.Windows.Forms.BindingNavigator
    Friend WithEvents agregarparte As System.Windows.Forms.ToolStripButton
    Friend WithEvents editarparte As System.Windows.Forms.ToolStripButton
    Friend WithEvents eliminarparte As System.Windows.Forms.ToolStripButton
    Friend WithEvents ubicacion As System.Windows.Forms.ToolStripButton
    Friend WithEvents imagenpartes As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents escliente As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents tbFacturacion As System.Windows.Forms.TabPage
    Friend WithEvents tabFacturacion As System.Windows.Forms.TabControl
    Friend WithEvents tbDetalle As System.Windows.Forms.TabPage
    Friend WithEvents bnFacturacion As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbagregarconcepto As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbeditarconcepto As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbeliminarconcepto As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabFacturacionDetalle As System.Windows.Forms.TabControl
    Friend WithEvents tbConceptos As System.Windows.Forms.TabPage
    Friend WithEvents tbTotales As System.Windows.Forms.TabPage
    Friend WithEvents dgConceptosTotales As NetComponentes.NetDataGridView
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents lblTotal As NetComponentes.NetLabel
    Friend WithEvents dgConceptos As NetComponentes.NetDataGridView
    Friend WithEvents btnSaldos As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents tsbFormularioVisita As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFormularioDatos As System.Windows.Forms.ToolStripButton
    Friend WithEvents imagenconcepto As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents tbenviarmail As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbunirpdf As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbTareas As System.Windows.Forms.TabPage
    Friend WithEvents dgTareas As NetComponentes.NetDataGridView
    Friend WithEvents bnTareas As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbAgregarTarea As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbEditarTarea As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbEliminarTarea As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbImprimir As System.Windows.Forms.ToolStripButton
    Friend WithEvents imagenactuaciones As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagenactuacionesadjunto As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagenactuacionesvencimiento As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagenseleccionado As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents tabAdjuntos As System.Windows.Forms.TabControl
    Friend WithEvents tbAdjuntos_1 As System.Windows.Forms.TabPage
    Friend WithEvents tbAdjuntos_2 As System.Windows.Forms.TabPage
    Friend WithEvents dgAdjuntosBlob As NetComponentes.NetDataGridView
    Friend WithEvents bnAdjuntosBlob As System.Windows.Forms.BindingNavigator
    Friend WithEvents tbAgregarAdjuntosBlob As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbEditarAdjuntosBlob As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbEliminarAdjuntosBlob As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbVerAdjuntoBlob As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAdvertencia As System.Windows.Forms.Label
    Friend WithEvents tsbCaratula As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' SaveFileDialog only returns a chosen path and writes nothing itself. The caller must write
    ''' the file after ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents imagenadjuntosblob As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents btnMisExpedientes As NetComponentes.NetButton
    Friend WithEvents boxBusquedas As NetComponentes.NetComboBox
    Friend WithEvents txtBuscar As NetComponentes.NetTextBoxSearch
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls placed in either panel of SplitContainer1 resize with that panel when the splitter
    ''' is dragged.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' RadioButtons sharing one parent container are mutually exclusive, so checking rb_Porcentaje
    ''' clears rb_Asunto and the reverse, but only while both stay in the same parent.
    ''' </summary>
    Friend WithEvents rb_Porcentaje As System.Windows.Forms.RadioButton
    Friend WithEvents rb_Asunto As System.Windows.Forms.RadioButton
    Friend WithEvents btnBuscarTarea As NetComponentes.NetButton
    Friend WithEvents txtBuscarTarea As NetComponentes.NetTextBox
    ''' <summary>
    ''' The only DataGridViewTextBoxColumn kept as a field, so code can reach it by name rather than
    ''' by index in the grid's Columns collection.
    ''' </summary>
    Friend WithEvents PRIORIDAD_DESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents imagentareas As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagentareas_2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imagentareas_3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Label16 As System.Windows.Forms.Label

    ''' <summary>
    ''' These helper object fields start as Nothing. Each must be created before any instance member
    ''' is called on it, or a NullReferenceException is thrown.
    ''' </summary>
    Private objParametros As cseParametros
    Private objExpedientes As cseExpedientes
    Private objTiposProcesos As cseTiposProcesos

    Private objExportarPDF As cseExportarPDF
    Private objConceptos As cseConceptos
    Private objImpresion As cseImpresion

    ''' <summary>
    ''' Because strSQL is a field rather than a local, a command text built in one method stays in
    ''' place for later calls until it is overwritten.
    ''' </summary>
    Private strSQL As String
    ''' <summary>
    ''' Integer field that reads 0 until assigned. Code that reads it before any assignment gets 0,
    ''' never Nothing.
    ''' </summary>
    Private oIDExpediente As Integer
    ''' <summary>
    ''' Protected Friend makes these two strings readable and writable from derived forms and from
    ''' any code in the assembly, so callers can set them before the form uses them.
    ''' </summary>
    Protected Friend oCodigoABuscar As String
    Protected Friend oTextoABuscar As String
    Private oPathDocumento As String


    Private oExpresion As String
    ''' <summary>
    ''' Protected Friend like the search strings, so a caller or derived form may supply or replace
    ''' this dataset. It is Nothing until assigned.
    ''' </summary>
    Protected Friend dsetEstadosExpedientes As dsEstadosExpedientes

    Private objUsuarios As cseUsuarios
    ''' <summary>
    ''' Boolean field that stays False until some method sets it, so any check on it treats the
    ''' unset state as False.
    ''' </summary>
    Private oCargarDatos As Boolean
    ''' <summary>
    ''' Decimal keeps exact base-10 amounts. For example, adding 0.1 and 0.2 gives exactly 0.3,
    ''' which Double cannot hold. It starts at 0 until assigned.
    ''' </summary>
    Private oTotal As Decimal


    ''' <summary>
    ''' Separate from oPathDocumento above. The two path strings are independent fields and changing
    ''' one leaves the other as it was.
    ''' </summary>
    Private oPath As String
    ''' <summary>
    ''' The Imports of NetComponentes.NetFunciones at the top lets that type's shared members be
    ''' called without qualification. This field holds an instance of the same type for its instance
    ''' members, and it is Nothing until created.
    ''' </summary>
    Private objFunciones As NetComponentes.NetFunciones
End Class
