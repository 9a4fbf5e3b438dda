''' <summary>
''' The DevComponents stand-in as the program's screens show it (issue 25), run under Xvfb against
''' the iusdb of db/setup.sh: the main window's navigation buttons carry their items' texts.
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

End Class
