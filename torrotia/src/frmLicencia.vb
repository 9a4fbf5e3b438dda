' Shows the program's licence details in a form built on frmVALVONIABase, with two links that open
' the licence terms file and the web site. On load it hides the save and cancel buttons, drops the
' second tab and writes one text summary from the licence entries held in tblTablasInternas.
' Errors from either link are caught and shown through frmDialogo instead of being raised.
Option Compare Text

Public Class frmLicencia
    Inherits frmVALVONIABase
    Dim objLicencia As New cseLicencia
    Dim objFunciones As New NetComponentes.NetFunciones
    Public Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        Me.Text = "Licencia / "

    End Sub
    Private Sub frmLicencia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnGuardar.Visible = False
        btnCancelar.Visible = False
        Me.TabVALVONIA.TabPages.Remove(Me.tabFicha2)
        Dim oItemLicencia As cseTagsLicencia

        ' Each entry replaces the text box contents rather than adding to it, so only the last
        ' entry in lstTagsLicencia is shown; an empty list leaves the box unchanged.
        For Each oItemLicencia In tblTablasInternas.lstTagsLicencia
            ' Option Compare Text makes this test case-insensitive, so "contrato" also counts as a
            ' contract licence.
            If oItemLicencia.TipoLicencia = "CONTRATO" Then
                txtDetalleLicencia.Text = "Tipo de Licencia: " & oItemLicencia.TipoLicencia & vbNewLine &
                                            "ID Acuerdo: " & oItemLicencia.ID_Acuerdo & vbNewLine &
                                            "Código verificador: " & oItemLicencia.CodigoVerificador & vbNewLine
            Else
                ' Reads FechaVencimiento as eight digits in year, month, day order and rearranges
                ' them into day/month/year; for example "12345678" becomes "78/56/1234".
                Dim fechaVC As String = CStr(Mid(CStr(oItemLicencia.FechaVencimiento), 7, 2)) & "/" & CStr(Mid(CStr(oItemLicencia.FechaVencimiento), 5, 2)) & "/" & CStr(Mid(CStr(oItemLicencia.FechaVencimiento), 1, 4))
                txtDetalleLicencia.Text = "Tipo de Licencia: " & oItemLicencia.TipoLicencia & vbNewLine &
                                            "ID Acuerdo: " & oItemLicencia.ID_Acuerdo & vbNewLine &
                                        "Dias para vencimiento: " & tblTablasInternas.oDiasParaElVencimiento & vbNewLine &
                                        "Fecha de vencimiento: " & fechaVC & vbNewLine &
                                            "Código verificador: " & oItemLicencia.CodigoVerificador & vbNewLine
            End If
        Next

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkTerminos.LinkClicked
        Try
            objFunciones.pdmEjecutarArchivo(VAR_PATH & "Licencia.txt")
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex.Message, ex.Message, frmDialogo.Identificador.iError)
        End Try
    End Sub

    Private Sub linkSitioWeb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkSitioWeb.LinkClicked
        Try
            ' Set before Process.Start, so the link shows as visited even if starting the browser
            ' fails.
            linkSitioWeb.LinkVisited = True
            System.Diagnostics.Process.Start("http://www.torrotia.com.ar")
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try

    End Sub
End Class
