' Base window for data-entry forms. On load it gives the Cancel, Save, Help, Support and Exit
' buttons their images and captions, applies alternating grid colours through cseParametros, and
' sizes itself against the main window. The key handler routes function keys and Escape to those
' buttons through PerformClick, so a derived form that handles a button's Click also gets its
' shortcut. The constructor copies the shared parameters into the form's own dataset before any of
' this runs.
Imports System.Data
Imports System.Math
Imports System.Windows.Forms
Imports DevComponents.DotNetBar.Controls
Imports NetComponentes

Public Class frmVALVONIABase
    Protected Friend oInsertaFila As Boolean
    Protected Friend oIndice As Integer 'para cuando hay dataReader's
    Protected Friend oABM As String 'para cuando hay dataReader's
    Protected Friend row As DataRow
    Protected Friend dsFormParametros As New DataSet
    Dim objParametros As New cseParametros

    ' Each grid image is taken from ImageList once and reused on every repaint of the forms' grids.
    Private oImagenesGrilla As New Dictionary(Of Integer, Image)
    ''' <summary>
    ''' On the first call for an index the image is read from ImageList and stored. Later calls
    ''' return the stored instance.
    ''' </summary>
    Protected Friend Function fcnImagenGrilla(ByVal vIndice As Integer) As Image
        If Not oImagenesGrilla.ContainsKey(vIndice) Then oImagenesGrilla(vIndice) = ImageList.Images(vIndice)
        Return oImagenesGrilla(vIndice)
    End Function

    Private Sub frmVALVONIABase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyClass.Load
        btnCancelar.Image = ImageList.Images(12)
        btnCancelar.Text = "&Cancelar"
        btnCancelar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        btnGuardar.Image = ImageList.Images(8)
        btnGuardar.Text = "&Guardar"
        btnGuardar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top


        btnAyuda.Image = ImageList.Images(5)
        btnAyuda.Text = "&Ayuda"
        btnAyuda.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        btnSoporte.Image = ImageList.Images(6)
        btnSoporte.Text = "&Soporte"
        btnSoporte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        btnSalir.Image = ImageList.Images(7)
        btnSalir.Text = "&Salir"
        btnSalir.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        objParametros.fcnIntercalarColorDatagridView(Me)
        ' The constructor clears MdiParent, so this branch runs unless a caller assigns a parent
        ' before the form loads. The height is the main window height minus its menu, its two
        ' panels and 75 pixels. For example, 800 − (24 + 40 + 30 + 75) gives 631.
        If Me.MdiParent Is Nothing Then
            Me.Top = mdiPrincipal.Top + 114
            Dim iHeight As Integer = mdiPrincipal.Height - (mdiPrincipal.mnuPrincipal.Height + mdiPrincipal.panelEx1.Height + _
                                        mdiPrincipal.ExPanel.Height + 75)
            Me.Height = iHeight
        Else
            Me.Top = 0
            Me.Left = 0
            ' When docked inside the main window, the form also leaves room for the navigation
            ' pane plus 40 pixels of margin.
            Dim iWidth As Integer = mdiPrincipal.Width - (mdiPrincipal.navPrincipal.Width + 40)
            Dim iHeight As Integer = mdiPrincipal.Height - (mdiPrincipal.mnuPrincipal.Height + mdiPrincipal.panelEx1.Height + _
                                        mdiPrincipal.ExPanel.Height + 75)
            Me.Size = New Size(iWidth, iHeight)
        End If
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Cancel closes the form the same way Exit does.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Public Sub New()
        InitializeComponent()
        ' Merge copies the shared parameter tables into this form's dataset. Derived forms
        ' therefore read and change the copy rather than the shared dataset.
        dsFormParametros.Merge(tblTablasInternas.dsetParametros)
        Me.MdiParent = Nothing
        Me.TopMost = True
    End Sub
    Private Sub btnSoporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoporte.Click
        frmContacto.Show()
    End Sub
    ''' <summary>
    ''' Each key triggers the button's own Click handler, so keyboard and mouse follow one code
    ''' path.
    ''' </summary>
    Public Sub frmABM_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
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

    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

    End Sub

End Class
