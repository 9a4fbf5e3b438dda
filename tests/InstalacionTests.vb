''' <summary>
''' What a fresh install must give from the login window on: a connection typed in the
''' list that frmLogin's "..." opens is saved as one complete row and offered by the login, and the
''' licence terms shipped beside the program are shown. frmDialogo and the login's dialogs are
''' modal; a timer (cseResponder) answers them.
''' </summary>
Public Class InstalacionTests
    Inherits PruebaPantallas

    <Fact>
    Public Sub Conexion_AgregadaEnLaListaDelLogin_SeGuardaCompletaYPermiteIngresar()
        Dim oConexion As New MySql.Data.MySqlClient.MySqlConnectionStringBuilder(TestDb.ConnectionString)
        Dim frm As New torrotia.frmLogin
        Dim sArchivo As String = frm.fcnArchivoBasedeDatos()
        Dim sOriginal As String = IO.File.ReadAllText(sArchivo)

        Using oDialogos As New cseResponder With {.Respuesta = DialogResult.Cancel}
            Try
                frm.Show()
                ' The user types the new connection in the grid's new row, then its user and key.
                oDialogos.pdmAlAbrir(GetType(torrotia.frmBasedeDatos),
                    Sub(f)
                        Dim d As torrotia.frmBasedeDatos = CType(f, torrotia.frmBasedeDatos)
                        Dim iFila As Integer = d.dgBase.NewRowIndex
                        For Each oCelda As String() In {New String() {"ALIAS", "Prueba 24"}, New String() {"SERVER", oConexion.Server}, New String() {"DATABASE", oConexion.Database}}
                            d.dgBase.CurrentCell = d.dgBase.Rows(iFila).Cells(oCelda(0))
                            d.dgBase.BeginEdit(True)
                            d.dgBase.EditingControl.Text = oCelda(1)
                            d.dgBase.NotifyCurrentCellDirty(True)
                            d.dgBase.EndEdit()
                        Next
                        d.txtUsuario.Text = oConexion.UserID
                        d.txtPassword.Text = oConexion.Password
                        pdmClick(d.btnGuardar)
                    End Sub)
                pdmClick(frm.btnBasedeDatos)
                Assert.Empty(oDialogos.Mensajes)

                Dim oLista As New DataSet
                oLista.ReadXml(sArchivo)
                Dim oFila As DataRow = oLista.Tables("basededatos_bsq").Rows.Cast(Of DataRow).Single(Function(r) r("alias").ToString = "Prueba 24")
                Assert.Equal(2, oLista.Tables("basededatos_bsq").Rows.Count)
                Assert.Equal(New String() {oConexion.Server, oConexion.Database, oConexion.UserID, "MySql"},
                             {oFila("server").ToString, oFila("database").ToString, oFila("usuario").ToString, oFila("motor").ToString})

                ' The login offers it, and with it admin reaches the licence check.
                frm.cmbBasedeDatos.SelectedIndex = frm.cmbBasedeDatos.FindStringExact("Prueba 24")
                Assert.True(frm.cmbBasedeDatos.SelectedIndex >= 0)
                frm.txtUsuario.Text = "admin"
                frm.txtClave.Text = "admin"
                frm.btnAceptar.PerformClick()
                Assert.Equal(New String() {torrotia.mdlRecursosString.RS_DIALOGO_LOGIN_ARCHIVO}, oDialogos.Mensajes)
            Finally
                frm.Close()
                IO.File.WriteAllText(sArchivo, sOriginal)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Licencia_LosTerminosSeLeenDelArchivoJuntoAlPrograma()
        Dim frm As New torrotia.frmLogin
        Dim sTerminos As String = Nothing
        Using oDialogos As New cseResponder With {.Respuesta = DialogResult.Cancel}
            Try
                frm.Show()
                oDialogos.pdmAlAbrir(GetType(torrotia.frmRegistroLicencia),
                    Sub(f)
                        sTerminos = CType(f, torrotia.frmRegistroLicencia).txtTerminos.Text
                        f.Close()
                    End Sub)
                pdmInvocar(frm.lnkLicencia, GetType(LinkLabel), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(frm.lnkLicencia.Links(0)))
                Assert.Empty(oDialogos.Mensajes)
                Assert.Contains("términos", sTerminos)
            Finally
                frm.Close()
            End Try
        End Using
    End Sub

End Class
