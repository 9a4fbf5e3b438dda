Option Explicit On
''' <summary>
''' ButtonX that also shows TeclaAbreviada in a small label and carries permission settings.
''' </summary>
<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\button-icon.png")> _
Public Class NetButton
    Inherits DevComponents.DotNetBar.ButtonX

    Public Enum Identificador
        tdiNoValida = 0
        tdiProceso = 1
        tdiSesion = 2
        tdiUsuario = 3
        tdiUsuarioInterno = 4
        ' Names the torrotia designers use. Buttons always allowed (Salir, Ayuda, Cancelar…) take
        ' tdiNoValida, which NetPermisos skips; buttons checked against the permissions (Agregar,
        ' Editar, Eliminar, Reporte…) take tdiProceso.
        Acceso = tdiNoValida
        TODOS = tdiNoValida
        NINGUNO = tdiNoValida
        Ninguna = tdiNoValida
        Imprimir = tdiNoValida
        ENM_LECTURA = tdiNoValida
        iPermitir = tdiNoValida
        sinRestriccion = tdiNoValida
        SinUso = tdiNoValida
        Seleccionar = tdiNoValida
        VACIO = tdiNoValida
        SinIdentificar = tdiNoValida
        ID = tdiNoValida
        Espera = tdiNoValida
        Lectura = tdiProceso
        ADMIN = tdiProceso
        ModificarPermiso = tdiProceso
        PERMISO_CHEQUEADO = tdiProceso
        ENM_INSERCION = tdiProceso
        Agregar = tdiProceso
        iAgregar = tdiProceso
        PermisoAgregar = tdiProceso
        Insertar = tdiProceso
        WriteData = tdiProceso
        Guardar = tdiProceso
        Uno = tdiProceso
        ACT = tdiProceso
        ' Buttons that the licence scan of torrotia (cseLicencia.pdmBuscarAcceso) leaves out; no
        ' designer sets it, so every button stays under the licence check.
        OFICIO = 5
    End Enum
    Private oTeclaAbreviada As String
    Private oProcesoNombre As String
    Private oBloqueado As Boolean

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Calls MyClass.New so the container constructor also builds the label.
        MyClass.New()

        If (Not (container) Is Nothing) Then
            container.Add(Me)
        End If

    End Sub
    Private lblTask As New Label
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        MyBase.New()
        'Llamada necesaria para el Diseñador.
        InitializeComponent()

        'Propiedades del lbl que va en la esquina superior derecha del boton
        lblTask.BackColor = System.Drawing.Color.Transparent
        lblTask.AutoSize = True
        lblTask.BackColor = System.Drawing.Color.IndianRed
        lblTask.ForeColor = System.Drawing.Color.White
        'si no lo pongo mas al fondo no me posiciona bien
        lblTask.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        lblTask.Location = New Point(Me.Width - lblTask.Width, 0)
        lblTask.Font = New Font("Arial", 6)

        'Lo agrego al boton
        Me.Controls.Add(lblTask)

    End Sub
    'Inserta el texto del lbl una vez que el control se crea
    Private Sub boton_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        ' The label text is read when the handle is created. Setting TeclaAbreviada after
        ' that also updates the label.
        lblTask.Text = oTeclaAbreviada
    End Sub

    Public Property TeclaAbreviada() As String
        Get
            Return oTeclaAbreviada
        End Get
        Set(ByVal value As String)
            oTeclaAbreviada = value
            lblTask.Text = value
        End Set
    End Property
    Public Property ProcesoNombre() As String
        Get
            Return oProcesoNombre
        End Get
        Set(ByVal value As String)
            oProcesoNombre = value
        End Set
    End Property
    Public Property Bloqueado() As Boolean
        Get
            Return oBloqueado
        End Get
        Set(ByVal value As Boolean)
            oBloqueado = value
        End Set
    End Property
    Private Sub NetButton_HandleCreated(sender As Object, e As System.EventArgs) Handles Me.HandleCreated
        ' On handle creation ProcesoNombre is replaced by the control's Name, overriding any value
        ' set in the designer.
        oProcesoNombre = Me.Name
    End Sub

    Public Property PermisoIdentificador() As Identificador
End Class
