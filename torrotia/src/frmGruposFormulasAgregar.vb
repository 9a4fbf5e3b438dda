' Lets the user search formulas and add the chosen ones to a group held in the dataset of
' frmGruposFormulas. The constructor loads the search options, wires the search button and sets
' the OleDb connection. A search fills that dataset's FORMULAS_BSQ table and binds it to dgBase.
' Saving copies each selected grid row into FORMULASPORGRUPO and then closes the form. Option
' Compare Text makes string comparisons in this file case-insensitive.
Option Compare Text

Public Class frmGruposFormulasAgregar
Dim objParametros As New cseParametros
Dim objGruposFormulasAgregar As New cseGruposFormulasAgregar

    Private Sub frmGruposFormulasAgregar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If oInsertaFila = True Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
        End If

        ' The second tab is removed on every load, so only the first tab is shown.
        Me.TabVALVONIA.TabPages.Remove(tabFicha2)

    End Sub

    Public Sub New()

        InitializeComponent()

        objParametros.pdmCargarOpcionesBusqueda(txtBuscar, "FORMULAS")

        Me.Text = "Fórmulas / "


        ' The button inside txtBuscar gets a handler in code, since it is not a control of this
        ' form that can use Handles.
        AddHandler txtBuscar.oButton.Click, AddressOf Me.oButton_Click

        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.Oledb


    End Sub

    Private Sub oButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        If txtBuscar.CodigoABuscar = Nothing Then
    frmDialogo.Mostrar("Torrotia - Búsqueda", "Búsqueda", "Debe seleccionar una opción de búsqueda..", "Seleccione el campo por el que quiere realizar la búsqueda.", frmDialogo.Identificador.iInformacion)
            Exit Sub
        End If

        NetBDAdaptador.pdmConectar()

        Try

        NetBDStr = New NetComponentes.NetBDStr

        NetBDStr.fcnLimpiarListas()

        NetBDStr.pdmBDSetValue("FORMULAS.ID_FORMULA")
        NetBDStr.pdmBDSetValue("FORMULAS.DESCRIPCION")
        NetBDStr.pdmBDSetValue("FORMULAS.FORMULA")
        NetBDStr.pdmBDSetValue("FORMULAS.VARIABLES")

        ' The text is wrapped in % so it matches anywhere in the chosen field; for example "iva"
        ' becomes "%iva%", and empty text matches every row.
        NetBDStr.pdmBDSetWhere(txtBuscar.CodigoABuscar, "LIKE", "%" & txtBuscar.oTextBox.Text & "%")

        ' Old results are cleared first so they don't mix with the new ones.
        frmGruposFormulas.dsFormGruposFormulas.Tables("FORMULAS_BSQ").Clear()

        NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("FORMULAS"), NetBDStr, frmGruposFormulas.dsFormGruposFormulas.Tables("FORMULAS_BSQ"))

        dgBase.DataSource = frmGruposFormulas.dsFormGruposFormulas.Tables("FORMULAS_BSQ")

        If dgBase.RowCount > 0 Then
            dgBase.Rows(0).Selected = True
            dgBase.CurrentCell = dgBase.Rows(0).Cells("ID_FORMULA")
        Else
            Me.Text = "Fórmulas / "
        End If

        objGruposFormulasAgregar.pdmColumnas(dgBase)

        Catch ex As Exception

            frmDialogo.Mostrar("Error", "Error", ex)

        Finally

        ' This runs in Finally, so the connection is closed even when the query fails.
        NetBDAdaptador.BDAdaptador.pdmCerrar()

        End Try

    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Try

            ' The save stops if any required control on the form is empty.
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then
                Exit Sub
            End If

            Dim i As Integer

            For i = 0 To dgBase.Rows.Count - 1

                If dgBase.Rows(i).Selected = True Then

                    Dim row As DataRow
                    row = frmGruposFormulas.dsFormGruposFormulas.Tables("FORMULASPORGRUPO").NewRow

                    ' The new key is a random number from 9000000 to 9999999.
                    row("id_formulaporgrupo") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)

                    ' The group ID comes from the current row of the grid in frmGruposFormulas.
                    row("id_grupoformula") = objParametros.fcnDevolverID(frmGruposFormulas.dgBase, "id_grupoformula")

                    row("id_formula") = dgBase.Rows(i).Cells("id_formula").Value
                    row("formula_descripcion") = dgBase.Rows(i).Cells("descripcion").Value
                    row("formula") = dgBase.Rows(i).Cells("formula").Value

                    row("abm") = oABM

                    ' Every selected row is inserted at the same index oIndice, so the rows added
                    ' end up in reverse grid order.
                    frmGruposFormulas.dsFormGruposFormulas.Tables("FORMULASPORGRUPO").Rows.InsertAt(row, oIndice)

                End If

            Next

            ' AcceptChanges marks all rows in the table as Unchanged.
            frmGruposFormulas.dsFormGruposFormulas.Tables("FORMULASPORGRUPO").AcceptChanges()

            Me.Close()


        Catch ex As Exception

            frmDialogo.Mostrar("Error", "Error", ex)

        End Try


    End Sub

End Class
