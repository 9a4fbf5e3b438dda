' Disposes this form's designer component container and declares the form-level fields for
' electronic invoicing: a FEAFIPLib wsfev1 object, the AFIP response values, the last inserted and
' cancelling comprobante IDs, and helper objects. Option Compare Text makes string comparisons in
' this file case-insensitive. No field is assigned here, so each stays Nothing or zero until other
' code in the class sets it.
Option Compare Text
Imports ZedGraph
Imports itextsharp.text.pdf
Imports itextsharp.text
Imports iTextSharp.text.html
Imports NetSpell.SpellChecker
Imports NetSpell.SpellChecker.Dictionary

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmComprobantesEmitidos
    Inherits torrotia.frmABM
    Implements IAbm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer added no components, and it is disposed
            ' only on an explicit Dispose, not from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

#Region "Electronica"
    Dim objFacturador As cseFacturador
    Dim dsComprobantes As dsComprobantes

    Dim oRowTipoComprobante As DataRow
    Dim oRowLiquidaciones As DataRow
    'Anulaciones
    Dim oID_TipoComprobante_Anula As Integer

    'Fisico
    Dim dsAfip As dsAfip

    'Info Electronica'
    Dim oLastInsert As Integer
    'Comprobante que Cancela'
    Dim oID_ComprobanteCancela As Integer
    ' ver Declaraciones Afip

    Dim oAfipCAE As String
    Dim oAfipCodigoBarras As String
    Dim oAfipFechaVencimiento As String
    Dim oAfipFechaVencimientoFormateada As String
    Dim oAfipURLWSAA As String
    Dim oAfipURLWSWW As String
    Dim oAfipResultado As String
    Dim oAfipProceso As String
    Dim oAfipWsfev1 As FEAFIPLib.wsfev1
    ''' <summary>
    ''' Unlike the Dim fields, which are Private, this is visible to derived forms and to the rest
    ''' of the assembly.
    ''' </summary>
    Protected Friend oId_Puesto As Integer

#End Region

    Dim objImportesTotales As cseImportesTotales
    Dim objImpresion As cseImpresion
    Dim objDatosPersonales As cseDatosPersonales
    Dim objConceptos As cseConceptos

End Class
