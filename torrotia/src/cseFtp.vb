' Reads FTP server settings from MySQL and lists a server's files. fcnListarArchivosFTP takes its
' address, user and password from the row fcnDatosFTP returns, passing the stored clave through
' DesEncriptarCadena, and sends a name-list request. fcnDatosFTP relies on the connection settings
' the constructor puts on NetBDAdaptador. pdmColumnas hides the address and credential columns in
' a grid.
Option Compare Text

Imports System
Imports System.Net
Imports System.IO
Imports MySql.Data.MySqlClient
Imports NetComponentes
Public Class cseFtp

    Private NetBDStr As NetBDStr
    Private dsConfiguracion As New dsConfiguracion
    Private NetBDAdaptador As New NetBDAdaptador
    Private objNetEncryptador As New NetEncryptador
    Private objFunciones As New NetFunciones

    Protected Friend Sub pdmColumnas(ByVal oDataGridView As DataGridView)
        With oDataGridView
            .Columns("AUD_FEC_MODIF").Visible = False
            .Columns("DIRECCION").Visible = False
            .Columns("USUARIO").Visible = False
            .Columns("CLAVE").Visible = False

            .Columns("ID_FTP").HeaderText = "ID"
            .Columns("DESCRIPCION").HeaderText = "Descripción"
        End With
    End Sub

    ''' <summary>
    ''' Returns an empty list when fcnVerificarConexionRed reports no network, and Nothing on any
    ''' failure, including no FTP row for oID_ftp. Otherwise it returns the listing lines it kept.
    ''' </summary>
    Public Function fcnListarArchivosFTP(ByVal oID_ftp As Integer) As List(Of String)

        Dim sLinea As String
        Dim bError As Boolean = False
        Dim lista As New List(Of String)

        Try
            If objFunciones.fcnVerificarConexionRed = False Then Return lista
            Dim dr As DataRow = fcnDatosFTP(oID_ftp).Rows(0)
            Dim request As FtpWebRequest = CType(WebRequest.Create(dr("direccion").ToString), FtpWebRequest)
            Dim credentials As New NetworkCredential(dr("usuario").ToString, objNetEncryptador.DesEncriptarCadena(dr("clave").ToString))
            request.Credentials = credentials
            request.Method = "LIST"
            ' Only the last assignment counts, so NLST is sent and the reply has one bare name per
            ' line.
            request.Method = "NLST"
            Using response As WebResponse = request.GetResponse()
            Using objReader As New StreamReader(response.GetResponseStream)
            lista.Clear()
            Do
                sLinea = objReader.ReadLine
                ' Lines of 16 characters or fewer are dropped: "report.pdf" (10) is skipped and
                ' "informe_2_final.pdf" (19) is kept. The closing Nothing has Len 0 and is never
                ' added.
                If Len(sLinea) > 16 Then
                    lista.Add(sLinea)
                End If
            Loop Until sLinea Is Nothing
            objReader.Close()
            End Using
            End Using
            Return lista
        Catch ex As Exception
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Returns the shared FTP_BSQ table itself after clearing and refilling it, so a later call
    ''' replaces rows an earlier caller still holds. Errors are rethrown with the original
    ''' exception's full text, stack trace included.
    ''' </summary>
    Protected Friend Function fcnDatosFTP(ByVal oID_ftp As Integer) As DataTable
        Dim bdAdaptador As New MySqlDataAdapter
        Dim dtbDatosFtp As New DataTable

        Try
            NetBDStr = New NetBDStr
            NetBDAdaptador.pdmConectar()

            NetBDStr.fcnLimpiarListas()
            NetBDStr.pdmBDSetValue("FTP.ID_FTP")
            NetBDStr.pdmBDSetValue("FTP.DESCRIPCION")
            NetBDStr.pdmBDSetValue("FTP.DIRECCION")
            NetBDStr.pdmBDSetValue("FTP.USUARIO")
            NetBDStr.pdmBDSetValue("FTP.CLAVE")
            NetBDStr.pdmBDSetValue("FTP.AUD_FEC_MODIF")
            NetBDStr.pdmBDSetTablasOn("FTP")
            NetBDStr.pdmBDSetWhere("ID_FTP", "=", oID_ftp)

            dsConfiguracion.Tables("FTP_BSQ").Clear()
            NetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectJoinSql("FTP"), _
                                                        NetBDStr, _
                                                        dsConfiguracion.Tables("FTP_BSQ"))
            NetBDAdaptador.BDAdaptador.pdmCerrar()
            Return dsConfiguracion.Tables("FTP_BSQ")

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function

#Region " Código generado por el Diseñador de clases "

    ' El Diseñador de clases requiere esta llamada.
    Public Sub New()
        MyBase.New()
        ' These are set here so every instance is ready before fcnDatosFTP connects.
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        NetBDAdaptador.TipoBD = NetBDAdaptador.Identificador.TipoMySql

        'Add cualquier inicialización después de la llamada a New
    End Sub
#End Region

End Class
