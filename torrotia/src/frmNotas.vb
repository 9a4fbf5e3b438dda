' Lets the user insert a new note or edit an existing one, with its text and a yes/no mark. The
' constructor configures the adapter for MySQL, Load fills the controls from row when editing, and
' the save button writes the NOTAS table inside a transaction. oInsertaFila and row are not set
' here and must be set before the form loads. After a save the main window's notes grid is
' reloaded, and the form closes in every outcome.
Option Compare Text
Public Class frmNotas

    ''' <summary>
    ''' Rows changed by the update; zero makes the edit roll back.
    ''' </summary>
    Private oFilasAfectadas As Long
    Dim objNotas As New cseNotas
    ''' <summary>
    ''' Set by the caller before loading; when true in insert mode, the note box keeps its given
    ''' text instead of being cleared.
    ''' </summary>
    Protected Friend oInsertBuscador As Boolean

#Region "Formulario"

    Private Sub frmNotas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If oInsertaFila Then

            Me.Text = " ** Insertar registro ** "

            If Me.oInsertBuscador Then
            Else

                Me.txtTexto.Text = String.Empty

            End If

        Else

            Me.Text = " ** Editar registro ** "

            Me.txtTexto.Text = row("DESCRIPCION").ToString()
            ' Option Compare Text makes this ignore case, so a stored "s" also ticks the box; any
            ' other value, including empty, leaves it unticked.
            Me.checkMarca.Checked = (row("MARCA").ToString = "S")

        End If

        ' Removed in both modes, so this tab page is never shown on this form.
        Me.TabVALVONIA.TabPages.Remove(tabFicha2)

    End Sub


    ''' <summary>
    '''   Guarda la nota: inserta un registro nuevo o actualiza el existente.
    ''' </summary>
    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        Try
            Me.NetBDStr = New NetComponentes.NetBDStr

            Me.NetBDAdaptador.pdmConectar()

            If oInsertaFila Then


                Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

                '' Limpiamos
                Me.NetBDStr.fcnLimpiarListas()
                ' New rows are tied to the connected user's id; updates leave the owner unchanged.
                Me.NetBDStr.pdmBDSetValue("ID_USUARIO", tblTablasInternas.oIdUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtTexto.Text)
                Me.NetBDStr.pdmBDSetValue("MARCA", If(Me.checkMarca.Checked, "S", "N"))

                ' On insert, the creation and modification audit pairs get the same user and
                ' timestamps from the same helper.
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_ALTA", NetFunciones.fcnFechaActualyyyyMMddHHmmss())
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_ALTA", tblTablasInternas.oUsuarioConectado)
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss())
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)
                Me.NetBDAdaptador.BDAdaptador.fcnBDInsert(Me.NetBDStr.fcnBDCrearInserSql("NOTAS"), Me.NetBDStr)

                Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                ' Refreshes the main notes grid only after the commit, so it shows the saved row.
                Me.objNotas.pdmBuscarNotasxUsuario(mdiPrincipal.dsFormNotas, mdiPrincipal.dgNotas)

                mdiPrincipal.pdmCompletotxtTexto()

            Else

                '' ACTUALIZAR

                Me.NetBDAdaptador.BDAdaptador.pdmBeginTransaction()

                '' Limpiamos
                Me.NetBDStr.fcnLimpiarListas()
                Me.NetBDStr.pdmBDSetValue("DESCRIPCION", Me.txtTexto.Text)
                Me.NetBDStr.pdmBDSetValue("MARCA", If(Me.checkMarca.Checked, "S", "N"))
                Me.NetBDStr.pdmBDSetValue("AUD_FEC_MODIF", NetFunciones.fcnFechaActualyyyyMMddHHmmss())
                Me.NetBDStr.pdmBDSetValue("AUD_USUARIO_MODIF", tblTablasInternas.oUsuarioConectado)

                ''
                '' WHERE !!
                ''
                Me.NetBDStr.pdmBDSetWhere("ID_NOTA", " = ", row("ID_NOTA"))

                Me.oFilasAfectadas = Me.NetBDAdaptador.BDAdaptador.fcnBDUpdate(Me.NetBDStr.fcnBDCrearUpdateSql("NOTAS"), Me.NetBDStr)

                ' Zero affected rows means no row matched that id; the change is rolled back and
                ' the user is told to refresh and retry.
                If Me.oFilasAfectadas > 0 Then

                    Me.NetBDAdaptador.BDAdaptador.pdmCommitTransaction()

                    Me.objNotas.pdmBuscarNotasxUsuario(mdiPrincipal.dsFormNotas, mdiPrincipal.dgNotas)

                    mdiPrincipal.pdmCompletotxtTexto()

                Else
                    Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()

                    frmDialogo.Mostrar("Cambios rechazados", _
                                       "Cambios rechazados por ser asincronicos", _
                                       "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda.", _
                                       "Refresque la busqueda y vuelva a realizar las modificaciones.", _
                                       frmDialogo.Identificador.iError)


                End If

            End If
        Catch ex As Exception
            ' A failure while connecting, inserting or updating rolls back before the error dialog
            ' appears.
            Me.NetBDAdaptador.BDAdaptador.pdmRollBackTransaction()
            frmDialogo.Mostrar("Error", "Error", ex)
        Finally
            ' Runs on success, rejection and error alike, closing the connection and then the
            ' form.
            Me.NetBDAdaptador.BDAdaptador.pdmCerrar()
            Me.Close()
        End Try

    End Sub

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySQL

        Me.Text = "Notas / "
    End Sub
#End Region

End Class
