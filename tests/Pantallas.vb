''' <summary>
''' What the screen tests share: the base class that prepares the session and, after each test,
''' closes every window and drops the program's default instances (My.Forms), so no window, edit
''' mode or tab of one test is left for the next; the timer that answers modal windows; and the
''' ways the tests open the main window and raise a control's events.
''' </summary>
Public Module Pantallas

    ''' <summary>
    ''' The main window as the start leaves it: shown (today's events and the notes load) and active.
    ''' </summary>
    Public Function fcnMdi() As torrotia.mdiPrincipal
        TestDb.Preparar()
        Dim oMdi As torrotia.mdiPrincipal = torrotia.My.MyProject.Forms.mdiPrincipal
        oMdi.Show()
        pdmInvocar(oMdi, GetType(Form), "OnActivated", EventArgs.Empty)
        Application.DoEvents()
        Return oMdi
    End Function

    ''' <summary>
    ''' The start of the program after the login (mdlInicio.pdmIniciarSesion): the internal tables
    ''' are loaded and mdiPrincipal is shown.
    ''' </summary>
    Public Function fcnIniciarSesion() As torrotia.mdiPrincipal
        TestDb.Preparar()
        torrotia.mdlInicio.pdmIniciarSesion()
        Application.DoEvents()
        Return torrotia.My.MyProject.Forms.mdiPrincipal
    End Function

    ''' <summary>
    ''' Calls a protected method of oTipo (an On... event raiser, as a click or a key does) on
    ''' oObjeto, and lets the queued messages run.
    ''' </summary>
    Public Sub pdmInvocar(ByVal oObjeto As Object, ByVal oTipo As Type, ByVal oMetodo As String, ByVal ParamArray oArgumentos() As Object)
        oTipo.GetMethod(oMetodo, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(oObjeto, oArgumentos)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks a control through Control.OnClick (what a mouse click raises).
    ''' </summary>
    Public Sub pdmClick(ByVal oControl As Control)
        pdmInvocar(oControl, GetType(Control), "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Closes every open window, the main one last (the others' Closing reads it), with any record
    ''' left in add, duplicate or edit mode let go first: frmABM's Closing would otherwise ask, in a
    ''' modal frmDialogo, for its required fields. Then every default instance the program made
    ''' (My.Forms) is disposed and dropped, so the next test gets new ones.
    ''' </summary>
    Public Sub pdmCerrarTodo()
        ' The main windows' tray icons, disposed once more at the end: under Mono one was still
        ' undisposed after its window's, was finalized when the run ended and X was closed, and
        ' the run failed.
        Dim lstIconos As New List(Of NotifyIcon)
        For Each oMdi As torrotia.mdiPrincipal In fcnVentanas().OfType(Of torrotia.mdiPrincipal)()
            lstIconos.Add(oMdi.NotifyIcon)
        Next
        For Each oForm As Form In fcnVentanas().OrderBy(Function(f) TypeOf f Is torrotia.mdiPrincipal).ToList
            pdmCerrar(oForm)
        Next
        Dim oForms As Object = torrotia.My.MyProject.Forms
        For Each oCampo As Reflection.FieldInfo In oForms.GetType.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
            If Not GetType(Form).IsAssignableFrom(oCampo.FieldType) Then Continue For
            Dim oForm As Form = CType(oCampo.GetValue(oForms), Form)
            If oForm Is Nothing Then Continue For
            If TypeOf oForm Is torrotia.mdiPrincipal Then lstIconos.Add(CType(oForm, torrotia.mdiPrincipal).NotifyIcon)
            If Not oForm.IsDisposed Then
                pdmSoltarEdicion(oForm)
                oForm.Dispose()
            End If
            oCampo.SetValue(oForms, Nothing)
        Next
        For Each oForm As Form In fcnVentanas()
            If Not oForm.IsDisposed Then oForm.Dispose()
        Next
        For Each oIcono As NotifyIcon In lstIconos.Where(Function(i) i IsNot Nothing)
            oIcono.Dispose()
        Next
        ' What was left unreferenced is finalized now, while the X connection lives (at the end of
        ' the run Mono's finalizers found it closed and the run failed). Their last messages come
        ' to this thread, so it keeps reading them instead of waiting.
        GC.Collect()
        Dim dHasta As Date = Now.AddMilliseconds(200)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Now < dHasta
        If Not String.IsNullOrEmpty(Environment.GetEnvironmentVariable("TORROTIA_TRAZA")) Then
            Console.WriteLine("pdmCerrarTodo: quedan " & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.GetType.Name & If(f.IsDisposed, "(D)", ""))))
        End If
    End Sub

    ''' <summary>
    ''' Closes one window, letting go first of a record left in add, duplicate or edit mode (a test
    ''' that failed half-way), so its Closing asks nothing.
    ''' </summary>
    Public Sub pdmCerrar(ByVal oForm As Form)
        If oForm.IsDisposed Then Exit Sub
        pdmSoltarEdicion(oForm)
        oForm.Close()
    End Sub

    ''' <summary>
    ''' The open windows of the program and its libraries; Windows Forms' own (a tray icon's
    ''' balloon) are left to the NotifyIcon that owns them.
    ''' </summary>
    Private Function fcnVentanas() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType.Assembly IsNot GetType(Form).Assembly).ToList
    End Function

    Private Sub pdmSoltarEdicion(ByVal oForm As Form)
        Dim frm As torrotia.frmABM = TryCast(oForm, torrotia.frmABM)
        If frm Is Nothing Then Exit Sub
        frm.oInsertaFila = False
        frm.oDuplicaFila = False
        frm.oEditaFila = False
    End Sub

End Module

''' <summary>
''' Base of the screen tests: each test starts with the session prepared (TestDb) and ends with
''' every window closed and the thread's culture as it was (tests that need the program's
''' Spanish (Argentina) dates set it in their constructor).
''' </summary>
Public MustInherit Class PruebaPantallas
    Implements IDisposable

    Private ReadOnly oCultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Protected Sub New()
        TestDb.Preparar()
        If Not String.IsNullOrEmpty(Environment.GetEnvironmentVariable("TORROTIA_TRAZA")) Then Console.WriteLine("PruebaPantallas: " & Me.GetType.Name & " hilo " & Threading.Thread.CurrentThread.ManagedThreadId)
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Pantallas.pdmCerrarTodo()
        Threading.Thread.CurrentThread.CurrentCulture = oCultura
    End Sub

End Class

''' <summary>
''' While it runs, a timer answers the modal windows: each frmDialogo is read (Mensajes) and
''' answered with Respuesta, or with OK when its message contains Aceptar; a window of a type given
''' to pdmAlAbrir, or of a Name given to Cuando, is handed once, after it is shown, to its action
''' (posted, so a dialog the action opens does not run inside the tick).
''' </summary>
Public Class cseResponder
    Implements IDisposable

    Public ReadOnly Mensajes As New List(Of String)
    Public Respuesta As DialogResult = DialogResult.OK
    Public Aceptar As String
    Private ReadOnly oAcciones As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private ReadOnly oAtendidos As New List(Of Form)
    Private WithEvents tmrResponder As New Timer With {.Interval = 100}
    ' With TORROTIA_TRAZA set, each window answered is written to the runner's output (to find
    ' where a hung run waits).
    Private Shared ReadOnly oTraza As Boolean = Not String.IsNullOrEmpty(Environment.GetEnvironmentVariable("TORROTIA_TRAZA"))

    Public Sub New()
        tmrResponder.Start()
    End Sub

    Public Sub pdmAlAbrir(ByVal oTipo As Type, ByVal oAccion As Action(Of Form))
        oAcciones.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) f.GetType Is oTipo, oAccion))
    End Sub

    Public Sub Cuando(ByVal sNombre As String, ByVal oAccion As Action(Of Form))
        oAcciones.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(Function(f) f.Name = sNombre, oAccion))
    End Sub

    Private Sub tmrResponder_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrResponder.Tick
        oAtendidos.RemoveAll(Function(f) f.IsDisposed OrElse Not f.Visible)
        For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList
            If oForm.IsDisposed OrElse Not oForm.Visible OrElse oAtendidos.Contains(oForm) Then Continue For
            If TypeOf oForm Is torrotia.frmDialogo Then
                Dim sTexto As String = CType(oForm, torrotia.frmDialogo).txtMensaje.Text
                Mensajes.Add(sTexto)
                If oTraza Then Console.WriteLine("cseResponder: frmDialogo " & sTexto & " | " & CType(oForm, torrotia.frmDialogo).txtDescripcion.Text)
                oAtendidos.Add(oForm)
                oForm.DialogResult = If(Aceptar IsNot Nothing AndAlso sTexto.Contains(Aceptar), DialogResult.OK, Respuesta)
            Else
                Dim i As Integer = oAcciones.FindIndex(Function(a) a.Key(oForm))
                If i >= 0 Then
                    Dim oAccion As Action(Of Form) = oAcciones(i).Value
                    Dim oVentana As Form = oForm
                    oAcciones.RemoveAt(i)
                    oAtendidos.Add(oForm)
                    If oTraza Then Console.WriteLine("cseResponder: " & oForm.Name)
                    oForm.BeginInvoke(New MethodInvoker(Sub() pdmEjecutarAccion(oAccion, oVentana)))
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' An action that fails leaves its error in Mensajes and closes its window, so the code that
    ''' opened it goes on (and the test's checks fail) instead of waiting for ever.
    ''' </summary>
    Private Sub pdmEjecutarAccion(ByVal oAccion As Action(Of Form), ByVal oVentana As Form)
        Try
            oAccion(oVentana)
        Catch ex As Exception
            Mensajes.Add(oVentana.Name & ": " & ex.ToString)
            If oTraza Then Console.WriteLine("cseResponder: " & oVentana.Name & ": " & ex.ToString)
            If Not oVentana.IsDisposed Then oVentana.Close()
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmrResponder.Dispose()
    End Sub
End Class
