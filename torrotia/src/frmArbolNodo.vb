' Inserts or edits a row of the "fuentes" table in frmArbol's dataset, with oInsertaFila choosing
' the mode when the form opens. Load fills the title and ABM letter from the shared row, and
' Guardar writes them back and redraws the tree.
Option Compare Text
Public Class frmArbolNodo
    'Variables Propias
    Private objParametros As New cseParametros
    Private NetBDStr As NetComponentes.NetBDStr


    Private Sub frmArbolNodo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If oInsertaFila Then
            Me.Text = " ** Insertar registro ** "
        Else
            Me.Text = " ** Editar registro ** "
            txtTitulo.Text = row("descripcion").ToString
            oABM = objParametros.fcnDevolverLetraABM(row("abm").ToString)
        End If
        TabVALVONIA.TabPages.Remove(tabFicha2)
    End Sub


    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        ' Stops before any change to the row if a required control is empty.
        If NetFunciones.fcnRequeridoYVacio(Me) Then Exit Sub
        If oInsertaFila Then
            row = frmArbol.dsFormFuentes.Tables("fuentes").NewRow
            ' New ids are drawn from the range 9000000 to 9999999.
            row("id_fuente") = NetFunciones.fcnNumeroAleatorio(9000000, 9999999)
            row("id_subfuentede") = oIndice
        End If
        row("descripcion") = txtTitulo.Text
        row("abm") = oABM
        If oInsertaFila Then
            frmArbol.dsFormFuentes.Tables("fuentes").Rows.InsertAt(row, oIndice)
        End If
        ' Commits the edits in the dataset before frmArbol rebuilds its tree from it.
        frmArbol.dsFormFuentes.Tables("fuentes").AcceptChanges()
        frmArbol.pdmCargarTreeView()
        Me.Close()
    End Sub

End Class
