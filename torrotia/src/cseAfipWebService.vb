''' <summary>
''' Hides the URL, certificate, private key and audit columns of an AFIP web service grid and
''' relabels two headers; every column named must already exist.
''' </summary>
Public Class cseAfipWebService

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("URLWSAA").Visible = False
            .Columns("URLWSWW").Visible = False
            .Columns("ARCHIVO_CERTIFICADO").Visible = False
            .Columns("ARCHIVO_CLAVEPRIVADA").Visible = False
            .Columns("AUD_FEC_MODIF").Visible = False

            .Columns("ID_AFIPWEBSERVICE").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub

End Class
