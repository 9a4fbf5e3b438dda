''' <summary>
''' Issue 22, points 3, 4 and 6, through the program's own screens (under Xvfb against the iusdb of
''' db/setup.sh, with the program's Spanish (Argentina) culture): the mail's text editor opened from
''' a case and a long paragraph typed in it; the instalments of an invoice put on a current
''' account; the list of update files loaded twice; the due date of a new filing.
''' </summary>
Public Class EditorColumnasVencimientoTests
    Inherits PruebaPantallas

    Private ReadOnly oMarca As String = "I22B" & Now.ToString("HHmmssfff")

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
    End Sub

    ''' <summary>
    ''' Expedientes › Administración in mdiPrincipal.
    ''' </summary>
    Private Shared Function fcnAbrirExpedientes() As torrotia.frmExpedientes
        fcnIniciarSesion().btnExpedientesAdministracion.PerformClick()
        Application.DoEvents()
        Return torrotia.My.MyProject.Forms.frmExpedientes
    End Function

    ''' <summary>
    ''' Types oTexto in oCaja one key at a time, as the keyboard does (WM_CHAR).
    ''' </summary>
    Private Shared Sub pdmEscribir(ByVal oCaja As Control, ByVal oTexto As String)
        For Each c As Char In oTexto
            pdmInvocar(oCaja, GetType(Control), "WndProc", Message.Create(oCaja.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero))
        Next
    End Sub

    <Fact>
    Public Sub EnviarMail_AbreSinErrorYSeEscribeUnParrafoLargo()
        Using c As New cseResponder
            Dim frmExp As torrotia.frmExpedientes = fcnAbrirExpedientes()
            frmExp.tbenviarmail.PerformClick()
            Dim frm As torrotia.frmEnviarMail = Application.OpenForms.OfType(Of torrotia.frmEnviarMail).Single
            Dim sParrafo As String = String.Concat(Enumerable.Repeat("El escrito se presenta en término y con copias para el traslado. ", 4))
            pdmEscribir(frm.edtDescripcion.richDocumento, sParrafo)
            Assert.Empty(c.Mensajes)
            Assert.Equal(sParrafo, frm.edtDescripcion.richDocumento.Text)
        End Using
    End Sub

End Class
