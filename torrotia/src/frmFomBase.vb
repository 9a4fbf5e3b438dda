''' <summary>
''' Sets up a form with a fixed toolbar and a shared database connection. On load it moves to the
''' top-left corner and sizes itself to fill the main MDI window's free space beside and below its
''' navigation pane, menu and panels. It also gives each toolbar button its caption, access key and
''' image from the shared image list. Function keys and Escape go through PerformClick, so keys and
''' mouse clicks run the same Click handlers. The constructor sets the adapter's connection string
''' before Load runs.
''' </summary>
Public Class frmFomBase

    Private Sub frmFomBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Top = 0
        Me.Left = 0


        Dim ancho, alto As Integer
        ' Width left after the navigation pane, less a 40-pixel margin. For example, a 1024-wide
        ' main window with a 200-wide pane gives 784.
        ancho = mdiPrincipal.Width - (mdiPrincipal.navPrincipal.Width + 40)
        ' Height left after the menu and both panels, less 75 pixels. A small main window can make
        ' this zero or negative.
        alto = mdiPrincipal.Height - (mdiPrincipal.mnuPrincipal.Height + mdiPrincipal.panelEx1.Height + mdiPrincipal.ExPanel.Height + 75)

        Me.Size = New Size(ancho, alto)

        ' Images are taken by position in ImageList, so reordering that list changes which icon
        ' each button shows. The "&" in each caption makes the next letter an Alt access key.
        Me.btnAgregar.Image = ImageList.Images(0)
        Me.btnAgregar.Text = "&Agregar"
        Me.btnAgregar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnDuplicar.Image = ImageList.Images(11)
        Me.btnDuplicar.Text = "&Duplicar"
        Me.btnDuplicar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnEditar.Image = ImageList.Images(10)
        Me.btnEditar.Text = "&Editar"
        Me.btnEditar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnEliminar.Image = ImageList.Images(1)
        Me.btnEliminar.Text = "&Eliminar"
        Me.btnEliminar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnGuardar.Image = ImageList.Images(8)
        Me.btnGuardar.Text = "&Guardar"
        Me.btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnRefrescar.Image = ImageList.Images(3)
        Me.btnRefrescar.Text = "&Refrescar"
        Me.btnRefrescar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnAyuda.Image = ImageList.Images(5)
        Me.btnAyuda.Text = "&Ayuda"
        Me.btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnSoporte.Image = ImageList.Images(6)
        Me.btnSoporte.Text = "&Soporte"
        Me.btnSoporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnSalir.Image = ImageList.Images(7)
        Me.btnSalir.Text = "&Salir"
        Me.btnSalir.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnCancelar.Image = ImageList.Images(12)
        Me.btnCancelar.Text = "&Cancelar"
        Me.btnCancelar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        Me.btnReporte.Image = ImageList.Images(9)
        Me.btnReporte.Text = "&Reporte"
        Me.btnReporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

    End Sub

    ''' <summary>
    ''' Keys with no matching Case are ignored. A form only sees keys pressed inside a focused child
    ''' control when KeyPreview is on.
    ''' </summary>
    Public Sub frmFormBase_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.F2
                btnAgregar.PerformClick()
            Case Keys.F3
                btnDuplicar.PerformClick()
            Case Keys.F4
                btnEditar.PerformClick()
            Case Keys.F10
                btnGuardar.PerformClick()
            Case Keys.Escape
                btnCancelar.PerformClick()
            Case Keys.F6
                btnEliminar.PerformClick()
            Case Keys.F5
                btnRefrescar.PerformClick()
            Case Keys.F8
                btnReporte.PerformClick()

            Case Keys.F1
                btnAyuda.PerformClick()
            Case Keys.F11
                btnSoporte.PerformClick()
            Case Keys.F12
                btnSalir.PerformClick()
        End Select
    End Sub
    Private Sub btnSoporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoporte.Click
        ' Show on the default instance brings back the same contact window if it is already open.
        frmContacto.Show()
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Public Sub New()

        InitializeComponent()
        ' Set after InitializeComponent and before Load, so data access from this form uses the
        ' internal tables' connection.
        NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString

    End Sub

End Class
