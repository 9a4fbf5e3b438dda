''' <summary>
''' Shows the rpGeneral report in print layout, positioned and sized relative to mdiPrincipal, as a
''' top-most window.
''' </summary>
Public Class frmReporteBase

    Private Sub frmReporteBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.rpGeneral.RefreshReport()
        Me.rpGeneral.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.Top = mdiPrincipal.Top + 10
        Me.Left = mdiPrincipal.Left + 10
        ' Leaves room for navPrincipal plus 40 pixels, so a 1200-wide mdiPrincipal with a 200-wide
        ' navPrincipal gives 960.
        Dim w As Integer = mdiPrincipal.Width - (mdiPrincipal.navPrincipal.Width + 40)
        Dim h As Integer = mdiPrincipal.Height - (mdiPrincipal.mnuPrincipal.Height + mdiPrincipal.panelEx1.Height + mdiPrincipal.ExPanel.Height + 100)
        Me.Size = New Size(w, h)
        Me.MaximizeBox = True

    End Sub

    Public Sub New()
        Me.InitializeComponent()
        ' Opens as a separate top-level window, not an MDI child.
        Me.MdiParent = Nothing
        Me.TopMost = True

        Me.Text = "Reporte / "
        ' Add any initialization after the InitializeComponent() call.

    End Sub


End Class
