Option Compare Text

''' <summary>
''' Une varios PDF en uno: la grilla lista los archivos en el orden en que se unen y Unir escribe el
''' resultado, con el nombre elegido, en la carpeta de documentos del usuario
''' (cseParametros.fcnNombreArchivoPDF) mediante cseExportarPDF.fcnUnirPDF.
''' </summary>
Public Class frmUnirPDF

    Private objParametros As New cseParametros
    Private objUnirPdf As New cseUnirPdf
    Private objExportarPDF As New cseExportarPDF
    Private objManejoArchivos As New NetComponentes.NetManejodeArchivos
    ''' <summary>
    ''' Columnas que espera cseUnirPdf.pdmColumnas: ID y LENGTH (bytes) ocultas, DESCRIPCION con la
    ''' ruta del archivo y TAMANO para mostrar.
    ''' </summary>
    Private dtArchivos As New DataTable("ARCHIVOS")

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.Text = RS_FRM_UNIRPDF

        Me.dtArchivos.Columns.Add("ID", GetType(Integer))
        Me.dtArchivos.Columns.Add("LENGTH", GetType(Long))
        Me.dtArchivos.Columns.Add("DESCRIPCION", GetType(String))
        Me.dtArchivos.Columns.Add("TAMANO", GetType(String))
    End Sub

    Private Sub frmUnirPDF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = RS_FRM_UNIRPDF
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
        Me.dgBase.DataSource = Me.dtArchivos
        Me.objUnirPdf.pdmColumnas(Me.dgBase)
    End Sub

    Private Sub btnAgregarArchivos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarArchivos.Click
        Using ofdArchivos As New OpenFileDialog
            ofdArchivos.Filter = "Archivos PDF (*.pdf)|*.pdf"
            ofdArchivos.Multiselect = True
            If ofdArchivos.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.pdmAgregarArchivos(ofdArchivos.FileNames)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Agrega al final de la lista los archivos elegidos, en el orden recibido.
    ''' </summary>
    Protected Friend Sub pdmAgregarArchivos(ByVal oArchivos As String())
        Try
            For Each oArchivo As String In oArchivos
                Dim oLargo As Long = New IO.FileInfo(oArchivo).Length
                Me.dtArchivos.Rows.Add(Me.dtArchivos.Rows.Count + 1, oLargo, oArchivo, _
                                       CStr(Me.objManejoArchivos.fcnDevolverTamanioArchivo(oArchivo)) & " MB")
            Next
            Me.objUnirPdf.pdmColumnas(Me.dgBase)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnQuitarArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitarArchivo.Click
        If Me.dgBase.CurrentRow Is Nothing Then Exit Sub
        Me.dtArchivos.Rows.RemoveAt(Me.dgBase.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' Une los archivos de la grilla, de arriba hacia abajo, y muestra la ruta del PDF generado.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If objParametros.fcnRequeridoYVacio(Me) = True Then
                frmDialogo.Mostrar(RS_DIALOGO_REQUERIDO_TITULO, RS_DIALOGO_REQUERIDO_LEYENDA, RS_DIALOGO_REQUERIDO_MENSAJE, RS_DIALOGO_REQUERIDO_DESCRIPCION, frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If
            If Me.dgBase.RowCount < 2 Then
                frmDialogo.Mostrar(RS_FRM_UNIRPDF, RS_FRM_UNIRPDF, "Debe agregar al menos dos archivos.", "Agregue los archivos .PDF que quiere unir en un solo archivo.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            Dim lstArchivos As New List(Of String)
            For Each oFila As DataGridViewRow In Me.dgBase.Rows
                lstArchivos.Add(oFila.Cells("DESCRIPCION").Value.ToString)
            Next

            Dim oArchivoSaliente As String = Me.objParametros.fcnNombreArchivoPDF(Me.txtNombre.Text.Trim)
            If Me.objExportarPDF.fcnUnirPDF(lstArchivos, oArchivoSaliente, Me.pBar) Then
                Me.lblArchivo.Text = oArchivoSaliente
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

End Class
