Option Compare Text

''' <summary>
''' Configures the people form's grids and resets its data; both methods work on controls reached
''' through the form rather than on stored state.
''' </summary>
Public Class csePersonas


    ''' <summary>
    ''' Starts the column setup from each control two levels below the form; the recursive method
    ''' then handles their descendants, not the two outer levels themselves.
    ''' </summary>
    Public Sub pdmDataGridColumnas(ByVal oForm As System.Windows.Forms.Form)

        For Each row1 As Windows.Forms.Control In oForm.Controls
            For Each row2 As Windows.Forms.Control In row1.Controls   '1º objeto
                pdmColumnasNombres(row2)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Walks the children of the given control depth-first. Each grid whose Name matches one of the
    ''' three known names gets its internal columns hidden and readable headers set; grids with
    ''' other names are left unchanged.
    ''' </summary>
    Protected Friend Sub pdmColumnasNombres(ByVal co As Control)

        Dim oDataGridView As DataGridView
        For Each co In co.Controls
            If TypeOf co Is DataGridView Then

                oDataGridView = co
                Select Case oDataGridView.Name
                    Case "dgBase"
                        With oDataGridView
                            ' Each name must exist as a column of the bound table, because a
                            ' missing name makes the property assignment throw. Columns added to
                            ' or removed from the query need matching changes here.
                            .Columns("ES_CLIENTE").Visible = False
                            .Columns("DIRECCION").Visible = False
                            .Columns("CODIGOPOSTAL").Visible = False
                            .Columns("FAX").Visible = False
                            .Columns("FECHANACIMIENTO").Visible = False
                            .Columns("ID_PAIS").Visible = False
                            .Columns("ID_TIPODOCUMENTO").Visible = False
                            .Columns("NRODOCUMENTO").Visible = False
                            .Columns("ID_ESTADOCIVIL").Visible = False
                            .Columns("TIPOPERSONA").Visible = False
                            .Columns("NOMBREPADRE").Visible = False
                            .Columns("NOMBREMADRE").Visible = False
                            .Columns("NOMBRECONYUGE").Visible = False
                            .Columns("SEXO").Visible = False
                            .Columns("ID_PROFESION").Visible = False
                            .Columns("ID_RELACIONLABORAL").Visible = False
                            .Columns("EMPRESA").Visible = False
                            .Columns("LABORALCUIT").Visible = False
                            .Columns("LABORALINGRESOSBRUTOS").Visible = False
                            .Columns("LOCALIDAD").Visible = False
                            .Columns("CIUDAD").Visible = False
                            .Columns("ID_PROVINCIA").Visible = False
                            .Columns("MATRICULA_PROFESIONAL").Visible = False
                            .Columns("AUD_FEC_MODIF").Visible = False
                            .Columns("PROVINCIA").Visible = False
                            .Columns("ID_TIPORESPONSABLE").Visible = False
                            .Columns("TIPORESPONSABLE").Visible = False
                            .Columns("TIPODOCUMENTO").Visible = False
                            .Columns("REGIMEN").Visible = False
                            .Columns("NRO_BENEFICIARIO").Visible = False
                            .Columns("OBSERVACIONES").Visible = False
                            ' Only these five columns stay visible with custom headers; any other
                            ' column not hidden above keeps its own name as header.
                            .Columns("ID_PERSONA").HeaderText = "ID"
                            .Columns("NOMBRE").HeaderText = "Nombre"
                            .Columns("TELEFONO").HeaderText = "Teléfono"
                            .Columns("TELEFONOADICIONAL").HeaderText = "Tel. adicional"
                            .Columns("MAIL").HeaderText = "Mail"
                        End With
                    ' This grid is bound to attachment file paths; only the description and file
                    ' path remain visible.
                    Case "dgAdjuntos"   'archivos adjuntos rutas
                        With oDataGridView
                            .Columns("ID_DATOADJUNTO").Visible = False
                            .Columns("ID_PERSONA").Visible = False
                            .Columns("PATH_ARCHIVO_ORIGINAL").Visible = False
                            .Columns("ABM").Visible = False
                            .Columns("PATH_ARCHIVO_MODIFICADO").Visible = False
                            .Columns("DESCRIPCION").HeaderText = "Descripción"
                            .Columns("PATH_ARCHIVO").HeaderText = "Archivo"
                        End With
                    ' This grid is bound to stored binary attachments; only the name, file type
                    ' and size remain visible.
                    Case "dgAdjuntosBlob"   'archivos adjuntos en blob
                        With oDataGridView
                            .Columns("ID_DATOADJUNTOBLOB").Visible = False
                            .Columns("ID_PERSONA").Visible = False
                            .Columns("DESCRIPCION").Visible = False
                            .Columns("ARCHIVOBLOB").Visible = False
                            .Columns("MAR_SELECCIONADO").Visible = False
                            .Columns("PAGESETTING").Visible = False
                            .Columns("ABM").Visible = False
                            .Columns("NOMBRE").HeaderText = "Nombre"
                            .Columns("TIPO_ARCHIVO").HeaderText = "Tipo archivo"
                            .Columns("TAMANO").HeaderText = "Tamaño"
                        End With

                End Select
            Else
                ' Controls that are not grids are searched further, so grids inside nested
                ' containers are found.
                pdmColumnasNombres(co)
            End If
        Next
        Return
    End Sub

    ''' <summary>
    ''' Empties the form's four tables and rebinds the three grids and the expedientes control to
    ''' them. The form is left with no records but keeps its column layout.
    ''' </summary>
    Protected Friend Sub pdmColumnasLimpiar()
        frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOS").Clear()
        frmPersonas.dsFormPersonas.Tables("PERSONAS").Clear()
        frmPersonas.dsFormPersonas.Tables("EXPEDIENTESPERSONAS").Clear()
        frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOSBLOB").Clear()
        ' Rebinding can regenerate the grid columns, which would undo the hidden columns and
        ' headers; that is why the layout is applied again right after.
        frmPersonas.dgAdjuntos.DataSource = frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOS")
        frmPersonas.dgBase.DataSource = frmPersonas.dsFormPersonas.Tables("PERSONAS")
        'dgAdjuntosBlob
        frmPersonas.dgAdjuntosBlob.DataSource = frmPersonas.dsFormPersonas.Tables("DATOSADJUNTOSBLOB")
        ' Walks the children of the container that holds dgAdjuntos, so only grids inside that
        ' container get their layout reapplied.
        pdmColumnasNombres(frmPersonas.dgAdjuntos.Parent)

        'AIEXPEDIENTES
        frmPersonas.devExpedientes.DataSource = frmPersonas.dsFormPersonas.Tables("EXPEDIENTESPERSONAS")
        ' Each entry shows its id_expediente and autos values and returns id_expediente as its
        ' value. Entries are grouped by tipoparte.
        frmPersonas.devExpedientes.DisplayMembers = "id_expediente,autos"
        frmPersonas.devExpedientes.ValueMember = "id_expediente"
        frmPersonas.devExpedientes.GroupingMembers = "tipoparte"

    End Sub



End Class
