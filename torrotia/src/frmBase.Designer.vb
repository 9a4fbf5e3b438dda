<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBase
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBase))
        Me.ssBase = New System.Windows.Forms.StatusStrip
        Me.nombrepc = New System.Windows.Forms.ToolStripStatusLabel
        Me.imagenListArchivos = New System.Windows.Forms.ImageList(Me.components)
        Me.ssBase.SuspendLayout()
        Me.SuspendLayout()
        '
        'ssBase
        '
        Me.ssBase.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.nombrepc})
        Me.ssBase.Location = New System.Drawing.Point(0, 444)
        Me.ssBase.Name = "ssBase"
        Me.ssBase.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ssBase.Size = New System.Drawing.Size(623, 22)
        Me.ssBase.TabIndex = 0
        '
        'nombrepc
        '
        Me.nombrepc.Name = "nombrepc"
        Me.nombrepc.Size = New System.Drawing.Size(0, 17)
        Me.nombrepc.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'imagenListArchivos
        '
        Me.imagenListArchivos.ImageStream = CType(resources.GetObject("imagenListArchivos.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagenListArchivos.TransparentColor = System.Drawing.Color.Transparent
        Me.imagenListArchivos.Images.SetKeyName(0, "bullet-white-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(1, "document-empty-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(2, "file-extension-zip-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(3, "file-extension-7z-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(4, "file-extension-bmp-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(5, "file-extension-dat-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(6, "file-extension-doc-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(7, "file-extension-fla-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(8, "file-extension-gif-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(9, "file-extension-html-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(10, "file-extension-jpeg-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(11, "file-extension-pdf-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(12, "file-extension-rar-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(13, "file-extension-txt-icon.png")
        Me.imagenListArchivos.Images.SetKeyName(14, "file-extension-xls-icon.png")
        '
        'frmBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MintCream
        Me.ClientSize = New System.Drawing.Size(623, 466)
        Me.Controls.Add(Me.ssBase)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmBase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBase"
        Me.TopMost = True
        Me.ssBase.ResumeLayout(False)
        Me.ssBase.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents ssBase As System.Windows.Forms.StatusStrip
    Public WithEvents nombrepc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents imagenListArchivos As System.Windows.Forms.ImageList
End Class
