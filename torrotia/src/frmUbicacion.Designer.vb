<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUbicacion
    Inherits torrotia.frmBase

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.wbrowser = New System.Windows.Forms.WebBrowser
        Me.SuspendLayout()
        '
        'wbrowser
        '
        Me.wbrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrowser.IsWebBrowserContextMenuEnabled = False
        Me.wbrowser.Location = New System.Drawing.Point(0, 0)
        Me.wbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrowser.Name = "wbrowser"
        Me.wbrowser.Size = New System.Drawing.Size(608, 422)
        Me.wbrowser.TabIndex = 9
        '
        'frmUbicacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(608, 444)
        Me.Controls.Add(Me.wbrowser)
        Me.Name = "frmUbicacion"
        Me.Text = "frmUbicacion"
        Me.Controls.SetChildIndex(Me.wbrowser, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents wbrowser As System.Windows.Forms.WebBrowser
End Class
