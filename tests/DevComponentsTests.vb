''' <summary>
''' The DevComponents stand-in as the program's screens show it, run under Xvfb against
''' the iusdb of db/setup.sh: the main window's navigation buttons carry their items' texts, and a
''' text box with its button shows its value beside the button.
''' </summary>
Public Class DevComponentsTests
    Inherits PruebaPantallas

    ''' <summary>
    ''' After the program's start, the ten buttons at the bottom of the navigation pane read, top to
    ''' bottom, the texts of their items.
    ''' </summary>
    <Fact>
    Public Sub Navegacion_LosBotonesMuestranElTextoDeSusItems()
        Dim oBarra As Control = fcnIniciarSesion().navPrincipal.Controls.Cast(Of Control).Single(Function(c) c.Dock = DockStyle.Bottom)
        Assert.Equal({"Expedientes", "Personas", "Agenda", "Escritos", "Fórmulas", "Backup", "Facturación", "Actualización", "Repositorio", "Fuentes"},
                     oBarra.Controls.OfType(Of Button).OrderBy(Function(b) b.Top).Select(Function(b) b.Text))
    End Sub

    ''' <summary>
    ''' Fórmulas opened from the main window: the value typed into a variable of a new formula is
    ''' drawn in its right-aligned box (DrawToBitmap: the box's own drawing, without its button) in
    ''' the part left of the box's button, where the user sees it.
    ''' </summary>
    <Fact>
    Public Sub Formulas_ElValorDeUnaVariableSeVeJuntoAlBoton()
        Dim oMdi As torrotia.mdiPrincipal = fcnIniciarSesion()
        pdmClick(oMdi.btnFormulas)
        Dim frm As torrotia.frmFormulas = torrotia.My.MyProject.Forms.frmFormulas
        pdmClick(frm.btnAgregar)
        frm.NetFormula.txtFormula.Text = "A*B"
        frm.NetFormula.pdmRemoverControles()
        frm.NetFormula.pdmCrearControles()
        Dim txt As NetComponentes.NetTextBox = frm.NetFormula.listatxt(0)
        txt.Text = "6"
        Application.DoEvents()
        Dim iAncho As Integer = txt.Controls.OfType(Of Button).Where(Function(b) b.Visible).Min(Function(b) b.Left)
        Using oImagen As New Bitmap(txt.Width, txt.Height)
            txt.DrawToBitmap(oImagen, New Rectangle(Point.Empty, txt.Size))
            Assert.Contains(Enumerable.Range(0, iAncho), Function(x) Enumerable.Range(0, oImagen.Height).Any(Function(y) oImagen.GetPixel(x, y).GetBrightness < 0.5))
        End Using
    End Sub

End Class
