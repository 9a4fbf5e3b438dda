Partial Class NetMaskEditBox
    Inherits DevComponents.DotNetBar.Controls.MaskedTextBoxAdv

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetMaskEditBox))
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.RequeridoProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.MinRequeridoProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RequeridoProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinRequeridoProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "clear-icon.png")
        Me.ImageList.Images.SetKeyName(1, "folder-icon.png")
        Me.ImageList.Images.SetKeyName(2, "search-icon-2.png")
        Me.ImageList.Images.SetKeyName(3, "cut-icon.png")
        Me.ImageList.Images.SetKeyName(4, "page-copy-icon.png")
        Me.ImageList.Images.SetKeyName(5, "page-paste-icon.png")
        Me.ImageList.Images.SetKeyName(6, "blogs-icon.png")
        Me.ImageList.Images.SetKeyName(7, "page-white-magnify-icon.png")
        Me.ImageList.Images.SetKeyName(8, "Undo-icon.png")
        Me.ImageList.Images.SetKeyName(9, "text-large-cap-icon.png")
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
        '
        'MinRequeridoProvider
        '
        Me.MinRequeridoProvider.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.MinRequeridoProvider.Icon = CType(resources.GetObject("MinRequeridoProvider.Icon"), System.Drawing.Icon)
        Me.MinRequeridoProvider.RightToLeft = True
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RequeridoProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinRequeridoProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents RequeridoProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents MinRequeridoProvider As System.Windows.Forms.ErrorProvider

End Class
