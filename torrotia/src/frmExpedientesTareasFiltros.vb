Option Compare Text
Imports torrotia.clases

Public Class frmExpedientesTareasFiltros
    Inherits torrotia.frmVALVONIAFiltro
#Region "VARIABLES"
    Dim objExpedientesTareas As New cseExpedientesTareas
    Dim strSQL As String
    ''' <summary>
    ''' Set by the caller before the form is shown; used in btnAceptar_Click only when
    ''' oFiltroDesdeMDI is False, where it is added as a mandatory ID_EXPEDIENTE criterion.
    ''' </summary>
    Protected Friend oID_Expediente As Integer
    ''' <summary>
    ''' Passed to the report as the txt_autos parameter, and only when the filter is not opened from
    ''' the MDI.
    ''' </summary>
    Protected Friend oAutos As String
    ''' <summary>
    ''' True searches tasks across all expedientes and selects the "_2" report layouts; False
    ''' restricts the search to oID_Expediente.
    ''' </summary>
    Protected Friend oFiltroDesdeMDI As Boolean


#End Region
#Region "FUNCION PARA INICAR VARIABLES"

#End Region
#Region "CARGAR EL FORMULARIO"
    ''' <summary>
    ''' Fills the two combo boxes, with the estados from the database through NetBDAdaptador and the
    ''' priorities from the cached parameter dataset, so the constructor must already have connected
    ''' the adapter.
    ''' </summary>
    Private Sub frmExpedientesTareasFiltros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        objParametros.pdmCargarCombo(boxEstados, _
                                     objExpedientesTareas.fcnCargarEstadosTareas(NetBDAdaptador).Tables("ESTADOSTAREAS_BSQ"), _
                                     "descripcion", "id_estadotarea")

        objParametros.pdmCargarCombo(boxPrioridades, _
                                     tblTablasInternas.dsetParametros.Tables("PRIORIDADES"), _
                                     "descripcion", "id_prioridad")

        ' Only the first tab is used, so the second is taken off the tab control.
        Me.TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub
#End Region

    ''' <summary>
    ''' Each check box enables its own input only while ticked; btnAceptar_Click tests the check box
    ''' itself, not the control's Enabled state, to decide whether a criterion is applied.
    ''' </summary>
    Private Sub checkFechaInicio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkFechaInicio.CheckedChanged
        If checkFechaInicio.Checked Then
            dateFechaInicio.Enabled = True
        Else
            dateFechaInicio.Enabled = False
        End If
    End Sub

    Private Sub chekEstado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkEstado.CheckedChanged
        If checkEstado.Checked Then
            boxEstados.Enabled = True
        Else
            boxEstados.Enabled = False
        End If
    End Sub

    Private Sub checkPrioridad_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkPrioridad.CheckedChanged
        If checkPrioridad.Checked Then
            boxPrioridades.Enabled = True
        Else
            boxPrioridades.Enabled = False
        End If
    End Sub
#Region "Boton Aceptar"


    ''' <summary>
    ''' Position counter for InsertAt; it starts at 1 on an empty table, and
    ''' DataRowCollection.InsertAt appends when the position exceeds the row count, so criteria end
    ''' up in the order the blocks run.
    ''' </summary>
    Private oIndice As Integer
    Private row As DataRow


    ''' <summary>
    ''' Builds one filter row per ticked criterion, runs the generated SELECT, drops private tasks
    ''' of other users, then binds the result and parameters to the shared report form and shows it.
    ''' </summary>
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Dim oDatasource As New Microsoft.Reporting.WinForms.ReportDataSource
        Dim rptParam As New List(Of Microsoft.Reporting.WinForms.ReportParameter)
        ' Sits outside the Try, so a PROPIETARIO_BSQ table with no rows raises here instead of
        ' reaching frmDialogo; it supplies the owner name for txt_nombre.
        Dim Propietarios As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ").Rows(0)
        oIndice = 0
        Dim drTareas As DataRow

        Try
            ' Cleared on every click so criteria from a previous search do not accumulate.
            Me.dsFormExpedientesTareas.Tables("filtro").Clear()

            ' Each filter row holds a column name, a value and a type;
            ' fcnStrBuscarExpedientesTareas uses the type to choose between equality and LIKE.
            If checkAsunto.Checked Then
                row = Me.dsFormExpedientesTareas.Tables("filtro").NewRow()
                row("nombre_campo") = "EXPEDIENTESTAREAS.ASUNTO"
                row("valor_campo") = txtAsunto.Text.Trim
                row("tipo_campo") = "STRING"
                oIndice += 1
                Me.dsFormExpedientesTareas.Tables("filtro").Rows.InsertAt(row, oIndice)
            End If

            If checkDescripcion.Checked Then
                row = Me.dsFormExpedientesTareas.Tables("filtro").NewRow()
                row("nombre_campo") = "EXPEDIENTESTAREAS.DESCRIPCION"
                row("valor_campo") = txtDescripcion.Text.Trim
                row("tipo_campo") = "STRING"
                oIndice += 1
                Me.dsFormExpedientesTareas.Tables("filtro").Rows.InsertAt(row, oIndice)
            End If

            If checkEstado.Checked Then
                row = Me.dsFormExpedientesTareas.Tables("filtro").NewRow()
                row("nombre_campo") = "EXPEDIENTESTAREAS.ID_ESTADOTAREA"
                row("valor_campo") = boxEstados.SelectedValue
                row("tipo_campo") = "INTEGER"
                oIndice += 1
                Me.dsFormExpedientesTareas.Tables("filtro").Rows.InsertAt(row, oIndice)
            End If

            If checkPrioridad.Checked Then
                row = Me.dsFormExpedientesTareas.Tables("filtro").NewRow()
                row("nombre_campo") = "EXPEDIENTESTAREAS.PRIORIDAD"
                row("valor_campo") = boxPrioridades.SelectedValue
                row("tipo_campo") = "INTEGER"
                oIndice += 1
                Me.dsFormExpedientesTareas.Tables("filtro").Rows.InsertAt(row, oIndice)
            End If

            If checkFechaInicio.Checked Then
                row = Me.dsFormExpedientesTareas.Tables("filtro").NewRow()
                row("nombre_campo") = "EXPEDIENTESTAREAS.FECHA_INICIO"
                ' The date is stored as text and later compared by equality inside quotes, so only
                ' tasks whose FECHA_INICIO equals that value match.
                row("valor_campo") = Format(dateFechaInicio.Value, "yyyy/MM/dd")
                row("tipo_campo") = "DATETIME"
                oIndice += 1
                Me.dsFormExpedientesTareas.Tables("filtro").Rows.InsertAt(row, oIndice)
            End If

            ' The empty branch is intended: from the MDI no expediente restriction is added.
            If oFiltroDesdeMDI Then
            Else
                row = Me.dsFormExpedientesTareas.Tables("filtro").NewRow()
                row("nombre_campo") = "EXPEDIENTESTAREAS.ID_EXPEDIENTE"
                row("valor_campo") = Me.oID_Expediente
                row("tipo_campo") = "INTEGER"
                oIndice += 1
                Me.dsFormExpedientesTareas.Tables("filtro").Rows.InsertAt(row, oIndice)
            End If


            ' LIMPIAR TABLAS PRIMERO!
            Me.dsFormExpedientesTareas.Tables("filtro").AcceptChanges()
            ' Emptied before the select so the results of an earlier click are not merged with the
            ' new ones.
            Me.dsFormExpedientesTareas.Tables("EXPEDIENTESTAREAS_BSQ").Clear()

            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(fcnStrBuscarExpedientesTareas(Me.dsFormExpedientesTareas.Tables("filtro")), _
                                                  Me.NetBDStr, _
                                                  Me.dsFormExpedientesTareas.Tables("EXPEDIENTESTAREAS_BSQ"))


            If Me.dsFormExpedientesTareas.Tables("EXPEDIENTESTAREAS_BSQ").Rows.Count > 0 Then
                For Each drTareas In Me.dsFormExpedientesTareas.Tables("EXPEDIENTESTAREAS_BSQ").Rows
                    ' Option Compare Text makes the "S" test case-insensitive; a row is removed
                    ' only when it is private and belongs to a user other than the one connected.
                    If CInt(drTareas.Item("ID_USUARIO")) <> tblTablasInternas.oIdUsuarioConectado And drTareas.Item("PRIVADA").ToString = "S" Then
                        drTareas.Delete()
                    End If
                Next
                ' Commits the deletions so the report receives only the rows that remain.
                Me.dsFormExpedientesTareas.Tables("EXPEDIENTESTAREAS_BSQ").AcceptChanges()
            End If

            rptParam.Add(New Microsoft.Reporting.WinForms.ReportParameter("txt_nombre", Propietarios("NOMBRE").ToString))
            rptParam.Add(New Microsoft.Reporting.WinForms.ReportParameter("txt_usuario", tblTablasInternas.oUsuarioConectado))
            If oFiltroDesdeMDI Then
            Else
                rptParam.Add(New Microsoft.Reporting.WinForms.ReportParameter("txt_autos", oAutos))
            End If

            ' DataSet table lookup ignores case here, so this is the same EXPEDIENTESTAREAS_BSQ
            ' table; the ReportDataSource name must match the dataset name declared inside the
            ' RDLC.
            oDatasource.Value = Me.dsFormExpedientesTareas.Tables("expedientestareas_bsq")
            oDatasource.Name = "expedientestareas_bsq"
            frmReporteBase.rpGeneral.LocalReport.DataSources.Add(oDatasource)

            ' Four layouts are chosen from two switches: MDI or single expediente, and summary or
            ' detailed.
            If oFiltroDesdeMDI Then
                If Me.buttonResumido.Checked Then
                    frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES & "rptexpedientestareas_2.rdlc"
                Else
                    frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES & "rptexpedientestareas_detallado_2.rdlc"
                End If
            Else
                If Me.buttonResumido.Checked Then
                    frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES & "rptexpedientestareas.rdlc"
                Else
                    frmReporteBase.rpGeneral.LocalReport.ReportPath = VAR_PATH_REPORTES & "rptexpedientestareas_detallado.rdlc"
                End If
            End If

            ' Parameters are set after ReportPath so they apply to the report that was just
            ' chosen.
            frmReporteBase.rpGeneral.LocalReport.SetParameters(rptParam)
            frmReporteBase.rpGeneral.LocalReport.Refresh()

            frmReporteBase.Show()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try


    End Sub

    ''' <summary>
    ''' Returns a fixed SELECT with left joins to users, task states and expedientes, followed by a
    ''' WHERE made by ANDing one condition per filter row; with no filter rows the statement has no
    ''' WHERE at all.
    ''' </summary>
    Protected Friend Function fcnStrBuscarExpedientesTareas(ByVal odtFiltro As DataTable) As String
        ' strSQL is a field, so it is reset before building a new statement.
        Me.strSQL = Nothing
        ' CONSTRUIR EL COMANDO SQL...
        Me.strSQL = "SELECT EXPEDIENTESTAREAS.ID_EXPEDIENTETAREA,"
        Me.strSQL &= " EXPEDIENTESTAREAS.ID_EXPEDIENTE,"
        Me.strSQL &= " EXPEDIENTESTAREAS.ID_USUARIO,"
        Me.strSQL &= " EXPEDIENTESTAREAS.ID_ESTADOTAREA,"
        Me.strSQL &= " EXPEDIENTESTAREAS.ASUNTO,"
        Me.strSQL &= " EXPEDIENTESTAREAS.FECHA_INICIO,"
        Me.strSQL &= " EXPEDIENTESTAREAS.FECHA_FIN,"
        Me.strSQL &= " EXPEDIENTESTAREAS.PRIORIDAD,"
        Me.strSQL &= " EXPEDIENTESTAREAS.POR_REALIZADO,"
        Me.strSQL &= " EXPEDIENTESTAREAS.DESCRIPCION,"
        Me.strSQL &= " EXPEDIENTESTAREAS.HORASASIGNADAS,"
        Me.strSQL &= " EXPEDIENTESTAREAS.HORASREALIZADAS,"
        Me.strSQL &= " EXPEDIENTESTAREAS.FACTURACION,"
        Me.strSQL &= " EXPEDIENTESTAREAS.PRIVADA,"
        Me.strSQL &= " ACCUSUARIOS.NOMBRE_APELLIDO, "
        Me.strSQL &= " ESTADOSTAREAS.DESCRIPCION ESTADOTAREA,"
        Me.strSQL &= " EXPEDIENTES.AUTOS "
        Me.strSQL &= " FROM EXPEDIENTESTAREAS "
        Me.strSQL &= " LEFT JOIN ACCUSUARIOS ON ACCUSUARIOS.ID_USUARIO = EXPEDIENTESTAREAS.ID_USUARIO "
        Me.strSQL &= " LEFT JOIN ESTADOSTAREAS ON ESTADOSTAREAS.ID_ESTADOTAREA = EXPEDIENTESTAREAS.ID_ESTADOTAREA "
        Me.strSQL &= " LEFT JOIN EXPEDIENTES ON EXPEDIENTES.ID_EXPEDIENTE = EXPEDIENTESTAREAS.ID_EXPEDIENTE "

        ' busqueda VALVONIA
        If odtFiltro.Rows.Count > 0 Then
            Me.strSQL &= " WHERE "
            For Each drFiltro As DataRow In odtFiltro.Rows
                ' INTEGER values are inserted without quotes, for example ID_ESTADOTAREA = 3.
                If drFiltro("tipo_campo").ToString = "INTEGER" Then
                    Me.strSQL &= drFiltro("nombre_Campo").ToString & " = " & drFiltro("valor_campo").ToString & " AND "
                ElseIf drFiltro("tipo_campo").ToString = "DATETIME" Then
                    Me.strSQL &= drFiltro("nombre_Campo").ToString & " = '" & drFiltro("valor_campo").ToString & "' AND "
                Else
                    ' Text criteria match anywhere in the column, and single quotes are doubled,
                    ' so the text it's becomes LIKE '%it''s%'.
                    Me.strSQL &= drFiltro("nombre_Campo").ToString & " LIKE '%" & drFiltro("valor_campo").ToString.Replace("'", "''") & "%' AND "
                End If

            Next
            ' Every condition ends in " AND "; removing the last four characters strips "AND " and
            ' leaves a trailing space, for example "X = 5 AND " becomes "X = 5 ".
            Me.strSQL = Me.strSQL.Remove(Me.strSQL.Length - 4).ToString
        Else

        End If
        Return Me.strSQL
    End Function
#End Region

    ''' <summary>
    ''' Connects the adapter to SQL Server with the application's connection string during
    ''' construction, before Load needs it for the estados combo.
    ''' </summary>
    Public Sub New()
        MyBase.new()
        InitializeComponent()
        Me.NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.SqlServer
        Me.NetBDAdaptador.pdmConectar()
        Me.Text = "Filtro"
    End Sub

    ''' <summary>
    ''' Same enabling rule as the other check boxes, applied to the description text box.
    ''' </summary>
    Private Sub checkDescripcion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkDescripcion.CheckedChanged
        If checkDescripcion.Checked = True Then
            txtDescripcion.Enabled = True
        ElseIf checkDescripcion.Checked = False Then
            txtDescripcion.Enabled = False
        End If
    End Sub
End Class
