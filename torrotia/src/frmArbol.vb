Option Compare Text

''' <summary>
''' El árbol de las fuentes del derecho (FUENTES.ID_SUBFUENTEDE). Los nodos se agregan y se
''' renombran con el diálogo frmArbolNodo, que escribe en dsFormFuentes de la instancia por
''' defecto de este formulario y marca la fila en ABM; Guardar aplica los cambios en una
''' transacción. Las fuentes colgadas de la fuente 1 son el primer nivel.
''' </summary>
Public Class frmArbol
    Inherits frmFomBase

    Private objParametros As New cseParametros
    Private objFuentesBusquedas As New cseFuentesBusquedas
    Private objFunciones As New NetComponentes.NetFunciones
    ''' <summary>
    ''' ID_FUENTE of the saved nodes taken out of the tree; Guardar deletes them.
    ''' </summary>
    Private oListaEliminados As New List(Of Integer)

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        Me.Text = RS_FRM_FUENTES

    End Sub

    Private Sub frmArbol_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = RS_FRM_FUENTES
        ' frmFomBase starts with every action button disabled; the tree uses these.
        Me.btnAgregar.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnEliminar.Enabled = True
        Me.btnGuardar.Enabled = True
        Me.btnCancelar.Enabled = True
        Me.btnRefrescar.Enabled = True
        Me.btnRefrescar.Visible = True
        Me.pdmCargarDatos()
    End Sub

    ''' <summary>
    ''' Reads every source, and the texts' ID_FUENTE so nodes with texts get their own image, then
    ''' draws the tree. Unsaved changes are dropped.
    ''' </summary>
    Protected Friend Sub pdmCargarDatos()
        Try
            Me.oListaEliminados.Clear()
            Me.dsFormFuentes.Tables("FUENTESADJUNTOS").Clear()
            Me.dsFormFuentes.Tables("FUENTESTEXTOS").Clear()
            Me.dsFormFuentes.Tables("FUENTES").Clear()

            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDAdaptador.pdmConectar()
            Try
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetValue("ID_FUENTE")
                Me.NetBDStr.pdmBDSetValue("DESCRIPCION")
                Me.NetBDStr.pdmBDSetValue("ID_SUBFUENTEDE")
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("FUENTES"), Me.NetBDStr, Me.dsFormFuentes.Tables("FUENTES"))

                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetValue("ID_FUENTETEXTO")
                Me.NetBDStr.pdmBDSetValue("ID_FUENTE")
                Me.NetBDStr.pdmBDSetValue("TITULO")
                Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("FUENTESTEXTOS"), Me.NetBDStr, Me.dsFormFuentes.Tables("FUENTESTEXTOS"))
            Finally
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try
            Me.dsFormFuentes.AcceptChanges()

            Me.pdmCargarTreeView()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Redraws the tree from dsFormFuentes; frmArbolNodo calls it after adding or renaming a node.
    ''' </summary>
    Protected Friend Sub pdmCargarTreeView()
        Try
            Me.objFuentesBusquedas.pdmCargarTreeView(Me.tvFuentes, Me.dsFormFuentes)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The FUENTES row of the selected node, or Nothing.
    ''' </summary>
    Private Function fcnFilaSeleccionada() As DataRow
        If Me.tvFuentes.SelectedNode Is Nothing Then Return Nothing
        Return Me.dsFormFuentes.Tables("FUENTES").Select("ID_FUENTE = " & CInt(Me.tvFuentes.SelectedNode.Tag)).FirstOrDefault
    End Function

    ''' <summary>
    ''' Adds a node under the selected one, or on the first level when none is selected.
    ''' </summary>
    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        Try
            Dim ofrmNodo As New frmArbolNodo
            ofrmNodo.oInsertaFila = True
            ofrmNodo.oABM = "A"
            ' frmArbolNodo takes oIndice as the new node's ID_SUBFUENTEDE.
            If Me.tvFuentes.SelectedNode Is Nothing Then
                ofrmNodo.oIndice = 1
            Else
                ofrmNodo.oIndice = CInt(Me.tvFuentes.SelectedNode.Tag)
            End If
            ofrmNodo.ShowDialog()
            ofrmNodo.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditar.Click
        Try
            Dim orow As DataRow = Me.fcnFilaSeleccionada()
            If orow Is Nothing Then Exit Sub
            Dim ofrmNodo As New frmArbolNodo
            ofrmNodo.oInsertaFila = False
            ofrmNodo.row = orow
            ofrmNodo.ShowDialog()
            ofrmNodo.Dispose()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the selected node out of the tree. Nodes with sub-nodes or texts are kept: their
    ''' texts are removed in frmFuentes first.
    ''' </summary>
    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click
        Try
            Dim orow As DataRow = Me.fcnFilaSeleccionada()
            If orow Is Nothing Then Exit Sub
            Dim oId As Integer = CInt(orow("ID_FUENTE"))
            If Me.dsFormFuentes.Tables("FUENTES").Select("ID_SUBFUENTEDE = " & oId).Length > 0 _
                Or Me.dsFormFuentes.Tables("FUENTESTEXTOS").Select("ID_FUENTE = " & oId).Length > 0 Then
                frmDialogo.Mostrar("Información", "Información", "La fuente tiene subfuentes o textos.", "Elimine primero sus subfuentes y, en Fuentes, sus textos.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If
            If orow("ABM").ToString <> "A" Then Me.oListaEliminados.Add(oId)
            orow.Delete()
            Me.dsFormFuentes.Tables("FUENTES").AcceptChanges()
            Me.pdmCargarTreeView()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the removed nodes, inserts the new ones parents first (a new node's children take
    ''' the ID the database gives it) and renames the edited ones, in one transaction.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim oTransaccion As Boolean = False
        Try
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDAdaptador.pdmConectar()
            Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()
            oTransaccion = True

            For Each oId As Integer In Me.oListaEliminados
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetWhere("ID_FUENTE", " = ", oId)
                Me.NetBDAdaptador.BDAdaptador.fcnBDDelete(Me.NetBDStr.fcnBDCrearDeleteSql("FUENTES"), Me.NetBDStr)
            Next

            Dim oTabla As DataTable = Me.dsFormFuentes.Tables("FUENTES")
            Dim oPendientes As List(Of DataRow) = oTabla.Select("ABM = 'A'").ToList
            Do While oPendientes.Count > 0
                Dim oIdsPendientes As List(Of Integer) = oPendientes.Select(Function(r) CInt(r("ID_FUENTE"))).ToList
                Dim orow As DataRow = oPendientes.First(Function(r) Not oIdsPendientes.Contains(CInt(r("ID_SUBFUENTEDE"))))
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetValue("DESCRIPCION", orow("DESCRIPCION"))
                Me.NetBDStr.pdmBDSetValue("ID_SUBFUENTEDE", orow("ID_SUBFUENTEDE"))
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("FUENTES"), Me.NetBDStr)
                Me.NetBDStr.fcnLimpiarListas()
                Dim oIdNuevo As Integer = objParametros.fcnConvertirInt32(Me.NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(Me.NetBDStr.fcnBDCrearSelectLastInsert("FUENTES"), Me.NetBDStr))
                For Each orowHijo As DataRow In oTabla.Select("ID_SUBFUENTEDE = " & CInt(orow("ID_FUENTE")))
                    orowHijo("ID_SUBFUENTEDE") = oIdNuevo
                Next
                oPendientes.Remove(orow)
            Loop

            For Each orow As DataRow In oTabla.Select("ABM = 'M'")
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetValue("DESCRIPCION", orow("DESCRIPCION"))
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", objFunciones.fcnFechaActualyyyyMMddHHmmss)
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetWhere("ID_FUENTE", " = ", orow("ID_FUENTE"))
                Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("FUENTES"), Me.NetBDStr)
            Next

            Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()
            oTransaccion = False
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            Me.pdmCargarDatos()
        Catch ex As Exception
            If oTransaccion Then Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            If Me.NetBDAdaptador.BDAdaptador IsNot Nothing Then Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.pdmCargarDatos()
    End Sub

    Private Sub btnRefrescar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefrescar.Click
        Me.pdmCargarDatos()
    End Sub

    Private Sub frmArbol_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The MDI tab is removed only when the selected tab carries this form's name.
        If mdiPrincipal.Tabs.TabPages.Count = 0 Then Exit Sub
        If Me.Name = mdiPrincipal.Tabs.SelectedTab.Name Then
            mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
        End If
    End Sub

End Class
