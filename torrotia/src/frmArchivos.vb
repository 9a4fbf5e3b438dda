' Lists the connected user's PDF files from a per-user documents folder in a grid, and lets the
' user open, delete or export that list. The search button runs pdmCargarDatos, which fills the
' archivos_bsq table and binds it to dgBase. Switching to the edit tab runs pdmDetalle, which
' copies the current row's name into txtDescripcion for verarchivo to open. pdmEliminar deletes
' the files in the selected rows and then reloads the list. Each method that touches the disk
' rebuilds oCarpetaUsuario itself rather than relying on an earlier search, and Option Compare
' Text makes string comparisons here case-insensitive.
Option Compare Text

Public Class frmArchivos
    Implements IAbm
    Private objManejoArchivos As New NetComponentes.NetManejodeArchivos
    Private objFunciones As New NetComponentes.NetFunciones
    ''' <summary>
    ''' Folder path built from VAR_PATH_DOCUMENTOS plus the user id passed through
    ''' fcnCompletarCadenaIzq (width 8, fill "0"c) and a trailing backslash; it is recomputed before
    ''' every use.
    ''' </summary>
    Private oCarpetaUsuario As String
    ''' <summary>
    ''' A new instance is created on each export click.
    ''' </summary>
    Private objExportarPDF As cseExportarPDF

    Private objParametros As New cseParametros
    Private objArchivos As New cseArchivos

#Region "Metodos Privados, Constructor y Load"

    Private Sub frmArchivos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Asigno el titulo de la ventana
        Me.Text = "Archivos / "

        'Muestro la barra de adjuntos y oculto los botones de ABM
        Me.btnAgregar.Visible = False
        Me.btnDuplicar.Visible = False
        Me.btnGuardar.Visible = False
        Me.bnAdjuntos.Visible = True

        'Parametros para permisos 
        Me.btnAgregar.ProcesoNombre = "frmarchivos.abm"
        Me.btnDuplicar.ProcesoNombre = "frmarchivos.abm"
        Me.btnEditar.ProcesoNombre = "frmarchivos.abm"
        Me.btnEliminar.ProcesoNombre = "frmarchivos.abm"
        Me.btnReporte.ProcesoNombre = "frmarchivos.abm"

        NetPermisos.BuscarAcceso(Me, tblTablasInternas.oIdUsuarioConectado)

    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.dgBase.MultiSelect = True

        Me.txtBuscar.StringList.Add("Descripcion|Descripción")

        'Agrego el handle del botón oButton del control de búsquedas
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
        'Agrego el handle del dgbase para que al hacer click en el detalle pueda cargar los controles correctos
        AddHandler Me.dgBase.Click, AddressOf odgBase_Click
        'Agreo el handle para cuando se cambia el tabulador y cargar automaticamente los datos del detalle en el formulario
        AddHandler Me.tabResultado.SelectedIndexChanged, AddressOf tabResultado_SelectedIndex

    End Sub
#End Region

#Region "Método de la interface IAbm"

    Public Sub oButton_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.oButton_Click
        Me.pdmCargarDatos()
    End Sub

    Public Sub odgBase_Click(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.odgBase_Click
        If Me.dgBase.RowCount > 0 Then
            ' Guarded by RowCount because CurrentRow is Nothing on an empty grid.
            Me.Text = "Archivos / " & Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
        End If

    End Sub

    Public Sub pdmCargarDatos() Implements IAbm.pdmCargarDatos
        Try
            Me.oCarpetaUsuario = VAR_PATH_DOCUMENTOS & Me.objFunciones.fcnCompletarCadenaIzq(tblTablasInternas.oIdUsuarioConectado.ToString, 8, "0"c) & "\"

            ' A search field must be chosen before any listing is done.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
            Else
                ' Clearing first keeps repeated searches from piling up rows.
                Me.dsFormArchivos.Tables("archivos_bsq").Clear()

                ' The typed text is wrapped as "*text*.PDF", so "fac" gives "*fac*.PDF" and an
                ' empty box gives "**.PDF", which matches every PDF in the folder.
                For Each oArchivo As String In Me.objManejoArchivos.fcnListarArchivos(Me.oCarpetaUsuario, "*" & Me.txtBuscar.oTextBox.Text & "*.PDF", False)
                    Dim row As DataRow = Me.dsFormArchivos.Tables("archivos_bsq").NewRow
                    row("descripcion") = Me.objManejoArchivos.fcnNombreArchivo(oArchivo)
                    row("fechacreacion") = System.IO.File.GetCreationTime(oArchivo)
                    ' The size is stored as text with a " MB" suffix, so the column sorts as
                    ' strings, not numbers.
                    row("tamano") = CStr(Me.objManejoArchivos.fcnDevolverTamanioArchivo(oArchivo)) & " MB"

                    Me.dsFormArchivos.Tables("archivos_bsq").Rows.Add(row)
                Next

                ' Marks the rebuilt rows as unchanged, since they mirror the disk rather than
                ' pending edits.
                Me.dsFormArchivos.Tables("archivos_bsq").AcceptChanges()

                Me.dgBase.DataSource = Me.dsFormArchivos.Tables("archivos_bsq")

                Me.pdmInhabilitarHabilitarOpcionesMenu()

                ' The bookmarked row is reselected only when it still exists; otherwise the title
                ' falls back to the bare prefix.
                If Me.dgBase.RowCount > 0 And Me.oBookMark <= (Me.dgBase.RowCount - 1) Then
                    Me.dgBase.Rows(Me.oBookMark).Selected = True
                    Me.dgBase.CurrentCell = Me.dgBase.Rows(Me.oBookMark).Cells("ID")
                Else
                    Me.Text = "Archivos / "
                End If

                Me.tabResultado.SelectedTab = Me.tbResultado

                ' Column setup runs after binding, because the grid's columns come from the bound
                ' table.
                Me.objArchivos.pdmColumnas(Me.dgBase)

            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmDetalle() Implements IAbm.pdmDetalle
        Try
            If Me.dgBase.RowCount > 0 Then
                ' The file name placed here is what verarchivo later joins to the user folder.
                Me.txtDescripcion.Text = Me.dgBase.CurrentRow.Cells("DESCRIPCION").Value.ToString
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmEliminar() Implements IAbm.pdmEliminar
        Try
            Using frmdlg As New frmDialogo
            ' Only an OK answer deletes anything; any other answer leaves the files alone.
            If frmdlg.Mostrar("Torrotia - Espere..!", "Esta Seguro?", "El cambio no podrá deshacerse.", "Reconcideré su desición antes de presionar Aceptar", frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then

                Me.oCarpetaUsuario = VAR_PATH_DOCUMENTOS & Me.objFunciones.fcnCompletarCadenaIzq(tblTablasInternas.oIdUsuarioConectado.ToString, 8, "0"c) & "\"

                ' Every row is visited and each selected one is deleted by folder plus its
                ' DESCRIPCION value, then the list is reloaded once so deleted files drop out.
                For i As Integer = 0 To Me.dgBase.Rows.Count - 1
                    If Me.dgBase.Rows(i).Selected Then
                        objManejoArchivos.fcnEliminarArchivo(Me.oCarpetaUsuario + Me.dgBase.Rows(i).Cells("DESCRIPCION").Value.ToString)
                    End If
                Next
                pdmCargarDatos()
            Else

            End If

            End Using

        Catch ex As Exception
            ' Unlike the other handlers, this one passes the full exception text as both message
            ' lines.
            frmDialogo.Mostrar("Error", "Error", ex.ToString, ex.ToString, frmDialogo.Identificador.iError)
        End Try
    End Sub

    Public Sub pdmGuardar() Implements IAbm.pdmGuardar

    End Sub

    Public Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As EventArgs) Implements IAbm.tabResultado_SelectedIndex
        ' Detail is loaded only when the edit tab becomes selected, not on each grid click.
        If Me.tabResultado.SelectedTab Is Me.tbEdicion Then
            Me.pdmDetalle()
        End If

    End Sub
#End Region

    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Me.pdmEliminar()
    End Sub

    Private Sub btnExportarPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportarPDF.Click

        Me.objExportarPDF = New cseExportarPDF
        Dim listaCabecera As New List(Of String)
        ' The export shows only the file name column.
        listaCabecera.Add("descripcion")

        Try
            ' The table is looked up as "ARCHIVOS_BSQ"; that resolves to archivos_bsq because
            ' table-name lookup in a DataSet ignores case when only one table matches.
            objExportarPDF.pdmExportarPDF("REPORTE DE ARCHIVOS", listaCabecera, Me.objParametros.fcnNombreArchivoPDF("ARCHIVOS"), Me.dsFormArchivos.Tables("ARCHIVOS_BSQ"), Nothing)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub verarchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verarchivo.Click
        Try
            ' A blank or all-space name does nothing; before opening, only the folder's existence
            ' is checked.
            If Me.txtDescripcion.Text.Trim <> "" Then
                Me.oCarpetaUsuario = VAR_PATH_DOCUMENTOS & Me.objFunciones.fcnCompletarCadenaIzq(tblTablasInternas.oIdUsuarioConectado.ToString, 8, "0"c) & "\"
                If Me.objManejoArchivos.fcnVerificarSiExisteCarpeta(Me.oCarpetaUsuario) = True Then
                    ' The system's program gets the path with the separator of the running system;
                    ' outside Windows it does not read backslashes as folders.
                    NetFunciones.pdmEjecutarArchivo((Me.oCarpetaUsuario + Me.txtDescripcion.Text.Trim).Replace("\"c, IO.Path.DirectorySeparatorChar))
                End If
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
