' Lets the user search people by a chosen field, tick rows in the grid and copy the ticked mail
' addresses into the recipient list of frmEnviarMail. The constructor sets the connection and
' search options and wires the search button to oButton_Click. Load takes a snapshot of the
' recipients already present. oButton_Click fills dgBase from a PERSONAS join, and
' btnGuardar_Click reads the ticked rows, skips addresses found in the snapshot, and closes the
' form. Option Compare Text makes every "=" string comparison here case-insensitive.
Option Compare Text

Public Class frmEnviarMailContactos
    Private objPersonas As New csePersonas
    Private objParametros As New cseParametros
    Private oListaParaCargados As New List(Of String)

    Private Sub frmEnviarMailContactos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TabVALVONIA.TabPages.Remove(tabFicha2)
        ' Copies the current recipients as strings so btnGuardar_Click can skip addresses that are
        ' already listed. Anything added to lstPara after this point is not in the copy.
        For Each objeto In frmEnviarMail.lstPara.Items
            Me.oListaParaCargados.Add(objeto.ToString())
        Next
        Me.Text = "Enviar mail / "

    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Runs after InitializeComponent, which creates NetBDAdaptador.
        Me.NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        '************************************* OPCIONES 
        objParametros.pdmCargarOpcionesBusqueda(txtBuscar, "PERSONAS")
        '************************************* DISEÑO
        AddHandler txtBuscar.oButton.Click, AddressOf oButton_Click

    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Dim strTempList As New List(Of String)
        Try

            For Each oRow As DataGridViewRow In dgBase.Rows
                If oRow.Cells("CHECK").Value IsNot Nothing Then
                    ' With Option Compare Text, "true" in any letter case also counts as ticked.
                    If oRow.Cells("CHECK").Value.ToString = "True" Then
                        ' If a ticked row's MAIL cell is Nothing, ToString throws, the Catch
                        ' reports the error, nothing is added and the form stays open.
                        If Not (oRow.Cells("MAIL").Value.ToString.Trim = "") Then
                            strTempList.Add(oRow.Cells("MAIL").Value.ToString)
                        End If
                    End If
                End If
            Next

            ' Each ticked address is compared with the snapshot and added only when there is no
            ' case-insensitive match. Ticked addresses are not compared with each other, so two
            ' rows with the same mail are both added.
            If oListaParaCargados.Count > 0 Then
                For Each objeto In strTempList
                    Dim yaCargado As Boolean = False
                    For Each item In oListaParaCargados
                        If objeto = item Then
                            'Si es igual no lo agrega
                            yaCargado = True
                        End If
                    Next
                    If Not yaCargado Then
                        frmEnviarMail.lstPara.Items.Add(objeto)
                    End If
                Next
            Else
                ' With an empty snapshot there is nothing to compare against, so every ticked
                ' address is added.
                For Each objeto In strTempList
                    frmEnviarMail.lstPara.Items.Add(objeto)
                Next

            End If

            Me.Close()


        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try


    End Sub

    Private Sub oButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Stops before connecting when no search field has been chosen.
            If txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If
            'Consulta en PropiedadesStr el Where ...
            Me.NetBDAdaptador.pdmConectar()
            ' A new NetBDStr is built for each search, so columns and conditions from a previous
            ' search are not carried over.
            Me.NetBDStr = New NetComponentes.NetBDStr
            Me.NetBDStr.fcnLimpiarListas()

            NetBDStr.pdmBDSetValue("PERSONAS.ID_PERSONA")
            NetBDStr.pdmBDSetValue("PERSONAS.AUD_FEC_MODIF")
            NetBDStr.pdmBDSetValue("PERSONAS.ES_CLIENTE")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRE")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.DIRECCION")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.CODIGOPOSTAL")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.LOCALIDAD")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.CIUDAD")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_PROVINCIA")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.TELEFONO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.TELEFONOADICIONAL")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.FAX")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.MAIL")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.FECHANACIMIENTO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_PAIS")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_TIPODOCUMENTO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NRODOCUMENTO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.ID_ESTADOCIVIL")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBREPADRE")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBREMADRE")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.NOMBRECONYUGE")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.SEXO")
            NetBDStr.pdmBDSetValue("DATOSPERSONALES.TIPOPERSONA")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_PROFESION")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.ID_RELACIONLABORAL")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.EMPRESA")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.CUIT AS LABORALCUIT ")
            NetBDStr.pdmBDSetValue("DATOSLABORALES.INGRESOSBRUTOS AS LABORALINGRESOSBRUTOS")
            ' Each join call is made twice, once for each of the two tables added with
            ' pdmBDSetTablasJoin below, and in the same order.
            NetBDStr.pdmBDSetJoin("ID_PERSONA")
            NetBDStr.pdmBDSetJoin("ID_PERSONA")
            NetBDStr.pdmBDSetTablasJoin("DATOSPERSONALES")
            NetBDStr.pdmBDSetTablasJoin("DATOSLABORALES")
            NetBDStr.pdmBDSetTablasOn("PERSONAS")
            NetBDStr.pdmBDSetTablasOn("PERSONAS")
            ' The typed text is wrapped in "%" for a containment match. For example, "gar" becomes
            ' "%gar%" and matches any value that contains gar.
            NetBDStr.pdmBDSetWhere(txtBuscar.CodigoABuscar, "LIKE", "%" & txtBuscar.oTextBox.Text & "%")
            ' Clears the previous results before the new select fills the table bound to the grid.
            dsFormPersonas.Tables("PERSONAS").Clear()
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("PERSONAS"), NetBDStr, dsFormPersonas.Tables("PERSONAS"))
            dgBase.DataSource = dsFormPersonas.Tables("PERSONAS")
            If dgBase.RowCount > 0 Then
                dgBase.Rows(0).Selected = True
                ' Puts focus on the first row's ID_PERSONA cell so the grid has a current row
                ' after each search.
                dgBase.CurrentCell = dgBase.Rows(0).Cells("ID_PERSONA")
            Else
            End If
            objPersonas.pdmColumnasNombres(Me)

            NetBDAdaptador.BDAdaptador.pdmCerrar()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
            ' Closes the connection on the failure path as well as after a successful search.
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Sub
    Private Sub dgBase_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgBase.CellFormatting
        Try
            With dgBase
                'IMAGEN SEGÚN SI ES CLIENTE
                If .Columns(e.ColumnIndex).Name = "IMAGEN" Then
                    ' Image 17 is shown when ES_CLIENTE is "S" (in any case) and image 16
                    ' otherwise. When ES_CLIENTE is Nothing, the cell value is left as it is.
                    If Not (.Rows(e.RowIndex).Cells("ES_CLIENTE").Value Is Nothing) Then
                        If .Rows(e.RowIndex).Cells("ES_CLIENTE").Value.ToString = "S" Then
                            e.Value = fcnImagenGrilla(17)
                        Else
                            e.Value = fcnImagenGrilla(16)
                        End If
                    End If

                End If
            End With
            With dgBase
                ' Runs on every formatting event for every cell, so only the CHECK column can ever
                ' be edited in the grid.
                .Rows(e.RowIndex).Cells("CHECK").ReadOnly = False
                .Rows(e.RowIndex).Cells("NOMBRE").ReadOnly = True
                .Rows(e.RowIndex).Cells("TELEFONO").ReadOnly = True
                .Rows(e.RowIndex).Cells("TELEFONOADICIONAL").ReadOnly = True
                .Rows(e.RowIndex).Cells("MAIL").ReadOnly = True
            End With

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub


    Private Sub dgBase_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgBase.CellContentClick

    End Sub
End Class
