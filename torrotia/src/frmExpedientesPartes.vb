' Lets the user attach a person to a case as a party, or edit an existing party, writing the
' result into the "partes" table held by frmExpedientes. The inherited oInsertaFila flag picks the
' mode: on insert, the search panel is enabled and the user finds a person with the txtBuscar
' control. The search runs a joined SELECT into dsFormPersonas and fills dgBase. On edit, the
' inherited row is shown and updated in place. btnGuardar_Click reads the current grid row, the
' party-type combo and the observations, then closes the form.
Option Compare Text

Public Class frmExpedientesPartes
    Inherits torrotia.frmVALVONIABase

#Region " Definiciones "
    Private objParametros As New cseParametros
    Private dsFormPersonas As New dsPersonas
    Private objPersonas As New csePersonas
    Private objTiposPartes As New cseTiposPartes
#End Region

#Region " Formulario "

    Private Sub frmExpedientesPartes_Load( _
                    ByVal sender As System.Object, _
                    ByVal e As System.EventArgs _
                    ) Handles MyBase.Load

        btnAgregar.Image = ImageList.Images(15)

        '-- Cargar combos
        objParametros.pdmCargarCombo(Me.boxTiposPartes, objTiposPartes.fcnCargarTiposPartes(frmExpedientes.NetBDAdaptador).Tables("TIPOSPARTES_BSQ"), "descripcion", "id_tipoparte")

        TabVALVONIA.TabPages.Remove(tabFicha2)
        ' On insert, the search panel is usable. On edit, the person is already fixed in the row,
        ' so the panel is collapsed and only the party type and observations can change.
        If oInsertaFila = True Then
            Me.SplitContainer1.Panel1.Enabled = True
        Else
            'COMBOS
            Me.boxTiposPartes.SelectedValue = row.Item("id_tipoparte")

            Me.txtObservaciones.Text = row.Item("observaciones").ToString

            Me.SplitContainer1.Panel1Collapsed = True

        End If

        Me.Text = "Partes / "

    End Sub

    Private Sub btnGuardar_Click( _
                    ByVal sender As System.Object, _
                    ByVal e As System.EventArgs _
                    ) Handles btnGuardar.Click
        Try
            ' Comprobar campos requeridos
            If oInsertaFila = True Then

                ' The required-field check runs only when inserting. An edit skips it.
                Dim oCampoRequerido As Boolean = objParametros.fcnRequeridoYVacio(Me)
                If oCampoRequerido = True Then
                    frmDialogo.Mostrar( _
                        "Torrotia - Requerido", _
                        "Campo requerido", _
                        "Debe completar los campos requeridos antes de abandonar el proceso.", _
                        "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. " & _
                            "Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", _
                        frmDialogo.Identificador.iInformacion)
                    Exit Sub
                End If

            End If
            If oInsertaFila = True Then
                ' The new row takes its case id from the selected row of the frmExpedientes grid.
                ' Its person data is copied from dgBase.CurrentRow, which the search step points
                ' at the first result. If no search has returned rows, CurrentRow is Nothing, and
                ' the exception goes to the Catch below.
                row = frmExpedientes.dsFormExpedientes.Tables("partes").NewRow
                row("id_expediente") = objParametros.fcnDevolverID(frmExpedientes.dgBase, "id_expediente")
                ' The party id is drawn by fcnNumeroAleatorio with 9000000 and 9999999 as bounds.
                row("id_expedienteparte") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                row("id_persona") = dgBase.CurrentRow.Cells("id_persona").Value.ToString
                row("nombre") = dgBase.CurrentRow.Cells("nombre").Value.ToString
                row("mail") = dgBase.CurrentRow.Cells("mail").Value.ToString
                row("telefono") = dgBase.CurrentRow.Cells("telefono").Value.ToString
                row("localidad") = dgBase.CurrentRow.Cells("localidad").Value.ToString
                row("ciudad") = dgBase.CurrentRow.Cells("ciudad").Value.ToString
                row("direccion") = dgBase.CurrentRow.Cells("direccion").Value.ToString
                row("codigopostal") = dgBase.CurrentRow.Cells("codigopostal").Value.ToString
                row("id_provincia") = dgBase.CurrentRow.Cells("id_provincia").Value.ToString
                row("es_cliente") = dgBase.CurrentRow.Cells("es_cliente").Value.ToString

            End If

            row("id_tipoparte") = Me.boxTiposPartes.SelectedValue
            row("tipoparte") = Me.boxTiposPartes.Text
            row("observaciones") = Me.txtObservaciones.Text.Trim
            ' oABM is stored in the row itself. AcceptChanges below resets the RowState of every
            ' row in the table to Unchanged, so this column is what keeps the operation on record.
            row("abm") = oABM
            If oInsertaFila = True Then
                ' The new row is inserted at position oIndice rather than appended.
                frmExpedientes.dsFormExpedientes.Tables("partes").Rows.InsertAt(row, oIndice)
            End If
            frmExpedientes.dsFormExpedientes.Tables("partes").AcceptChanges()
            If oInsertaFila = True Then
                Me.Close()
            Else
                Me.Close()
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

#End Region

    Sub New()

        ' Llamada necesaria para diseñador.
        InitializeComponent()

        ' Agregar cualquier inicialización después de la llamada a InitializeComponent().
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString

        ' The search options come from the "PERSONAS" setup. The search button handler is attached
        ' by hand because txtBuscar.oButton is an inner control with no Handles clause.
        objParametros.pdmCargarOpcionesBusqueda(Me.txtBuscar, "PERSONAS")
        AddHandler Me.txtBuscar.oButton.Click, AddressOf oButton_Click
    End Sub

    Private Sub oButton_Click( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                    )
        ' The search is refused until a field to search on has been chosen in txtBuscar.
        If Me.txtBuscar.CodigoABuscar = Nothing Then
            frmDialogo.Mostrar( _
                 "Torrotia - Búsqueda", _
                 "Búsqueda", _
                 "Debe seleccionar una opción de búsqueda..", _
                 "Seleccione el campo por el que quiere realizar la búsqueda.", _
                 frmDialogo.Identificador.iInformacion)

        Else
            Me.NetBDAdaptador.pdmConectar()
            Try

            '--Propiedades específicas del formulario.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()

            Me.NetBDStr.pdmBDSetValue("PERSONAS.ID_PERSONA")
            Me.NetBDStr.pdmBDSetValue("PERSONAS.AUD_FEC_MODIF")
            Me.NetBDStr.pdmBDSetValue("PERSONAS.ES_CLIENTE")

            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.DIRECCION")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.CODIGOPOSTAL")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.LOCALIDAD")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.CIUDAD")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_PROVINCIA")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.TELEFONO")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.TELEFONOADICIONAL")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.FAX")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.MAIL")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.FECHANACIMIENTO")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_PAIS")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_TIPODOCUMENTO")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NRODOCUMENTO")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_ESTADOCIVIL")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBREPADRE")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBREMADRE")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRECONYUGE")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.SEXO")
            Me.NetBDStr.pdmBDSetValue("DATOSPERSONALES.TIPOPERSONA")

            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_PROFESION")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_RELACIONLABORAL")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.EMPRESA")
            ' The aliases give these two columns the names LABORALCUIT and LABORALINGRESOSBRUTOS
            ' in the result.
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.CUIT AS LABORALCUIT ")
            Me.NetBDStr.pdmBDSetValue("DATOSLABORALES.INGRESOSBRUTOS AS LABORALINGRESOSBRUTOS")

            ' Both joined tables use ID_PERSONA and hang off PERSONAS. There are two entries in
            ' each list, one per joined table, in the same order.
            Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Me.NetBDStr.pdmBDSetJoin("ID_PERSONA")
            Me.NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            Me.NetBDStr.pdmBDSetTablasJoin("DATOSLABORALES")

            Me.NetBDStr.pdmBDSetTablasOn("PERSONAS")
            Me.NetBDStr.pdmBDSetTablasOn("PERSONAS")

            ' The typed text is wrapped in % on both sides for LIKE. For example, typing "gar"
            ' with the NOMBRE field gives the pattern %gar%, which matches the text anywhere in
            ' that field.
            Me.NetBDStr.pdmBDSetWhere(txtBuscar.CodigoABuscar, "LIKE", "%" & txtBuscar.oTextBox.Text & "%")
            ' The previous results are cleared first, so a new search replaces them rather than
            ' adding to them.
            Me.dsFormPersonas.Tables("PERSONAS").Clear()

            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("PERSONAS"), Me.NetBDStr, Me.dsFormPersonas.Tables("PERSONAS"))
            dgBase.DataSource = dsFormPersonas.Tables("PERSONAS")

            If dgBase.RowCount > 0 Then
                dgBase.Rows(0).Selected = True
                ' Setting CurrentCell makes the first result the CurrentRow that btnGuardar_Click
                ' copies from.
                dgBase.CurrentCell = dgBase.Rows.Item(0).Cells("ID_PERSONA")
            Else

            End If

            objPersonas.pdmColumnasNombres(Me)

            Finally
                ' The connection is closed in Finally, so a failed select still releases it.
                Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            End Try
        End If

    End Sub

    Private Sub btnAgregar_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs _
            ) Handles btnAgregar.Click
        ' frmPersonas opens without blocking this form. In this form, dgBase is filled only by a
        ' search, so a person added there shows up here only after searching again.
        frmPersonas.Show()
    End Sub

    Private Sub dgBase_CellFormatting( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs _
            ) Handles dgBase.CellFormatting
        Try
            With Me.dgBase
                ' Only the IMAGEN column is replaced, with an icon chosen from the ES_CLIENTE cell
                ' of the same row. Because of Option Compare Text, a value of "s" also gets image
                ' 17. Any other non-Nothing value gets image 16, and Nothing leaves the cell as it
                ' is.
                If .Columns(e.ColumnIndex).Name = "IMAGEN" Then
                    If Not .Rows(e.RowIndex).Cells("ES_CLIENTE").Value Is Nothing Then
                        If .Rows(e.RowIndex).Cells("ES_CLIENTE").Value.ToString = "S" Then
                            e.Value = fcnImagenGrilla(17)
                        Else
                            e.Value = fcnImagenGrilla(16)
                        End If
                    End If
                End If
            End With
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub dgBase_CellContentClick( _
            ByVal sender As System.Object, _
            ByVal e As System.Windows.Forms.DataGridViewCellEventArgs _
            ) Handles dgBase.CellContentClick


    End Sub
End Class
