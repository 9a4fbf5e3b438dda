<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteBase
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
        Me.rpGeneral = New Microsoft.Reporting.WinForms.ReportViewer
        Me.SuspendLayout()
        '
        'rpGeneral
        '
        Me.rpGeneral.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rpGeneral.Location = New System.Drawing.Point(0, 0)
        Me.rpGeneral.Name = "rpGeneral"
        Me.rpGeneral.PageCountMode = Microsoft.Reporting.WinForms.PageCountMode.Estimate
        Me.rpGeneral.Size = New System.Drawing.Size(485, 424)
        Me.rpGeneral.TabIndex = 1
        '
        'frmReporteBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 446)
        Me.Controls.Add(Me.rpGeneral)
        Me.Name = "frmReporteBase"
        Me.Text = "frmReporteBase"
        Me.Controls.SetChildIndex(Me.rpGeneral, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rpGeneral As Microsoft.Reporting.WinForms.ReportViewer
End Class
