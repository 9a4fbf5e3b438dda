' Builds the search criteria for the expedientes list and hands them to frmExpedientes through
' that form's "filtro" table. Load fills the lookup combos from frmExpedientes data and empties
' the table. Saving walks the nested controls and writes one row per filled field (qualified field
' name, value, STRING or INTEGER), then runs the list's search and closes the dialog. On close the
' list's filter toggle is unchecked unless txtAutos has text, and the dialog's own tab is dropped
' from mdiPrincipal. Option Compare Text makes the string comparisons here ignore case.
Option Compare Text

Public Class frmExpedientesFiltros

#Region "Declaraciones"


    Private objParametros As New cseParametros
    Private objUsuarios As New cseUsuarios
    Private oRequeridoYVacio As Boolean
#End Region

#Region "Formularios"
    Private Sub frmExpedientesFiltros_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'OPCION 1
        If txtAutos.Text.Trim.Length > 0 Then

        Else 'OPCION 2
            ' The toggle stays checked only when txtAutos holds non-space text.
            My.Forms.frmExpedientes.txtBuscar.oButtonFiltro.Checked = False

        End If
    End Sub



    Private Sub frmExpedientesFiltros_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        objParametros.pdmCargarCombo(boxEstadosExpedientes, My.Forms.frmExpedientes.dsetEstadosExpedientes.Tables("estadosexpedientes_bsq"), "descripcion", "id_estado")
        objParametros.pdmCargarCombo(boxTiposExpedientes, dsFormParametros.Tables("tiposexpedientes"), "descripcion", "id_tipoexpediente")

        ' Users are read through the list form's adapter, shown by nombre_apellido, with
        ' id_usuario as the value.
        objParametros.pdmCargarCombo(boxAsignacion, objUsuarios.fcnUsuarios(My.Forms.frmExpedientes.NetBDAdaptador).Tables("accusuarios_bsq"), "nombre_apellido", "id_usuario")

        ' The table is refilled only on save, so criteria from an earlier opening never reach a
        ' new search.
        My.Forms.frmExpedientes.dsFormExpedientes.Tables("filtro").Clear()

        ' Once removed, tabFicha2 and its controls are outside the control tree, so they never add
        ' criteria.
        TabVALVONIA.TabPages.Remove(tabFicha2)


    End Sub
    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            Dim f As Control
            Dim c As Control
            Dim oResultado As Boolean = False

            ' Nothing is written or searched while a required field on the form is empty.
            If NetFunciones.fcnRequeridoYVacio(Me) = False Then
                ' Each child of a top-level control is handed to pdmCargarFltro, which inspects
                ' that child's own children, so filter fields are only found from three levels
                ' below the form downward.
                For Each f In Controls
                    For Each c In f.Controls
                        pdmCargarFltro(c)
                    Next
                Next
                My.Forms.frmExpedientes.dsFormExpedientes.Tables("filtro").AcceptChanges()
                ' What the search button runs: under Mono the other windows are disabled while this
                ' dialog is modal, and PerformClick does nothing on a disabled button.
                My.Forms.frmExpedientes.oButton_Click(Me, EventArgs.Empty)
                Me.Close()
            End If

        Catch ex As Exception
            ' On any exception the error is shown and Close is skipped, so the dialog stays open.
            My.Forms.frmDialogo.Mostrar("Error", "Error", ex)
        End Try


    End Sub

    ''' <summary>
    ''' Recursively turns every filled text box, combo box or ComboTree under co into a "filtro"
    ''' row.
    ''' </summary>
    Private Sub pdmCargarFltro(ByVal co As Control)
        Dim c As Control
        Dim cboBox As NetComponentes.NetComboBox
        Dim cboTree As DevComponents.DotNetBar.Controls.ComboTree
        Dim txtBox As NetComponentes.NetTextBox
        For Each c In co.Controls
            If TypeOf c Is NetComponentes.NetTextBox Then
                txtBox = c
                If txtBox.Text <> Trim("") Then
                    row = My.Forms.frmExpedientes.dsFormExpedientes.Tables("filtro").NewRow
                    ' Text boxes name their column as TablaNombre.TablaCampo and pass the typed
                    ' text.
                    row("nombre_campo") = txtBox.TablaNombre & "." & txtBox.TablaCampo
                    row("valor_campo") = txtBox.Text
                    row("tipo_campo") = "STRING"
                    ' The counter is bumped before each insert, so each row lands one position
                    ' after the previous one; InsertAt appends when the position exceeds the row
                    ' count.
                    oIndice += 1
                    My.Forms.frmExpedientes.dsFormExpedientes.Tables("filtro").Rows.InsertAt(row, oIndice)
                End If
            ElseIf TypeOf c Is NetComponentes.NetComboBox Then
                cboBox = c
                If cboBox.Text <> Trim("") Then

                    row = My.Forms.frmExpedientes.dsFormExpedientes.Tables("filtro").NewRow
                    ' Combo boxes filter on their SelectedValue, not on the displayed text.
                    row("nombre_campo") = cboBox.TablaNombre & "." & cboBox.ValueMember
                    row("valor_campo") = cboBox.SelectedValue
                    row("tipo_campo") = "INTEGER"
                    oIndice += 1
                    My.Forms.frmExpedientes.dsFormExpedientes.Tables("filtro").Rows.InsertAt(row, oIndice)
                End If
            ElseIf TypeOf c Is DevComponents.DotNetBar.Controls.ComboTree Then
                cboTree = c
                If cboTree.Text <> Trim("") Then

                    row = My.Forms.frmExpedientes.dsFormExpedientes.Tables("filtro").NewRow
                    ' The table prefix is fixed, so a ValueMember of "id_estado" gives
                    ' "EXPEDIENTES.id_estado".
                    row("nombre_campo") = "EXPEDIENTES" & "." & cboTree.ValueMember
                    row("valor_campo") = cboTree.SelectedValue
                    row("tipo_campo") = "INTEGER"
                    oIndice += 1
                    My.Forms.frmExpedientes.dsFormExpedientes.Tables("filtro").Rows.InsertAt(row, oIndice)
                End If
            Else
                ' Any other control is treated as a container and searched, so fields inside
                ' nested panels are reached.
                pdmCargarFltro(c) 'INVOCAMOS RECURSIVAMENTE
            End If
        Next
        My.Forms.frmExpedientes.dsFormExpedientes.Tables("filtro").AcceptChanges()

    End Sub
    Private Sub tabGeneral_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabGeneral.Click

    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.Text = "Filtro"
    End Sub

    Private Sub btnSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalir.Click

    End Sub

    Private Sub frmExpedientesFiltros_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' With no tabs, SelectedTab is Nothing and reading its Name below would throw.
        If My.Forms.mdiPrincipal.Tabs.TabPages.Count = 0 Then Exit Sub
        If Me.Name = My.Forms.mdiPrincipal.Tabs.SelectedTab.Name Then
            My.Forms.mdiPrincipal.Tabs.TabPages.Remove(My.Forms.mdiPrincipal.Tabs.SelectedTab)
        End If
    End Sub
#End Region

End Class
