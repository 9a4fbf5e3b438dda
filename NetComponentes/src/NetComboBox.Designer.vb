Partial Class NetComboBox
    Inherits System.Windows.Forms.ComboBox

    'Component overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Friend WithEvents RequeridoProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents ImageList As System.Windows.Forms.ImageList

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetComboBox))
        Me.RequeridoProvider = New System.Windows.Forms.ErrorProvider(components)
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(components)
        Me.ImageList = New System.Windows.Forms.ImageList(components)
        CType(Me.RequeridoProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RequeridoProvider
        '
        Me.RequeridoProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.RequeridoProvider.Icon = CType(resources.GetObject("RequeridoProvider.Icon"), System.Drawing.Icon)
        '
        'ErrorProvider
        '
        Me.ErrorProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.AlwaysBlink
        Me.ErrorProvider.Icon = CType(resources.GetObject("ErrorProvider.Icon"), System.Drawing.Icon)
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
        CType(Me.RequeridoProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
