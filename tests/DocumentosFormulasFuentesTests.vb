Imports MySql.Data.MySqlClient

''' <summary>
''' Document templates, formulas and sources of law through their own screens (run under Xvfb
''' against the iusdb of db/setup.sh): a template made in frmDocumentosPlantillas is chosen in
''' frmDocumentosListarPlantillas and filled for a case in frmDocumentosEdicion; a formula saved in
''' frmFormulas and grouped in frmGruposFormulas computes its result; a source with a text made in
''' frmFuentes is found in frmFuentesBusquedas and shown in frmArbol. Modal dialogs are answered by
''' a timer: frmDialogo messages are kept and accepted, the screens' own dialogs are filled and
''' saved the way a user would.
''' </summary>
Public Class DocumentosFormulasFuentesTests

    ''' <summary>
    ''' Accepts every frmDialogo (keeping its message) and runs, once per opened dialog, the action
    ''' given for its type.
    ''' </summary>
    Private Class cseResponderDialogos
        Implements IDisposable

        Public ReadOnly Mensajes As New List(Of String)
        Private ReadOnly oAcciones As New Dictionary(Of Type, Action(Of Form))
        Private ReadOnly oAtendidos As New HashSet(Of Form)
        Private WithEvents tmrDialogo As New Timer With {.Interval = 100}

        Public Sub New()
            tmrDialogo.Start()
        End Sub

        Public Sub pdmResponder(Of T As Form)(ByVal oAccion As Action(Of T))
            oAcciones(GetType(T)) = Sub(f) oAccion(CType(f, T))
        End Sub

        Private Sub tmrDialogo_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrDialogo.Tick
            For Each oForm As Form In Application.OpenForms.Cast(Of Form).ToList
                If Not oForm.Visible Then Continue For
                If TypeOf oForm Is torrotia.frmDialogo Then
                    Mensajes.Add(CType(oForm, torrotia.frmDialogo).txtMensaje.Text)
                    oForm.DialogResult = DialogResult.OK
                ElseIf oAcciones.ContainsKey(oForm.GetType) AndAlso oAtendidos.Add(oForm) Then
                    oAcciones(oForm.GetType)(oForm)
                End If
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            tmrDialogo.Dispose()
        End Sub
    End Class

    Private Shared Sub pdmBuscar(ByVal txtBuscar As NetComponentes.NetTextBoxSearch, ByVal oCampo As String, ByVal oTexto As String)
        txtBuscar.CodigoABuscar = oCampo
        txtBuscar.oTextBox.Text = oTexto
        txtBuscar.oButton.PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Function fcnNodo(ByVal oNodos As TreeNodeCollection, ByVal oId As Integer) As TreeNode
        For Each oNodo As TreeNode In oNodos
            If CInt(oNodo.Tag) = oId Then Return oNodo
            Dim oHijo As TreeNode = fcnNodo(oNodo.Nodes, oId)
            If oHijo IsNot Nothing Then Return oHijo
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub Plantilla_CreadaSeEligeYSeCompletaParaUnExpediente()
        TestDb.Preparar()
        Dim oMarca As String = "T" & Guid.NewGuid.ToString("N").Substring(0, 8)
        ' Data the installed base brings: a template type, the "Autos" merge node and a case.
        fcnEscalar("INSERT INTO tiposplantillas (codigoplantilla, descripcion) VALUES (@p0, 'Escritos')", oMarca)
        fcnEscalar("INSERT INTO defnodos (descripcion) VALUES ('Autos')")
        Dim oIdNodoId As Integer = CInt(fcnEscalar("SELECT MAX(id_nodo) FROM defnodos"))
        fcnEscalar("INSERT INTO defnodoscampos (id_nodo, tabla, nombre_campo, orden, condicion) VALUES (@p0, 'EXPEDIENTES', 'AUTOS', 1, '')", oIdNodoId)
        fcnEscalar("INSERT INTO expedientes (autos) VALUES (@p0)", "PEREZ c GOMEZ " & oMarca)
        Try
            Using oDialogos As New cseResponderDialogos
                ' The template, written in NetEditor with the node, is saved.
                Dim frm As torrotia.frmDocumentosPlantillas = torrotia.My.MyProject.Forms.frmDocumentosPlantillas
                frm.Show()
                Application.DoEvents()
                pdmBuscar(frm.txtBuscar, "NOMBRE", oMarca)
                frm.btnAgregar.PerformClick()
                frm.txtNombre.Text = "Demanda " & oMarca
                frm.boxTiposPlantillas.SelectedValue = oMarca
                frm.NetEditor.richDocumento.Text = "En autos [[" & oIdNodoId & "|Autos]] se presenta."
                frm.btnGuardar.PerformClick()
                Assert.Equal(1L, CLng(fcnEscalar("SELECT COUNT(*) FROM plantillasdocumentos WHERE nombre = @p0 AND archivoblob IS NOT NULL", "Demanda " & oMarca)))

                ' The case is the current one in frmExpedientes.
                Dim frmExp As torrotia.frmExpedientes = torrotia.My.MyProject.Forms.frmExpedientes
                frmExp.NetBDAdaptador.pdmConectar()
                frmExp.dsFormExpedientes.Tables("EXPEDIENTES").Clear()
                frmExp.NetBDAdaptador.BDAdaptador.fcnBDSelectTable(New torrotia.cseExpedientes().fcnStrBuscarExpedientes(False, "EXPEDIENTES.AUTOS", oMarca), New NetComponentes.NetBDStr, frmExp.dsFormExpedientes.Tables("EXPEDIENTES"))
                frmExp.dgBase.DataSource = frmExp.dsFormExpedientes.Tables("EXPEDIENTES")
                frmExp.dgBase.CurrentCell = frmExp.dgBase.Rows(0).Cells("ID_EXPEDIENTE")

                ' The template is chosen in the list and opened in the document editor.
                Dim frmListar As New torrotia.frmDocumentosListarPlantillas
                frmListar.oFormularioNombre = "frmDocumentosEdicion"
                frmListar.Show()
                Application.DoEvents()
                pdmBuscar(frmListar.txtBuscar, "NOMBRE", "Demanda " & oMarca)
                Assert.Equal(1, frmListar.dgBase.RowCount)
                frmListar.btnGuardar.PerformClick()

                Dim oTexto As String = torrotia.My.MyProject.Forms.frmDocumentosEdicion.NetEditor.richDocumento.Text
                Assert.Contains("PEREZ c GOMEZ " & oMarca, oTexto)
                Assert.DoesNotContain("[[", oTexto)
                ' frmDocumentosEdicion applies the page setting last; without a printer (CI) it
                ' reports that and leaves the page as it is.
                Assert.All(oDialogos.Mensajes, Sub(m) Assert.Contains("printer", m))
            End Using
        Finally
            fcnEscalar("DELETE FROM plantillasdocumentos WHERE nombre = @p0", "Demanda " & oMarca)
            fcnEscalar("DELETE FROM expedientes WHERE autos = @p0", "PEREZ c GOMEZ " & oMarca)
            fcnEscalar("DELETE FROM defnodoscampos WHERE id_nodo = @p0", oIdNodoId)
            fcnEscalar("DELETE FROM defnodos WHERE id_nodo = @p0", oIdNodoId)
            fcnEscalar("DELETE FROM tiposplantillas WHERE codigoplantilla = @p0", oMarca)
        End Try
    End Sub

    <Fact>
    Public Sub Formula_GuardadaYAgrupadaDaSuResultado()
        TestDb.Preparar()
        Dim oMarca As String = "F" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Try
            Using oDialogos As New cseResponderDialogos
                ' The formula A*B with A=6 and B=7 is written and saved.
                Dim frm As torrotia.frmFormulas = torrotia.My.MyProject.Forms.frmFormulas
                frm.Show()
                Application.DoEvents()
                pdmBuscar(frm.txtBuscar, "DESCRIPCION", oMarca)
                frm.btnAgregar.PerformClick()
                frm.NetFormula.txtDescripcion.Text = "Superficie " & oMarca
                frm.NetFormula.txtFormula.Text = "A*B"
                frm.NetFormula.pdmRemoverControles()
                frm.NetFormula.pdmCrearControles()
                frm.NetFormula.listatxt(0).Text = "6"
                frm.NetFormula.listatxt(1).Text = "7"
                frm.btnGuardar.PerformClick()
                Assert.Equal("[[A|6|]][[B|7|]]", CStr(fcnEscalar("SELECT variables FROM formulas WHERE descripcion = @p0", "Superficie " & oMarca)))

                ' A group gets the formula through frmGruposFormulasAgregar.
                oDialogos.pdmResponder(Of torrotia.frmGruposFormulasAgregar)(
                    Sub(dlg)
                        pdmBuscar(dlg.txtBuscar, "DESCRIPCION", oMarca)
                        dlg.btnGuardar.PerformClick()
                    End Sub)
                Dim frmGrupos As torrotia.frmGruposFormulas = torrotia.My.MyProject.Forms.frmGruposFormulas
                frmGrupos.Show()
                Application.DoEvents()
                pdmBuscar(frmGrupos.txtBuscar, "GRUPOSFORMULAS.DESCRIPCION", oMarca)
                frmGrupos.btnAgregar.PerformClick()
                frmGrupos.txtDescripcion.Text = "Grupo " & oMarca
                frmGrupos.agregar.PerformClick()
                Assert.Equal(1, frmGrupos.dgFormulas.RowCount)
                frmGrupos.btnGuardar.PerformClick()

                ' The group is found by its formula; the formula, opened again, computes 42.
                pdmBuscar(frmGrupos.txtBuscar, "FORMULAS.DESCRIPCION", "Superficie " & oMarca)
                Assert.Equal(1, frmGrupos.dgBase.RowCount)
                frmGrupos.tabResultado.SelectedTab = frmGrupos.tbEdicion
                Assert.Equal("A*B", frmGrupos.dgFormulas.Rows(0).Cells("FORMULA").Value.ToString)

                pdmBuscar(frm.txtBuscar, "DESCRIPCION", "Superficie " & oMarca)
                frm.tabResultado.SelectedTab = frm.tbEdicion
                frm.NetFormula.pdmCalcular()
                Assert.Equal("42", frm.NetFormula.txtResultado.Text)
                Assert.Empty(oDialogos.Mensajes)
            End Using
        Finally
            fcnEscalar("DELETE FROM formulasporgrupo WHERE id_grupoformula IN (SELECT id_grupoformula FROM gruposformulas WHERE descripcion = @p0)", "Grupo " & oMarca)
            fcnEscalar("DELETE FROM gruposformulas WHERE descripcion = @p0", "Grupo " & oMarca)
            fcnEscalar("DELETE FROM formulas WHERE descripcion = @p0", "Superficie " & oMarca)
        End Try
    End Sub

    <Fact>
    Public Sub Fuente_ConTextoSeEncuentraYSeVeEnElArbol()
        TestDb.Preparar()
        Dim oMarca As String = "S" & Guid.NewGuid.ToString("N").Substring(0, 8)
        Dim oCultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' The program's users run it in Spanish (frmFuentesTextos writes the date as dd/MM/yyyy).
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-AR")
        Try
            Using oDialogos As New cseResponderDialogos
                ' A source with one text is made and saved.
                oDialogos.pdmResponder(Of torrotia.frmFuentesTextos)(
                    Sub(dlg)
                        dlg.txtTitulo.Text = "Articulo 1 " & oMarca
                        dlg.txtAutor.Text = "Legislador"
                        dlg.txtTexto.Text = "Las leyes son obligatorias " & oMarca
                        dlg.btnGuardar.PerformClick()
                    End Sub)
                Dim frm As torrotia.frmFuentes = torrotia.My.MyProject.Forms.frmFuentes
                frm.Show()
                Application.DoEvents()
                pdmBuscar(frm.txtBuscar, "DESCRIPCION", oMarca)
                frm.btnAgregar.PerformClick()
                frm.txtDescripcion.Text = "Codigo " & oMarca
                frm.boxSubFuenteDe.SelectedValue = 1
                frm.agregartexto.PerformClick()
                Assert.Equal(1, frm.dgTextos.RowCount)
                frm.btnGuardar.PerformClick()
                Dim oId As Integer = CInt(fcnEscalar("SELECT id_fuente FROM fuentes WHERE descripcion = @p0 AND id_subfuentede = 1", "Codigo " & oMarca))
                Assert.Equal(1L, CLng(fcnEscalar("SELECT COUNT(*) FROM fuentestextos WHERE id_fuente = @p0", oId)))

                ' The search finds the text under the source.
                Dim frmBusquedas As New torrotia.frmFuentesBusquedas
                frmBusquedas.Show()
                Application.DoEvents()
                frmBusquedas.tvFuentes.SelectedNode = fcnNodo(frmBusquedas.tvFuentes.Nodes, oId)
                pdmBuscar(frmBusquedas.txtBuscar, "TITULO", oMarca)
                Assert.Equal(1, frmBusquedas.dgTextos.RowCount)
                Assert.Contains("Las leyes son obligatorias " & oMarca, frmBusquedas.txtTexto.Text)
                frmBusquedas.Close()

                ' The tree shows the source; a node added under it is saved.
                oDialogos.pdmResponder(Of torrotia.frmArbolNodo)(
                    Sub(dlg)
                        dlg.txtTitulo.Text = "Libro I " & oMarca
                        dlg.btnGuardar.PerformClick()
                    End Sub)
                Dim frmArbol As torrotia.frmArbol = torrotia.My.MyProject.Forms.frmArbol
                frmArbol.Show()
                Application.DoEvents()
                Dim oNodo As TreeNode = fcnNodo(frmArbol.tvFuentes.Nodes, oId)
                Assert.NotNull(oNodo)
                Assert.Equal("Codigo " & oMarca, oNodo.Text)
                frmArbol.tvFuentes.SelectedNode = oNodo
                frmArbol.btnAgregar.PerformClick()
                frmArbol.btnGuardar.PerformClick()
                Assert.Equal(1L, CLng(fcnEscalar("SELECT COUNT(*) FROM fuentes WHERE id_subfuentede = @p0 AND descripcion = @p1", oId, "Libro I " & oMarca)))
                Assert.Empty(oDialogos.Mensajes)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = oCultura
            fcnEscalar("DELETE FROM fuentestextos WHERE titulo = @p0", "Articulo 1 " & oMarca)
            fcnEscalar("DELETE FROM fuentes WHERE descripcion IN (@p0, @p1)", "Libro I " & oMarca, "Codigo " & oMarca)
        End Try
    End Sub

End Class
