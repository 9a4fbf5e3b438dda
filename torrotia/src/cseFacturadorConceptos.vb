' Sets column visibility, header text and alignment for the concept-billing grids by walking a
' control tree and configuring each DataGridView it finds by name. Option Compare Text makes the
' grid names in the Select Case match regardless of letter case.
Option Compare Text

Imports torrotia.tblTablasInternas
Imports NetComponentes

Public Class cseFacturadorConceptos

    ''' <summary>
    ''' Recursive. Called with a form or container, it visits each child control: grids named
    ''' dgExpedientes, dgConceptosExpedientes or dgBase get their layout, grids with any other name
    ''' are left as they are, and every non-grid child is searched in turn, so grids nested in
    ''' panels or tabs are reached. Each configured grid must already have its columns, because a
    ''' missing column name makes Columns return Nothing and the assignment throws; call this after
    ''' the grids are bound.
    ''' </summary>
    Protected Friend Sub pdmColumnasNombres(ByVal co As Control)
        ' Each direct child of the container is taken once, in the order of the Controls
        ' collection.
        For Each co In co.Controls
            If TypeOf co Is Windows.Forms.DataGridView Then
                Dim mcoDatagridView As Windows.Forms.DataGridView = CType(co, Windows.Forms.DataGridView)
                ' Matching uses the control's Name, not its data source, so renaming a grid in the
                ' designer takes it out of this layout.
                Select Case mcoDatagridView.Name
                    Case "dgExpedientes"
                        ' Case-file grid: internal ids, dates, audit, location and access fields
                        ' are hidden, leaving the id, autos, process, type, state and user columns
                        ' with readable headers.
                        With mcoDatagridView
                            .Columns("SECCION").Visible = False
                            .Columns("NUMERO").Visible = False
                            .Columns("FICHERO").Visible = False
                            .Columns("CARPETA").Visible = False
                            .Columns("OBSERVACIONES").Visible = False
                            .Columns("FECHA_INICIO").Visible = False
                            .Columns("FECHA_FIN").Visible = False
                            .Columns("OBSUBICACION").Visible = False
                            .Columns("ID_TIPOPROCESO").Visible = False
                            .Columns("ID_USUARIO").Visible = False
                            .Columns("AUD_FEC_MODIF").Visible = False
                            .Columns("ID_TIPOEXPEDIENTE").Visible = False
                            .Columns("ID_ESTADO").Visible = False
                            .Columns("ACCESO").Visible = False
                            .Columns("ID_EXPEDIENTE").HeaderText = "ID"
                            .Columns("AUTOS").HeaderText = "Autos"
                            .Columns("TIPOPROCESO").HeaderText = "Proceso"
                            .Columns("TIPOEXPEDIENTE").HeaderText = "Tipo"
                            .Columns("ESTADO").HeaderText = "Estado"
                            .Columns("NOMBRE_APELLIDO").HeaderText = "Usuario"

                        End With

                    ' Concepts attached to a case file: ids, alícuota and per-unit amounts are
                    ' hidden, and quantity, unit price, per-quantity discount and net with VAT are
                    ' shown right-aligned. This is close to the layout in
                    ' cseFacturador.pdmColumnas, except that the alícuota percentage and the group
                    ' are hidden here.
                    Case "dgConceptosExpedientes"
                        With mcoDatagridView
                            .Columns("ID_EXPEDIENTE").Visible = False
                            .Columns("ESTADO").Visible = False
                            .Columns("ID_COMPROBANTEEMITIDO").Visible = False
                            .Columns("ID_CONCEPTO").Visible = False
                            .Columns("ID_GRUPOCONCEPTO").Visible = False
                            .Columns("ID_TIPOCONCEPTO").Visible = False
                            .Columns("GRUPO").Visible = False
                            .Columns("TIPO").Visible = False
                            .Columns("ID_TIPOMONEDA").Visible = False
                            .Columns("OBSERVACIONES").Visible = False
                            .Columns("IMP_DESCUENTO").Visible = False
                            .Columns("IMP_ALICUOTAXCANTIDAD").Visible = False
                            .Columns("POR_DESCUENTO").Visible = False
                            .Columns("IMP_NETO").Visible = False
                            .Columns("ABM").Visible = False
                            .Columns("ID_TIPOALICUOTA").Visible = False
                            .Columns("POR_ALICUOTA").Visible = False
                            .Columns("IMP_NETOXCANTIDAD").Visible = False
                            .Columns("GRUPO").Visible = False
                            ' ID_EXPEDIENTECONCEPTO, the row's own key, is the ID the user sees,
                            ' while the concept and case-file ids stay hidden.
                            .Columns("ID_EXPEDIENTECONCEPTO").HeaderText = "ID"
                            .Columns("DESCRIPCION").HeaderText = "Descripción"
                            ' TIPO was hidden above; its header is still set, so it carries a
                            ' label if it is made visible later.
                            .Columns("TIPO").HeaderText = "Tipo"
                            .Columns("CANTIDAD").HeaderText = "Cantidad"
                            .Columns("CANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_UNITARIO").HeaderText = "Imp. Unitario"
                            .Columns("IMP_UNITARIO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_DESCUENTOXCANTIDAD").HeaderText = "Imp. Descuento"
                            .Columns("IMP_DESCUENTOXCANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_NETOCONIVAXCANTIDAD").HeaderText = "Imp. Neto"
                            .Columns("IMP_NETOCONIVAXCANTIDAD").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End With

                    ' Catalogue of base concepts: currency, unit, active flag and calculation
                    ' settings are hidden, and id, description, type, unit amount, alícuota
                    ' percentage and amount with VAT remain.
                    Case "dgBase"
                        With mcoDatagridView
                            .Columns("ID_GRUPOCONCEPTO").Visible = False
                            .Columns("ID_TIPOCONCEPTO").Visible = False
                            .Columns("ID_TIPOMONEDA").Visible = False
                            .Columns("ACTIVO").Visible = False
                            .Columns("SIMBOLO").Visible = False
                            .Columns("TIPOMONEDA").Visible = False
                            .Columns("CANT_UNIDADES").Visible = False
                            .Columns("ID_TIPOUNIDAD").Visible = False
                            .Columns("TIPOUNIDAD").Visible = False
                            .Columns("VALOR").Visible = False
                            .Columns("USA_IMPORTECALCULADO").Visible = False
                            .Columns("ID_TIPOALICUOTA").Visible = False
                            .Columns("GRUPO").Visible = False
                            .Columns("ID_CONCEPTO").HeaderText = "ID"
                            .Columns("DESCRIPCION").HeaderText = "Descripción"
                            .Columns("TIPO").HeaderText = "Tipo"
                            ' Here IMP_UNITARIO is labelled simply Importe, next to the separate
                            ' amount-with-VAT column.
                            .Columns("IMP_UNITARIO").HeaderText = "Importe"
                            .Columns("IMP_UNITARIO").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("POR_ALICUOTA").HeaderText = "% Alicuota"
                            .Columns("POR_ALICUOTA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                            .Columns("IMP_UNITARIO_CONIVA").HeaderText = "Imp. con IVA"
                            .Columns("IMP_UNITARIO_CONIVA").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        End With

                End Select
            Else
                ' Any control that is not a grid is treated as a container and searched
                ' recursively; a control with no children ends that branch at once.
                pdmColumnasNombres(co)
            End If
        Next
    End Sub


End Class
