' Lets the user search processes and add the chosen ones to the profile edited in
' frmUsuariosPerfilesProcesos, working directly on that form's dsFormPerfiles dataset. The
' constructor loads the search options, hooks the search button and sets the connection, so a
' search can run once the form exists. A search builds a LIKE query on the selected field, fills
' the ACCPROCESOS_BSQ table and binds it to the grid. Saving copies every selected grid row into
' ACCPERPRO with the current profile id and the oABM value, then closes the form.
Option Compare Text

Public Class frmUsuariosPerfilesProcesosAgregar
    Inherits frmVALVONIABase

    Private objParametros As New cseParametros
    Private objUsuariosPerfilesProcesosAgregar As New cseUsuariosPerfilesProcesosAgregar

    Private Sub frmUsuariosPerfilesProcesosAgregar_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        If oInsertaFila = True Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
        End If
        ' Only the first tab is needed here, so the second one is removed on load.
        TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            ' Validation runs before the loop, so a missing required field leaves ACCPERPRO
            ' untouched.
            If objParametros.fcnRequeridoYVacio(Me) = True Then : frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion) : Exit Sub : End If

            For f As Integer = 0 To dgBase.Rows.Count - 1
                If dgBase.Rows(f).Selected = True Then
                    row = frmUsuariosPerfilesProcesos.dsFormPerfiles.Tables("ACCPERPRO").NewRow
                    ' The key is a random number between 9000000 and 9999999.
                    row("id_repercoor") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                    ' The profile id comes from the row selected in the parent form's grid, so all
                    ' rows added in one save share it.
                    row("id_perfil") = objParametros.fcnDevolverID(frmUsuariosPerfilesProcesos.dgBase, "id_perfil")
                    row("id_proceso") = dgBase.Rows(f).Cells("id_proceso").Value
                    row("proceso") = dgBase.Rows(f).Cells("descripcion").Value
                    row("abm") = oABM
                    ' Every selected row goes to the same oIndice, so each later row pushes
                    ' earlier ones down; selecting A then B at index 0 leaves B before A.
                    frmUsuariosPerfilesProcesos.dsFormPerfiles.Tables("ACCPERPRO").Rows.InsertAt(row, oIndice)
                End If
            Next

            ' After this the new rows no longer show as added in the DataTable's row state; only
            ' their abm value marks them.
            frmUsuariosPerfilesProcesos.dsFormPerfiles.Tables("ACCPERPRO").AcceptChanges()

            Me.Close()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex) : Exit Sub
        End Try
    End Sub

    Public Sub New()

        ' Llamada necesaria para el Diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        objParametros.pdmCargarOpcionesBusqueda(txtBuscar, "ACCPROCESOS")
        Me.Text = "Procesos / "

        ' Agrega el controlador de eventos Click para el botón.
        AddHandler txtBuscar.oButton.Click, AddressOf oButton_Click
        Me.NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.Uno

    End Sub

    Private Sub oButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The chosen search option supplies the WHERE column, so without it no query can be built.
        If txtBuscar.CodigoABuscar = Nothing Then : frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion) : Exit Sub : End If

        ' The connection opens outside the Try, and the Finally block closes it whether the query
        ' succeeds or fails.
        Me.NetBDAdaptador.pdmConectar()
        Try
        Me.NetBDStr = New NetComponentes.NetBDStr
        Me.NetBDStr.fcnLimpiarListas()

        Me.NetBDStr.pdmBDSetValue("ACCPROCESOS.ID_PROCESO")
        Me.NetBDStr.pdmBDSetValue("ACCPROCESOS.DESCRIPCION")
        ' The text is wrapped in wildcards, so "usu" becomes "%usu%" and matches anywhere in the
        ' field.
        Me.NetBDStr.pdmBDSetWhere(txtBuscar.CodigoABuscar, "LIKE", "%" & txtBuscar.oTextBox.Text & "%")

        ' Clearing first makes the grid show only this search's results instead of adding them to
        ' earlier ones.
        frmUsuariosPerfilesProcesos.dsFormPerfiles.Tables("ACCPROCESOS_BSQ").Clear()
        Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectSql("ACCPROCESOS"), Me.NetBDStr, frmUsuariosPerfilesProcesos.dsFormPerfiles.Tables("ACCPROCESOS_BSQ"))

        dgBase.DataSource = frmUsuariosPerfilesProcesos.dsFormPerfiles.Tables("ACCPROCESOS_BSQ")

        If dgBase.RowCount > 0 Then
            ' The first match is preselected, so saving straight away adds it.
            dgBase.Rows(0).Selected = True
            dgBase.CurrentCell = dgBase.Rows(0).Cells("ID_PROCESO")
        Else
            Me.Text = "Procesos / "
        End If

        ' Column setup runs after binding, because the grid's columns are only built from the new
        ' DataSource.
        Call objUsuariosPerfilesProcesosAgregar.pdmColumnas(dgBase)

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
        Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try
    End Sub

End Class
