' Saves an AFIP WSFEv1 login (token, CUIT, sign and time of last login) to AfipLogin.xml under
' VAR_PATH and reads it back. fcnCrearAfipLogin writes a General element holding a Login element
' with four child values. fcnLeerAfipLogin fills the fields of the instance it is given. It treats
' each entry returned by fcnLeerTag as a name and a value joined by a comma.
Option Compare Text
Imports NetComponentes
Imports FEAFIPLib
Public Class cseAfipLogin

#Region "Declaraciones"
    Protected Friend oToken As String
    Protected Friend oCUIT As Double
    Protected Friend oSign As String
    ''' <summary>
    ''' Stays in effect when the file is missing or has no FechaUltimoIngreso element.
    ''' </summary>
    Protected Friend oFechaUltimoIngreso As Date = "2018/01/01 12:00"
    Protected Friend NetArchivos As New NetManejodeArchivos
#End Region

#Region "Métodos"
    Public Function fcnCrearAfipLogin(ByVal AfipWsfev1 As wsfev1) As Boolean
        Try
            'Instrucciones para escribir el archivo
            With NetArchivos
                .subCrearArchivoXML(VAR_PATH & "\AfipLogin.xml")
                .myXmlTextWriter.WriteStartDocument(False)
                .myXmlTextWriter.WriteStartElement("General")
                '============================================================
                .myXmlTextWriter.WriteStartElement("Login")

                .myXmlTextWriter.WriteStartElement("Token")
                .myXmlTextWriter.WriteString(AfipWsfev1.Token)
                .myXmlTextWriter.WriteEndElement()

                .myXmlTextWriter.WriteStartElement("CUIT")
                .myXmlTextWriter.WriteString(AfipWsfev1.CUIT.ToString)
                .myXmlTextWriter.WriteEndElement()

                .myXmlTextWriter.WriteStartElement("Sign")
                .myXmlTextWriter.WriteString(AfipWsfev1.Sign)
                .myXmlTextWriter.WriteEndElement()

                .myXmlTextWriter.WriteStartElement("FechaUltimoIngreso")
                ' Written in the current culture's format. Reading it back into a Date also uses
                ' the current culture, so reading under other regional settings can fail or
                ' misread the time.
                .myXmlTextWriter.WriteString(Now.ToString)
                .myXmlTextWriter.WriteEndElement()

                ' Closes Login; the next call closes General. The end calls must mirror the start
                ' calls.
                .myXmlTextWriter.WriteEndElement()
                '============================================================
                .myXmlTextWriter.WriteEndElement()
                ' The writer is flushed and closed before returning, so the file is complete for a
                ' later read.
                .myXmlTextWriter.Flush()
                .myXmlTextWriter.Close()
            End With
            Return True
        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' The instance passed in is filled and returned. If the file does not exist, it comes back
    ''' unchanged.
    ''' </summary>
    Public Function fcnLeerAfipLogin(ByRef AfipLogin As cseAfipLogin) As cseAfipLogin
        Try
            If NetArchivos.fcnVerificarSiExisteArchivo(VAR_PATH & "\AfipLogin.xml") = True Then
                NetArchivos.pdmCargarArchivoXML(VAR_PATH & "\AfipLogin.xml")
                For Each objGeneral As String In NetArchivos.fcnLeerTag(NetArchivos.oArchivoXml.GetElementsByTagName("General"), "", "")
                    ' For each entry under General, the elements named by the text before the
                    ' comma are looked up again, and their entries are matched by name.
                    For Each oAtributosGeneral As String In NetArchivos.fcnLeerTag(NetArchivos.oArchivoXml.GetElementsByTagName(Split(objGeneral, ",")(0)), "", "")
                        If Split(oAtributosGeneral, ",")(0) = "Token" Then
                            AfipLogin.oToken = Split(oAtributosGeneral, ",")(1)
                        End If
                        If Split(oAtributosGeneral, ",")(0) = "CUIT" Then
                            ' Text-to-Double conversion: a value that is not numeric throws, and
                            ' the exception is wrapped again below.
                            AfipLogin.oCUIT = Split(oAtributosGeneral, ",")(1)
                        End If
                        If Split(oAtributosGeneral, ",")(0) = "Sign" Then
                            AfipLogin.oSign = Split(oAtributosGeneral, ",")(1)
                        End If
                        If Split(oAtributosGeneral, ",")(0) = "FechaUltimoIngreso" Then
                            AfipLogin.oFechaUltimoIngreso = Split(oAtributosGeneral, ",")(1)
                        End If
                    Next
                Next
            End If
            Return AfipLogin
        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function
#End Region

End Class
