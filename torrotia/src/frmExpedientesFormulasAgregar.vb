' Dialog that searches formula-by-group records and copies the selected ones into the parent
' formulas form. The constructor loads the search fields, wires the search button and configures
' the MySQL adapter. The search joins FORMULASPORGRUPO with FORMULAS and GRUPOSFORMULAS into the
' parent form's FORMULASPORGRUPO_BSQ table, which is shown in dgBase. Save turns each selected
' grid row into a new EXPEDIENTESDETALLESFORMULAS row and a NetFormula control stacked in the
' parent's Panel3. It relies on shared values oInsertaFila, oABM and oIndice set elsewhere.
Option Compare Text

Imports NetComponentes

Public Class frmExpedientesFormulasAgregar

    Private objParametros As New cseParametros
    Private objFormula As NetFormula
    Private objExpedientesFormulasAgregar As New cseExpedientesFormulasAgregar
    ''' <summary>
    ''' Vertical offset where the next NetFormula control is placed in the parent panel.
    ''' </summary>
    Private PosY As Int32

    Private Sub frmExpedientesFormulasAgregar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' oInsertaFila chooses between the insert and edit captions.
        If oInsertaFila = True Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
        End If

        ' Only the first tab stays visible.
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)

    End Sub

    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Fills txtBuscar with the searchable fields of FORMULASPORGRUPO; the chosen one becomes
        ' CodigoABuscar.
        Me.objParametros.pdmCargarOpcionesBusqueda(Me.txtBuscar, "FORMULASPORGRUPO")
        Me.Text = "Fórmulas / "
        AddHandler Me.txtBuscar.oButton.Click, AddressOf Me.oButton_Click

        ' The adapter must be configured here, before oButton_Click calls pdmConectar.
        Me.NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL


    End Sub

    Private Sub oButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' With no search field chosen, the user is told and no connection is opened.
            If Me.txtBuscar.CodigoABuscar = Nothing Then
                frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            Me.NetBDAdaptador.pdmConectar()
            ' A fresh builder per search keeps columns and joins from a previous search out of the
            ' new query.
            Me.NetBDStr = New NetComponentes.NetBDStr()
            Me.NetBDStr.fcnLimpiarListas()
            Me.NetBDStr.pdmBDSetValue("FORMULASPORGRUPO.ID_FORMULAPORGRUPO")
            Me.NetBDStr.pdmBDSetValue("FORMULASPORGRUPO.ID_GRUPOFORMULA")
            Me.NetBDStr.pdmBDSetValue("FORMULASPORGRUPO.ID_FORMULA")
            Me.NetBDStr.pdmBDSetValue("GRUPOSFORMULAS.DESCRIPCION AS GRUPOFORMULA")
            Me.NetBDStr.pdmBDSetValue("FORMULAS.DESCRIPCION")
            Me.NetBDStr.pdmBDSetValue("FORMULAS.FORMULA")
            Me.NetBDStr.pdmBDSetValue("FORMULAS.VARIABLES")

            ' The two join keys, the two joined tables and the two ON entries are listed in
            ' matching order, so FORMULASPORGRUPO appears twice.
            Me.NetBDStr.pdmBDSetJoin("ID_FORMULA")
            Me.NetBDStr.pdmBDSetJoin("ID_GRUPOFORMULA")
            Me.NetBDStr.pdmBDSetTablasJoin("FORMULAS")
            Me.NetBDStr.pdmBDSetTablasJoin("GRUPOSFORMULAS")
            Me.NetBDStr.pdmBDSetTablasOn("FORMULASPORGRUPO")
            Me.NetBDStr.pdmBDSetTablasOn("FORMULASPORGRUPO")

            ' Wrapping the text in % makes a contains match; empty text matches every non-null
            ' value.
            Me.NetBDStr.pdmBDSetWhere(Me.txtBuscar.CodigoABuscar, "LIKE", "%" + Me.txtBuscar.oTextBox.Text + "%")
            ' The table is cleared so the results replace the previous search rather than adding
            ' to it.
            frmExpedientesFormulas.dsFormExpedientesFormulas.Tables("FORMULASPORGRUPO_BSQ").Clear()
            Me.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(Me.NetBDStr.fcnBDCrearSelectJoinSql("FORMULASPORGRUPO"), Me.NetBDStr, frmExpedientesFormulas.dsFormExpedientesFormulas.Tables("FORMULASPORGRUPO_BSQ"))
            Me.dgBase.DataSource = frmExpedientesFormulas.dsFormExpedientesFormulas.Tables("FORMULASPORGRUPO_BSQ")

            ' The first result is selected and made current; with no results only the caption is
            ' reset.
            If Me.dgBase.RowCount > 0 Then
                Me.dgBase.Rows(0).Selected = True
                Me.dgBase.CurrentCell = Me.dgBase.Rows(0).Cells("ID_FORMULAPORGRUPO")
            Else
                Me.Text = "Fórmulas / "
            End If

            objExpedientesFormulasAgregar.pdmColumnas(Me.dgBase)
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
            ' The connection is also closed when the search fails.
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try


    End Sub

    Private Sub btnGuardar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try
            If objParametros.fcnRequeridoYVacio(Me) = True Then
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
                Exit Sub
            End If

            Dim oId_expedientedetalleformula As Int32

            ' Every selected row is added, so several formulas can be added in one save.
            For i As Int32 = 0 To dgBase.Rows.Count - 1

                If dgBase.Rows(i).Selected = True Then

                    ' Recomputed for each row as the total height of every formula already listed,
                    ' including those added earlier in this loop. For example, two controls of
                    ' height 200 give PosY = 400.
                    PosY = 0
                    For Each NetFormula As NetFormula In frmExpedientesFormulas.objListaFormulas
                        PosY = PosY + NetFormula.Height
                    Next

                    Dim row As Data.DataRow
                    row = frmExpedientesFormulas.dsFormExpedientesFormulas.Tables("EXPEDIENTESDETALLESFORMULAS").NewRow()

                    ' The random id in 9000000–9999999 is shared by the data row and the control's
                    ' name and text.
                    oId_expedientedetalleformula = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
                    row("id_expedientedetalleformula") = oId_expedientedetalleformula
                    ' Links the new detail to the row currently chosen in the parent form's grid.
                    row("id_expedienteformula") = objParametros.fcnDevolverID(frmExpedientesFormulas.dgBase, "id_expedienteformula")
                    row("descripcion") = Me.dgBase.Rows(i).Cells.Item("descripcion").Value
                    row("formula") = Me.dgBase.Rows(i).Cells.Item("formula").Value
                    row("variables") = Me.dgBase.Rows(i).Cells.Item("variables").Value
                    row("abm") = oABM
                    ' Each selected row is inserted at the same oIndice, so later rows end up
                    ' before earlier ones.
                    frmExpedientesFormulas.dsFormExpedientesFormulas.Tables("EXPEDIENTESDETALLESFORMULAS").Rows.InsertAt(row, oIndice)

                    Me.objFormula = New NetFormula
                    With Me.objFormula

                        .Location = New System.Drawing.Point(1, PosY)
                        .Size = New System.Drawing.Size(500, 200)
                        .Visible = True
                        .Name = oId_expedientedetalleformula.ToString
                        .Text = oId_expedientedetalleformula.ToString
                        .tbFormula.Text = oId_expedientedetalleformula.ToString
                        .txtDescripcion.Text = Me.dgBase.Rows(i).Cells.Item("descripcion").Value.ToString
                        .txtFormula.Text = Me.dgBase.Rows(i).Cells.Item("formula").Value.ToString
                        .pdmCrearControles(Me.dgBase.Rows(i).Cells.Item("variables").Value.ToString)

                    End With
                    ' Adding the control to the list makes the next PosY calculation include its
                    ' height.
                    frmExpedientesFormulas.objListaFormulas.Add(Me.objFormula)
                    With frmExpedientesFormulas.Panel3.Controls
                        .Add(Me.objFormula)
                    End With


                End If

            Next

            ' Commits the inserted rows so their RowState becomes Unchanged. The abm column still
            ' holds the oABM value.
            frmExpedientesFormulas.dsFormExpedientesFormulas.Tables("EXPEDIENTESDETALLESFORMULAS").AcceptChanges()
            ' The dialog closes only if every row was added without an exception.
            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub


End Class
