' Sets up a grid of case states for display by hiding the audit and active columns and giving
' readable headers to the ID and description columns.
Option Compare Text
Option Explicit On
Option Strict On
Imports MySql.Data.MySqlClient
Imports torrotia.tblTablasInternas

Public Class cseEstadosExpedientes

#Region "Propiedades"
    Private strSql As String
#End Region

#Region "Funciones de Datos"
#End Region

#Region "Métodos"
    ''' <summary>
    ''' The grid must already be bound to data that holds all four column names.
    ''' </summary>
    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("ACTIVO").Visible = False
            .Columns("ID_ESTADO").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub
#End Region

End Class
