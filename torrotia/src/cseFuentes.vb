' Hides internal columns and sets display headers on the three grids of the sources form, finding
' them by name among nested containers. pdmDataGridColumnas walks the form's children and
' grandchildren and hands each grandchild to pdmColumnasNombres, which searches that control's
' descendants recursively. Option Compare Text makes the grid-name Select Case ignore case.
Option Compare Text

Public Class cseFuentes

    Public Sub pdmDataGridColumnas(ByVal oForm As Form)
        Dim bError As Boolean = False

        ' Only grandchildren of the form are passed on, and pdmColumnasNombres looks at their
        ' children, so a grid must sit at least three levels below the form to be found.
        For Each c As Control In oForm.Controls
            For Each co As Control In c.Controls
                pdmColumnasNombres(co)
            Next
        Next
    End Sub


    Protected Friend Sub pdmColumnasNombres(ByVal co As Control)
        ' The collection is read from the parameter before the loop reuses co as its variable, so
        ' this walks the children of the control that was passed in.
        For Each co In co.Controls
            If TypeOf co Is DataGridView Then
                With CType(co, DataGridView)
                    ' Grids with other names are left untouched and their children are not
                    ' searched. Each listed column must exist in a matching grid, or the access
                    ' fails.
                    Select Case .Name
                        Case "dgBase"
                            With CType(co, DataGridView)
                                .Columns("ID_SUBFUENTEDE").Visible = False
                                .Columns("AUD_FEC_MODIF").Visible = False
                                .Columns("ABM").Visible = False
                                .Columns("ID_FUENTE").HeaderText = "ID"
                                .Columns("DESCRIPCION").HeaderText = "Descripción"
                            End With
                        Case "dgTextos"
                            With CType(co, DataGridView)
                                .Columns("ID_FUENTE").Visible = False
                                .Columns("TEXTO").Visible = False
                                .Columns("AUTOR").Visible = False
                                .Columns("FALLOS").Visible = False
                                .Columns("ACTIVO").Visible = False
                                .Columns("AUD_FEC_MODIF").Visible = False
                                .Columns("ABM").Visible = False

                                .Columns("ID_FUENTETEXTO").HeaderText = "ID"
                                .Columns("TITULO").HeaderText = "Titulo"
                                .Columns("FECHA").HeaderText = "Fecha"
                            End With
                        Case "dgAdjuntos"
                            With CType(co, DataGridView)
                                .Columns("ID_FUENTE").Visible = False
                                .Columns("ID_FUENTETEXTO").Visible = False
                                .Columns("PATH_ARCHIVO").Visible = False
                                .Columns("PATH_ARCHIVO_ORIGINAL").Visible = False
                                .Columns("PATH_ARCHIVO_MODIFICADO").Visible = False
                                .Columns("ABM").Visible = False

                                .Columns("ID_FUENTEADJUNTO").HeaderText = "ID"
                                .Columns("DESCRIPCION").HeaderText = "Descripción"
                                .Columns("TAMANO").HeaderText = "Tamaño"
                            End With
                    End Select
                End With
            Else
                pdmColumnasNombres(co)
            End If
        Next co
    End Sub

End Class
