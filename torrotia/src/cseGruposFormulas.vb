' Sets columns and headers on the dgBase and dgFormulas grids of a form, finding them by name
' among nested containers as cseFuentes does. It also empties the FORMULASPORGRUPO table of the
' default frmGruposFormulas form and then rebinds that form's dgFormulas grid to it.
Option Compare Text

Public Class cseGruposFormulas

    Public Sub pdmDataGridColumnas(ByVal oForm As Form)
        Dim bError As Boolean = False

        For Each c As Control In oForm.Controls
            ' Only grandchildren of the form are searched below, so the grids must sit at least
            ' three levels deep.
            For Each co As Control In c.Controls
                pdmColumnasNombres(co)
            Next
        Next
    End Sub

    Protected Friend Sub pdmColumnasNombres(ByVal co As Control)


        For Each co In co.Controls
            If TypeOf co Is DataGridView Then

                With CType(co, DataGridView)
                    ' Option Compare Text makes this name match ignore case. Other grids are
                    ' skipped without searching their children.
                    Select Case .Name
                        Case "dgBase"
                            With CType(co, DataGridView)
                                .Columns("AUD_FEC_MODIF").Visible = False
                                .Columns("ID_GRUPOFORMULA").HeaderText = "ID"
                                .Columns("DESCRIPCION").HeaderText = "Descripción"
                            End With
                        Case "dgFormulas"
                            With CType(co, DataGridView)
                                .Columns("ID_FORMULAPORGRUPO").Visible = False
                                .Columns("ID_GRUPOFORMULA").Visible = False
                                .Columns("ABM").Visible = False
                                .Columns("ID_FORMULA").HeaderText = "ID"
                                .Columns("FORMULA").HeaderText = "Formula"
                                .Columns("FORMULA_DESCRIPCION").HeaderText = "Descripción"
                            End With
                    End Select
                End With
            Else
                pdmColumnasNombres(co)
            End If
        Next co
    End Sub

    ''' <summary>
    ''' This works on the default frmGruposFormulas instance, not on any other open copy of that
    ''' form.
    ''' </summary>
    Protected Friend Sub pdmColumnasLimpiar()

        frmGruposFormulas.dsFormGruposFormulas.Tables("FORMULASPORGRUPO").Clear()
        CType(frmGruposFormulas.dgFormulas, DataGridView).DataSource = frmGruposFormulas.dsFormGruposFormulas.Tables("FORMULASPORGRUPO")

    End Sub

End Class
