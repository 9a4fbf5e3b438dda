' Collects a date range in a filter window that floats over the main MDI form. Load styles the
' toolbar buttons, starts the range at the current time and sizes the form from the main window.
' Function keys press the buttons through PerformClick, so keyboard and mouse run the same Click
' handlers. The start date's change handler keeps the end date from falling before it.
Option Compare Text
Public Class frmVALVONIAFiltro
    Protected Friend objParametros As New cseParametros
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        MdiParent = Nothing
        ' With no MDI parent, the form is a separate top-level window, and TopMost keeps it above
        ' the main form.
        TopMost = True

    End Sub

    Private Sub frmVALVONIAFiltro_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F10
                btnGuardar.PerformClick()
            Case Keys.Escape
                btnCancelar.PerformClick()
            Case Keys.F1
                btnAyuda.PerformClick()
            Case Keys.F11
                btnSoporte.PerformClick()
            Case Keys.F12
                btnSalir.PerformClick()
        End Select
    End Sub

    Private Sub frmVALVONIAFiltro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Each button takes its icon by index from the shared ImageList, and the ampersand makes
        ' the next letter an Alt shortcut.
        btnCancelar.Image = ImageList.Images.Item(12)
        btnCancelar.Text = "&Cancelar"
        btnCancelar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        btnGuardar.Image = ImageList.Images.Item(8)
        btnGuardar.Text = "&Guardar"
        btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        btnAyuda.Image = ImageList.Images.Item(5)
        btnAyuda.Text = "&Ayuda"
        btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        btnSoporte.Image = ImageList.Images.Item(6)
        btnSoporte.Text = "&Soporte"
        btnSoporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        btnSalir.Image = ImageList.Images.Item(7)
        btnSalir.Text = "&Salir"
        btnSalir.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        objParametros.fcnIntercalarColorDatagridView(Me)
        dateFechaInicio.Value = Now
        ' An earlier end date is not allowed; if the end date's value is below the new MinDate,
        ' the picker raises it to MinDate.
        dateFechaFin.MinDate = dateFechaInicio.Value
        Me.Top = mdiPrincipal.Top + 10
        Dim altoCorregido As Integer
        ' For example, a main window 900 high with menu 24, panelEx1 60 and ExPanel 40 gives 900 -
        ' (24 + 60 + 40 + 100) = 676.
        altoCorregido = mdiPrincipal.Height - (mdiPrincipal.mnuPrincipal.Height + mdiPrincipal.panelEx1.Height + mdiPrincipal.ExPanel.Height + 100)
        Me.Height = altoCorregido
    End Sub

    Private Sub btnSalir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnSoporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoporte.Click
        frmContacto.Show()
    End Sub

    Private Sub dateFechaInicio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateFechaInicio.ValueChanged
        dateFechaFin.MinDate = dateFechaInicio.Value
    End Sub
End Class
