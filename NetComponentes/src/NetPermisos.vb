' Locks NetButton controls on a form according to permission records in a database. Each walk
' skips buttons marked tdiNoValida and checks the rest by ProcesoNombre through BuscarProceso.
' BuscarProceso builds a join query with a fresh NetBDStr, runs it as a scalar and closes the
' connection afterwards. Denied buttons get Bloqueado set and the image at index 14.
Option Explicit On
<System.Drawing.ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\change-password-icon.png")> _
Public Class NetPermisos
    Inherits System.ComponentModel.Component
    ''' <summary>
    ''' Replaced on every check, so column, join and filter lists never carry over from an earlier
    ''' one.
    ''' </summary>
    Dim NetBDStr As NetBDStr
    Property NetBDAdaptador As New NetBDAdaptador
    Dim Sql As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetPermisos))
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "add-icon.png")
        Me.ImageList.Images.SetKeyName(1, "delete-icon.png")
        Me.ImageList.Images.SetKeyName(2, "accept-icon.png")
        Me.ImageList.Images.SetKeyName(3, "arrow-refresh-icon.png")
        Me.ImageList.Images.SetKeyName(4, "clear-icon.png")
        Me.ImageList.Images.SetKeyName(5, "help-icon.png")
        Me.ImageList.Images.SetKeyName(6, "premium-support-icon.png")
        Me.ImageList.Images.SetKeyName(7, "door-out-icon.png")
        Me.ImageList.Images.SetKeyName(8, "disk-icon.png")
        Me.ImageList.Images.SetKeyName(9, "printer-icon.png")
        Me.ImageList.Images.SetKeyName(10, "setting-tools-icon.png")
        Me.ImageList.Images.SetKeyName(11, "page-copy-icon.png")
        Me.ImageList.Images.SetKeyName(12, "cancel-icon.png")
        Me.ImageList.Images.SetKeyName(13, "lock-icon.png")
        Me.ImageList.Images.SetKeyName(14, "change-password-icon.png")

    End Sub
    ''' <summary>
    ''' Fifteen icons keyed by file name; index 14, the change-password icon, marks denied buttons.
    ''' </summary>
    Friend WithEvents ImageList As System.Windows.Forms.ImageList

    ''' <summary>
    ''' Only the form's direct children and their children are visited, so a NetButton at any other
    ''' depth is not checked. Allowed buttons are unlocked explicitly.
    ''' </summary>
    Sub BuscarAcceso(ByVal oForm As Form, ByVal oID_Usuario As Integer)
        Dim SubMenuItem As Control, Item As Control
        Dim Elemento As NetButton
        For Each Item In oForm.Controls
            For Each SubMenuItem In Item.Controls
                If TypeOf SubMenuItem Is NetButton Then
                    Elemento = SubMenuItem
                    If Elemento.PermisoIdentificador = NetButton.Identificador.tdiNoValida Then
                        Continue For
                    End If
                    If BuscarProceso(Elemento.ProcesoNombre, oID_Usuario) = True Then
                        Elemento.Bloqueado = False
                    Else
                        Elemento.Bloqueado = True
                        Elemento.Image = ImageList.Images(14)
                    End If

                End If
            Next

        Next
    End Sub
    ''' <summary>
    ''' A scalar result greater than zero means the process is permitted; zero or less denies it.
    ''' </summary>
    Private Function BuscarProceso(ByVal oProcesoNombre As String, ByVal oID_Usuario As Integer) As Boolean
        Dim oRespuesta As Long
        NetBDStr = New NetBDStr()
        Sql = Nothing
        BuscarProceso = False
        ' Connects before the Try. The Finally closes the connection whether the query succeeds or
        ' throws, and any exception still reaches the caller.
        NetBDAdaptador.pdmConectar()
        Try
        NetBDStr.fcnLimpiarListas()
        NetBDStr.pdmBDSetValue("ACCPERMISOS.ID_PERFIL")
        NetBDStr.pdmBDSetValue("ACCPERMISOS.ID_USUARIO")
        NetBDStr.pdmBDSetValue("ACCPERPRO.ID_PROCESO")

        NetBDStr.pdmBDSetValue("ACCPROCESOS.DESCRIPCION")

        NetBDStr.pdmBDSetJoin("ID_PERFIL")
        NetBDStr.pdmBDSetJoin("ID_PROCESO")

        NetBDStr.pdmBDSetTablasJoin("ACCPERPRO")
        NetBDStr.pdmBDSetTablasJoin("ACCPROCESOS")

        NetBDStr.pdmBDSetTablasOn("ACCPERMISOS")
        NetBDStr.pdmBDSetTablasOn("ACCPERPRO")

        NetBDStr.pdmBDSetWhere("ACCPROCESOS.DESCRIPCION", "LIKE", oProcesoNombre)
        ' A user ID of 0 equals Nothing for an Integer, so no user filter is added.
        If oID_Usuario <> Nothing Then
            NetBDStr.pdmBDSetWhere("ACCPERMISOS.ID_USUARIO", "=", oID_Usuario)
        End If
        Sql = NetBDStr.fcnBDCrearSelectJoinSql("ACCPERMISOS")

        oRespuesta = NetBDAdaptador.BDAdaptador.fcnBDSelectScalar(Sql, NetBDStr)
        If oRespuesta > 0 Then
            BuscarProceso = True
        Else
            BuscarProceso = False
        End If
        Finally
            NetBDAdaptador.BDAdaptador.pdmCerrar()
        End Try

    End Function
    ''' <summary>
    ''' Goes one level deeper, through NavigationPanePanel containers only, and passes user 0 so no
    ''' user filter applies. Denied buttons are also disabled.
    ''' </summary>
    Sub BuscarAccesoEnLicencia(ByVal oForm As Form)
        Dim SubMenuItem As Control, Item As Control
        Dim Elemento As NetButton

        For Each Item In oForm.Controls
            For Each SubMenuItem In Item.Controls
                If TypeOf SubMenuItem Is DevComponents.DotNetBar.NavigationPanePanel Then
                    For Each _NavigationPanePanel As Control In SubMenuItem.Controls
                        If TypeOf _NavigationPanePanel Is NetButton Then
                            Elemento = _NavigationPanePanel
                            If Elemento.PermisoIdentificador = NetButton.Identificador.tdiNoValida Then
                                Continue For
                            End If
                            If BuscarProceso(Elemento.ProcesoNombre, 0) = True Then
                                Elemento.Bloqueado = False
                            Else
                                Elemento.Bloqueado = True
                                Elemento.Image = ImageList.Images(14)
                                Elemento.Enabled = False
                            End If

                        End If
                    Next
                End If
            Next
        Next
    End Sub
End Class
