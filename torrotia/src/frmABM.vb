Option Compare Text
Imports NetComponentes

Partial Public Class frmABM

#Region "##- VARIABLES DECLARACIONES - ##"
#Region "##- VARIABLES PROTEGIDAS - ##"
    ''' <summary>
    ''' Add, duplicate and edit each set one of these three flags and clear the other two, and
    ''' cancel clears all three. FormClosing reads them to decide whether required fields must be
    ''' filled before the form may close.
    ''' </summary>
    Protected Friend oInsertaFila As Boolean
    Protected Friend oDuplicaFila As Boolean
    Protected Friend oEditaFila As Boolean
    ''' <summary>
    ''' This holds the base title captured on Load. Insert, save and cancel rebuild Me.Text from it,
    ''' while duplicate and edit append their suffix to the current Me.Text instead.
    ''' </summary>
    Protected Friend oTextoTitulo As String
    Protected Friend oRowIndex As Integer
    Protected Friend oBookMark As Integer = 0
    ''' <summary>
    ''' This is filled in the constructor by merging the shared tblTablasInternas.dsetParametros
    ''' into a new DataSet, so each form works on its own copy of the parameters.
    ''' </summary>
    Protected Friend dsFormParametros As DataSet
#End Region
#End Region

#Region "##- CONTROLES DECLARADOS - ##"
    Dim NetText As NetComponentes.NetTextBox
    Dim NetComboBox As NetComponentes.NetComboBox
    Dim DevComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Dim BindingNavigator As System.Windows.Forms.BindingNavigator
    Dim NetDateTimePicker As NetComponentes.NetDateTimePicker
    Dim NetMaskEdit As NetComponentes.NetMaskEditBox
#End Region

#Region "##- ACTION CONSTRUCTORES DESTRUCTOR - ##"
    Dim objParametros As cseParametros = New cseParametros
    Private Sub frmABM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' While a record is being inserted, duplicated or edited, the close is refused as long as
        ' any required field is empty.
        If Me.oInsertaFila Or oDuplicaFila Or oEditaFila = True Then
            If NetFunciones.fcnRequeridoYVacio(Me) = True Then
                e.Cancel = True
                frmDialogo.Mostrar("Torrotia - Requerido", "Campo requerido", "Debe completar los campos requeridos antes de abandonar el proceso.", "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. Si considera que un campo no debe ser obligatorio contacte el soporte técnico.", frmDialogo.Identificador.iInformacion)
            Else
                Me.spellPrincipal.Dispose()
                Me.WordDictionary.Dispose()
                e.Cancel = False
            End If
        End If
        ' When the close goes ahead, the main window's tab is removed only if it is the selected
        ' one and its Name matches this form's Name.
        If e.Cancel = False Then
            'Verifica que exista alguna tab en el formulario principal
            If mdiPrincipal.Tabs.TabPages.Count = 0 Then Exit Sub
            'Verifica que el formulario se encuentre visualizado
            If Me.Name = mdiPrincipal.Tabs.SelectedTab.Name Then
                mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
            End If
        End If
    End Sub
    ''' <summary>
    ''' This depends on KeyPreview = True from the designer, so function keys reach the form before
    ''' the focused control. The keys mirror each button's TeclaAbreviada.
    ''' </summary>
    Public Sub frmABM_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                Me.btnAgregar.PerformClick()
            Case Keys.F3
                Me.btnDuplicar.PerformClick()
            Case Keys.F4
                Me.btnEditar.PerformClick()
            Case Keys.F10
                Me.btnGuardar.PerformClick()
            Case Keys.Escape
                Me.btnCancelar.PerformClick()
            Case Keys.F6
                Me.btnEliminar.PerformClick()
            Case Keys.F5
                Me.btnRefrescar.PerformClick()
            Case Keys.F8
                Me.btnReporte.PerformClick()
            Case Keys.F1
                Me.btnAyuda.PerformClick()
            Case Keys.F11
                Me.btnSoporte.PerformClick()
            Case Keys.F12
                Me.btnSalir.PerformClick()
        End Select
    End Sub
    ''' <summary>
    ''' The form is sized from the parent. For example, a parent width of 1280 with a 200 wide
    ''' navPrincipal gives 1280 - (200 + 40) = 1040. The height subtracts the menu, panelEx1 and
    ''' ExPanel heights plus 75.
    ''' </summary>
    Private Sub frmABM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Punto de inicio del formulario 
        Me.Top = 0
        Me.Left = 0

        'Dimension Acorde al padre
        Me.Size = New System.Drawing.Size(mdiPrincipal.Width - (mdiPrincipal.navPrincipal.Width + 40), _
                                          mdiPrincipal.Height - (mdiPrincipal.mnuPrincipal.Height + mdiPrincipal.panelEx1.Height + mdiPrincipal.ExPanel.Height + 75))

        'Establece las propiedades iniciales de la imagenes de los botones
        Me.btnAgregar.Image = ImageList.Images(0)
        Me.btnAgregar.Text = "&Agregar"
        Me.btnAgregar.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top

        ' Image indexes follow the key order of ImageList in the designer (0 add, 11 page-copy, 10
        ' setting-tools, 1 delete, 8 disk, and so on). Reordering that list changes the button
        ' images. The & in Text marks the Alt mnemonic letter.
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

        'Muestra el titulo inicial
        Me.oTextoTitulo = Me.Text

        'Establece las propiedades iniciales de los componentes del formulario
        Me.NetFunciones.fcnHabilitarDesHabiltarControles(Me, False)

        Me.objParametros.fcnIntercalarColorDatagridView(Me)
    End Sub
    'Boton para cerrar el formulario
    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
    Private Sub tabResultado_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabResultado.SelectedIndexChanged
        If Me.tabResultado.SelectedTab Is tbEdicion Then

        End If
    End Sub
#End Region

#Region "##- NETBUTTON , CONTROLES DEL FORMULARIO BASE - ##"
    ''' <summary>
    ''' This returns True when the button is not blocked, so its result can be assigned straight to
    ''' Enabled.
    ''' </summary>
    Private Function fcnVerificarSiEstaBloqueado(ByVal oNetButton As NetComponentes.NetButton) As Boolean
        If oNetButton.Bloqueado Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' With an empty grid only Agregar may be enabled. Otherwise each button follows its Bloqueado
    ''' flag. Errors are shown in a dialog and not rethrown.
    ''' </summary>
    Protected Friend Sub pdmInhabilitarHabilitarOpcionesMenu()
        Try
            'Se pregunta si el grid esta vacio, si es así inhabilita los controles ABM
            If Me.dgBase.RowCount > 0 Then
                Me.btnAgregar.Enabled = fcnVerificarSiEstaBloqueado(Me.btnAgregar)
                Me.btnEditar.Enabled = fcnVerificarSiEstaBloqueado(Me.btnEditar)
                Me.btnDuplicar.Enabled = fcnVerificarSiEstaBloqueado(Me.btnDuplicar)
                Me.btnEliminar.Enabled = fcnVerificarSiEstaBloqueado(Me.btnEliminar)
                Me.btnReporte.Enabled = fcnVerificarSiEstaBloqueado(Me.btnReporte)
            Else
                Me.btnAgregar.Enabled = fcnVerificarSiEstaBloqueado(Me.btnAgregar)
                Me.btnEditar.Enabled = False
                Me.btnDuplicar.Enabled = False
                Me.btnEliminar.Enabled = False
                Me.btnReporte.Enabled = False
            End If
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub

    'Boton para agregar un nuevo registro a la tabla
    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        ' A blocked button exits before any state changes, including when it is reached through
        ' its function key.
        If Me.btnAgregar.Bloqueado Then Exit Sub
        'Estado de los botones
        Me.btnGuardar.Enabled = True
        Me.btnCancelar.Enabled = True
        Me.btnAgregar.Enabled = False
        Me.btnDuplicar.Enabled = False
        Me.btnEditar.Enabled = False
        Me.btnEliminar.Enabled = False
        Me.btnRefrescar.Enabled = False
        Me.btnReporte.Enabled = False
        Me.tabBuscar.Enabled = False

        Me.oInsertaFila = True
        Me.oEditaFila = False
        Me.oDuplicaFila = False
        'Pestaña que se muestra
        Me.tabResultado.SelectedTab = tbEdicion

        'Tab que se inhabilita
        tabResultado.TabPages(0).Enabled = False

        ' Removing the results page keeps the user on the edit page until save or cancel, which
        ' insert it back at index 0. It was disabled while still at index 0, so those paths
        ' re-enable Item(0) after inserting it. Under Mono the removal raises SelectedIndexChanged
        ' and the form's tabResultado_SelectedIndex fills the edit page from the grid row, so the
        ' controls are cleared after it.
        Me.tabResultado.TabPages.Remove(tbResultado)

        'Limpia los controles del formulario
        Me.NetFunciones.pdmLimpiarControles(Me)

        'Habilita los controles para poder editar los datos
        Me.NetFunciones.fcnHabilitarDesHabiltarControles(Me, True)

        Me.Text = Me.oTextoTitulo & "  ** Insertar registro ** "
    End Sub

    'Boton para grabar un registro
    Protected Overridable Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click

        'Verifica que el boton este habilitado
        If btnGuardar.Bloqueado Or Me.NetFunciones.fcnRequeridoYVacio(Me) = True Then
            ' The Handles clause calls through the overridable method, so Guardar and F10 run the
            ' form's override, which calls this base part after saving. It returns with buttons
            ' and tabs unchanged when blocked or when a required field is empty, which keeps the
            ' user on the edit page.
            Exit Sub
        End If
        'Estado de los botones
        Me.btnGuardar.Enabled = False
        Me.btnCancelar.Enabled = False
        ' These are enabled directly, without the Bloqueado and empty-grid rules of
        ' pdmInhabilitarHabilitarOpcionesMenu. Each click handler still checks Bloqueado itself.
        Me.btnAgregar.Enabled = True
        Me.btnDuplicar.Enabled = True
        Me.btnEditar.Enabled = True
        Me.btnEliminar.Enabled = True
        Me.btnRefrescar.Enabled = True
        Me.btnReporte.Enabled = True
        Me.tabBuscar.Enabled = True

        Me.tabResultado.TabPages.Insert(0, tbResultado)

        Me.NetFunciones.fcnHabilitarDesHabiltarControles(Me, False)

        Me.tabResultado.SelectedTab = tbResultado
        ' Under Mono the Insert leaves the selection at index 0, now tbResultado, so selecting it
        ' changes nothing and the edit page stays displayed: the pages are shown and hidden here.
        Me.tbEdicion.Hide()
        Me.tbResultado.Show()

        Me.tabResultado.TabPages.Item(0).Enabled = True

        Me.Text = Me.oTextoTitulo
        ' The record is saved: the form leaves add, duplicate and edit mode, or its Closing would
        ' still ask for the required fields of the cleared edit controls.
        Me.oInsertaFila = False
        Me.oDuplicaFila = False
        Me.oEditaFila = False
    End Sub

    Private Sub btnDuplicar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuplicar.Click
        'Verifica que el boton este habilitado
        If Me.btnDuplicar.Bloqueado Then Exit Sub

        Me.btnGuardar.Enabled = True
        Me.btnCancelar.Enabled = True
        Me.btnAgregar.Enabled = False
        Me.btnDuplicar.Enabled = False
        Me.btnEditar.Enabled = False
        Me.btnEliminar.Enabled = False
        Me.btnRefrescar.Enabled = False
        Me.btnReporte.Enabled = False
        Me.tabBuscar.Enabled = False

        Me.oDuplicaFila = True
        Me.oInsertaFila = False
        Me.oEditaFila = False

        Me.tabResultado.SelectedTab = tbEdicion
        Me.tabResultado.TabPages.Item(0).Enabled = False

        Me.NetFunciones.fcnHabilitarDesHabiltarControles(Me, True)

        Me.tabResultado.TabPages.Remove(tbResultado)

        ' The suffix is appended to the current Me.Text rather than to oTextoTitulo.
        Me.Text = Me.Text & "  ** Duplicar registro ** "
    End Sub

    'Boton para cancelar una transacccion
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        'Verifica que el boton este habilitado
        If Me.btnCancelar.Bloqueado = False Then
            ' Nothing changes unless the user answers OK.
            Dim dlgDialogo As New frmDialogo
            If dlgDialogo.Mostrar("Torrotia - Espere..!", _
                                  "Esta Seguro?", _
                                  "Desea cancelar los cambios realizados?", _
                                  "Reconcideré su desición antes de presionar Aceptar", _
                                  frmDialogo.Identificador.iPregunta) = Windows.Forms.DialogResult.OK Then
                'Inhabilita los botones del Menúu
                Me.pdmInhabilitarHabilitarOpcionesMenu()
                Me.btnRefrescar.Enabled = True
                Me.tabBuscar.Enabled = True
                'Botones Guardar - Cancelar
                Me.btnGuardar.Enabled = False
                Me.btnCancelar.Enabled = False

                Me.tabResultado.TabPages.Insert(0, tbResultado)
                Me.tabResultado.SelectedTab = tbResultado
                ' As in Guardar: under Mono the edit page would stay displayed.
                Me.tbEdicion.Hide()
                Me.tbResultado.Show()
                'Habilita el TabPage Resultado
                Me.tabResultado.TabPages.Item(0).Enabled = True

                'Vuelve a inhabilar los controles del formulario
                Me.NetFunciones.fcnHabilitarDesHabiltarControles(Me, False)

                'cambia el estado de las variable de control
                Me.oInsertaFila = False
                Me.oDuplicaFila = False
                Me.oEditaFila = False

                Me.Text = Me.oTextoTitulo
            Else
            End If
        End If
    End Sub
    'Boton para editar un registro
    Private Sub btnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditar.Click
        'Verifica que el boton este habilitado
        If Me.btnEditar.Bloqueado Then Exit Sub

        Me.btnGuardar.Enabled = True
        Me.btnCancelar.Enabled = True
        Me.btnAgregar.Enabled = False
        Me.btnDuplicar.Enabled = False
        Me.btnEditar.Enabled = False
        Me.btnEliminar.Enabled = False
        Me.btnRefrescar.Enabled = False
        Me.btnReporte.Enabled = False
        Me.tabBuscar.Enabled = False

        Me.oDuplicaFila = False
        Me.oInsertaFila = False
        Me.oEditaFila = True

        Me.tabResultado.SelectedTab = tbEdicion
        Me.tabResultado.TabPages.Item(0).Enabled = False

        Me.NetFunciones.fcnHabilitarDesHabiltarControles(Me, True)

        Me.tabResultado.TabPages.Remove(tbResultado)

        Me.Text = Me.Text & "  ** Editar registro ** "
    End Sub

#End Region

    ''' <summary>
    ''' The connection string must be assigned after InitializeComponent, because the designer
    ''' creates NetBDAdaptador with StringConexion = Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'Llamada necesaria por el diseñador de Windows Forms.
        Me.InitializeComponent()
        'Establece la conexion a la base de datos por default especificada en el
        Me.NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        'Inicializa las variables de los formularios
        Me.dsFormParametros = New DataSet
        'Importa las configuraciones
        Me.dsFormParametros.Merge(tblTablasInternas.dsetParametros)
    End Sub

    Private Sub btnSoporte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoporte.Click
        frmContacto.Show()
    End Sub


    Private Sub btnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminar.Click

    End Sub

    Private Sub dgBase_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    Private Sub dgBase_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgBase.DoubleClick
        If Me.dgBase.RowCount > 0 Then Me.tabResultado.SelectedTab = tbEdicion
    End Sub

    'Boton para refrescar (F5): vuelve a ejecutar la búsqueda del formulario
    Private Sub btnRefrescar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefrescar.Click
        If TypeOf Me Is IAbm Then CType(Me, IAbm).pdmCargarDatos()
    End Sub
End Class
