Option Compare Text

Public Class frmExpedientesOficinasJudiciales
    Private objParametros As New cseParametros
    Private objOficinasJudiciales As New cseOficinasJudiciales
    Private dtOficinasJudiciales As New DataTable

    Sub New()
        InitializeComponent()
        Dim lstStringList As New List(Of String)

        lstStringList.Clear()
        lstStringList.Add("Nominacion")
        lstStringList.Add("SubNominacion")
        lstStringList.Add("Id_oficinajudicial")
        lstStringList.Add("Juzgado")
        lstStringList.Add("Fuero")
        lstStringList.Add("Jurisdiccion")
        lstStringList.Add("Provincia")
        lstStringList.Add("Pais")

        For Each oString In lstStringList
            txtBuscar.StringList.Add(oString & "|" & oString)
        Next

        AddHandler txtBuscar.oButton.Click, AddressOf oButton_Click
    End Sub

    Private Sub frmExpedientesOficinasJudiciales_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Cargamos el combo de instancias..
        objParametros.pdmCargarCombo(boxInstancias, dsFormParametros.Tables("instancias"), "descripcion", "id_instancia")

        'Cargamos el datatable de Oficinas Judiciales..
        dtOficinasJudiciales.Merge(objOficinasJudiciales.fcnOficinasJudiciales(frmExpedientes.NetBDAdaptador).Tables("OFICINASJUDICIALES_BSQ"))

        'Ajustamos el formulario a la carga de una edición o un ingreso de datos..
        If Me.oInsertaFila Then
            Me.Text = " ** Insertar registro ** "
        Else
            'En la edición debemos cargar la fila y mostrarla
            Me.Text = " ** Editar registro ** "

            'Cargo el DataTable dentro del formulario por si el usuario modifica alguna instancia
            pdmBuscarOficinaJudicial("id_oficinajudicial", Me.row.Item("id_oficinajudicial").ToString, False)

            ' The combo must already be filled for this value to select an item.
            boxInstancias.SelectedValue = Me.row.Item("numeroinstancia")
            txtNroExpediente.Text = Me.row.Item("numeroexpediente").ToString
        End If
        TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            'Esta función controla los campos que han sido definidos como requeridos al crear el formulario.
            If objParametros.fcnRequeridoYVacio(Me) Then
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            If Me.oInsertaFila Then
                ' In edit mode the existing row is changed in place; only a new row is created
                ' here.
                row = frmExpedientes.dsFormExpedientes.Tables("radicaciones").NewRow
                row("id_expediente") = objParametros.fcnDevolverID(frmExpedientes.dgBase, "id_expediente")
                row("id_expedienteradicacion") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
            End If

            ' IMPORTANTE: Si se implementa algún otro campo, verificar q en la situación de "otro" el método pdmGuardarDatosGrilla
            ' lo maneje de modo automático..

            row("id_oficinajudicial") = dgBase.CurrentRow.Cells("ID_OFICINAJUDICIAL").Value
            row("numeroinstancia") = boxInstancias.SelectedValue
            row("numeroexpediente") = txtNroExpediente.Text
            ' With no current grid row these reads throw and the Catch shows the error.
            row("nominacion") = dgBase.CurrentRow.Cells("NOMINACION").Value
            row("subnominacion") = dgBase.CurrentRow.Cells("SUBNOMINACION").Value
            row("juzgado") = dgBase.CurrentRow.Cells("JUZGADO").Value
            row("fuero") = dgBase.CurrentRow.Cells("FUERO").Value
            row("jurisdiccion") = dgBase.CurrentRow.Cells("JURISDICCION").Value
            row("provincia") = dgBase.CurrentRow.Cells("PROVINCIA").Value
            row("pais") = dgBase.CurrentRow.Cells("PAIS").Value
            row("abm") = Me.oABM

            If Me.oInsertaFila Then frmExpedientes.dsFormExpedientes.Tables("radicaciones").Rows.InsertAt(row, Me.oIndice)
            ' This clears every row's change state in radicaciones; the kind of change stays in
            ' the abm column set above.
            frmExpedientes.dsFormExpedientes.Tables("radicaciones").AcceptChanges()

            If Me.oInsertaFila Then
                Me.Close()
            Else
                Me.Close()
            End If

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Public Sub pdmBuscarOficinaJudicial(ByVal oCodigoABuscar As String, ByVal oText As String, ByVal oBusquedaEspecifica As Boolean)
        Dim dtNuevo As New DataTable
        Dim drOficinas() As DataRow
        Dim drb As DataRow
        Dim oBusqueda As String

        ' Clone copies the columns without rows, so each search replaces the grid contents instead
        ' of adding to them.
        dtNuevo = dtOficinasJudiciales.Clone

        Try
            'Si es una búsqueda especifica..
            If oBusquedaEspecifica Then
                ' A specific search expects "table.field" and keeps the part after the first dot.
                ' Text without a dot throws here, and the Catch below reports it.
                oBusqueda = Split(oCodigoABuscar, ".")(1)
            Else
                oBusqueda = oCodigoABuscar
            End If

            'Aquí controlamos q si la palabra se encuentra vacia..
            If oText = "" And oCodigoABuscar = "id_oficinajudicial" Then
                frmDialogo.Mostrar("Error", "Error", "Debe ingresar un número.", "El tipo de campo ingresado requiere que cargue un número.", torrotia.frmDialogo.Identificador.iInformacion)
                Exit Sub

            ElseIf Not IsNumeric(oText) And oCodigoABuscar = "id_oficinajudicial" Then
                frmDialogo.Mostrar("Error", "Error", "Debe ingresar un número.", "El tipo de campo ingresado requiere que cargue un número.", torrotia.frmDialogo.Identificador.iInformacion)
                Exit Sub

            End If


            ' Id searches reach here only after passing IsNumeric, so they compare by equality.
            ' Every other field matches any substring, with single quotes doubled and wildcards and
            ' brackets bracketed so the filter expression stays valid.
            If IsNumeric(oText) And oCodigoABuscar = "id_oficinajudicial" Then
                drOficinas = dtOficinasJudiciales.Select(oBusqueda & " = " & "'" & oText & "'")
            Else
                drOficinas = dtOficinasJudiciales.Select(oBusqueda & " LIKE " & "'%" & System.Text.RegularExpressions.Regex.Replace(Replace(oText, "'", "''"), "[\[\]*%]", "[$0]") & "%'")
            End If

            For Each drb In drOficinas
                dtNuevo.ImportRow(drb)
            Next
            dgBase.DataSource = dtNuevo

            'Ahora bien, cuando buscamos algo q no existe..
            If dgBase.RowCount > 0 Then
                dgBase.Rows(0).Selected = True
                dgBase.CurrentCell = dgBase.Rows(0).Cells("ID_OFICINAJUDICIAL")
            Else

            End If

            'Ajuste de columnas.
            objOficinasJudiciales.pdmColumnasNombres(dgBase)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

    Private Sub oButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Comparing a String to Nothing with = is also true for an empty string.
        If txtBuscar.CodigoABuscar = Nothing Then
            frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", torrotia.frmDialogo.Identificador.iInformacion)
        Else
            pdmBuscarOficinaJudicial(txtBuscar.CodigoABuscar, txtBuscar.oTextBox.Text, False)
        End If
    End Sub
End Class
