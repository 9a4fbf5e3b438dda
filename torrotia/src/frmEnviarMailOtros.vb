Option Compare Text

Public Class frmEnviarMailOtros

    Private Sub frmEnviarMailOtros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the first tab page stays visible, because the second page is removed from the tab
        ' control each time the form loads.
        Me.TabVALVONIA.TabPages.Remove(tabFicha2)
        Me.Text = "Enviar mail / "
    End Sub

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' Collects the addresses accepted during this click, so the duplicate check can also catch
        ' repeats within the same input.
        Dim lstAux As New List(Of String)
        Try
            Dim aryString() As String = Split(Me.txtMail.Text, ",")
            For Each mail As String In aryString
                Dim agregar As Boolean = True
                ' An invalid address only shows an error; the loop continues, so valid ones are
                ' still added and the form closes.
                If NetFunciones.fcnValidarMail(mail.Trim) = True Then
                    ' Skips an address already in the recipient list; Option Compare Text makes
                    ' these comparisons ignore case.
                    For Each itm In frmEnviarMail.lstPara.Items
                        If mail.Trim = itm.ToString Then
                            agregar = False
                        End If
                    Next
                    For Each aux As String In lstAux
                        If mail.Trim = aux Then
                            agregar = False
                        End If
                    Next
                    If agregar = True Then
                        lstAux.Add(mail.Trim)
                    End If
                Else
                    frmDialogo.Mostrar("Error", "Error", "El mail: " & mail & " esta mal escrito", "El mail: " & mail & " esta mal escrito", frmDialogo.Identificador.iError)
                End If
            Next
            ' Adding waits until all input is checked, so an exception leaves the list unchanged.
            For Each mail As String In lstAux
                frmEnviarMail.lstPara.Items.Add(mail.Trim)
            Next
            ' The form closes only when no exception is raised; otherwise the error dialog appears
            ' and the form stays open.
            Me.Close()
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub

End Class
