Option Compare Text

Partial Public Class frmFuentesTextos
    Private objParametros As New cseParametros

    ''' <summary>
    ''' Fills the controls from row only when editing, so oInsertaFila and row must be set before
    ''' the form loads; an exception in any step is shown in a dialog instead of closing the form.
    ''' </summary>
    Private Sub frmFuentesTextos_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            If oInsertaFila Then
                Me.Text = " ** Insertar registro ** "
            Else
                Me.Text = " ** Editar registro ** "
                timeFecha.Value = row("fecha")
                txtTitulo.Text = row("titulo").ToString
                txtTexto.Text = row("texto").ToString
                txtFallos.Text = row("fallos").ToString
                txtAutor.Text = row("autor").ToString

                ' Only "S" or "N" changes the checkbox; any other value leaves it as it was.
                If row("activo").ToString = "S" Then
                    chekActivo.Checked = True
                ElseIf row("activo").ToString = "N" Then
                    chekActivo.Checked = False
                End If

            End If
            'Ocultamos el formulario de opciones por ahora
            Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Try

            ' When the check returns True, nothing is written and the form stays open.
            If NetFunciones.fcnRequeridoYVacio(Me) Then Exit Sub

            If oInsertaFila Then
                row = frmFuentes.dsFormFuentes.Tables("fuentestextos").NewRow
                row("id_fuente") = frmFuentes.oId_Fuente
                ' The new key is a random number from 9000000 to 9999999.
                row("id_fuentetexto") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
            End If

                ' The date is stored as dd/MM/yyyy text, matching the "S"/"N" text used for
                ' activo.
                row("fecha") = Format(timeFecha.Value, "dd/MM/yyyy")
                row("activo") = IIf(chekActivo.Checked, "S", "N")
                row("titulo") = txtTitulo.Text
                row("autor") = txtAutor.Text
                row("texto") = txtTexto.Text
                row("fallos") = txtFallos.Text
                row("abm") = Me.oABM

                ' Only a new row is inserted, at position oIndice; an edited row is already in the
                ' table.
                If oInsertaFila Then frmFuentes.dsFormFuentes.Tables("fuentestextos").Rows.InsertAt(row, oIndice)
                ' AcceptChanges marks the table's rows as unchanged.
                frmFuentes.dsFormFuentes.Tables("fuentestextos").AcceptChanges()
                frmFuentes.pdmCargarTexto()
                Me.Close()

        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub
End Class
