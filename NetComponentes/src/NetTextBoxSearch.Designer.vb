Partial Class NetTextBoxSearch

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

#Region "Inicio de Codigo generado por el Diseñador de Windows Forms "
    'Finaliza el Fomulario y limpia los recursos
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            'Finaliza los Recursos del fomulario
            If disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    'Solicitado por el Diseñador de Windows Form
    Private components As System.ComponentModel.IContainer
    'Se puede modificar mediante el Diseñador de Windows Form
    'No lo modifique en el editor de codigo
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetTextBoxSearch))
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.RequeridoProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.NetFunciones = New NetComponentes.NetFunciones(Me.components)
        Me.NetArchivos = New NetComponentes.NetManejodeArchivos(Me.components)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RequeridoProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "clear-icon.png")
        Me.ImageList.Images.SetKeyName(1, "folder-icon.png")
        Me.ImageList.Images.SetKeyName(2, "search-icon-2.png")
        Me.ImageList.Images.SetKeyName(3, "page-white-magnify-icon.png")
        Me.ImageList.Images.SetKeyName(4, "attach-icon.png")
        Me.ImageList.Images.SetKeyName(5, "filter-add-icon.png")
        Me.ImageList.Images.SetKeyName(6, "filter-delete-icon.png")
        Me.ImageList.Images.SetKeyName(7, "filter-icon.png")
        '
        'ErrorProvider
        '
        Me.ErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.ErrorProvider.Icon = CType(resources.GetObject("ErrorProvider.Icon"), System.Drawing.Icon)
        '
        'RequeridoProvider
        '
        Me.RequeridoProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.RequeridoProvider.Icon = CType(resources.GetObject("RequeridoProvider.Icon"), System.Drawing.Icon)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RequeridoProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

    ''' <summary>
    ''' Proveedor de Errores
    ''' </summary>
    ''' <remarks></remarks>
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents RequeridoProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents NetFunciones As NetComponentes.NetFunciones
    Friend WithEvents NetArchivos As NetComponentes.NetManejodeArchivos
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
