<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArbol
    Inherits torrotia.frmFomBase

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
        Me.components = New System.ComponentModel.Container()
        Me.tvFuentes = New System.Windows.Forms.TreeView()
        Me.dsFormFuentes = New torrotia.dsFuentes()
        CType(Me.dsFormFuentes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tvFuentes
        '
        Me.tvFuentes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvFuentes.HideSelection = False
        Me.tvFuentes.ImageIndex = 15
        Me.tvFuentes.ImageList = Me.ImageList
        Me.tvFuentes.Location = New System.Drawing.Point(0, 50)
        Me.tvFuentes.Name = "tvFuentes"
        Me.tvFuentes.SelectedImageIndex = 16
        Me.tvFuentes.Size = New System.Drawing.Size(785, 400)
        Me.tvFuentes.TabIndex = 1
        '
        'dsFormFuentes
        '
        Me.dsFormFuentes.DataSetName = "dsFuentes"
        Me.dsFormFuentes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmArbol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(785, 450)
        Me.Controls.Add(Me.tvFuentes)
        Me.Name = "frmArbol"
        Me.Text = "frmArbol"
        Me.Controls.SetChildIndex(Me.tvFuentes, 0)
        CType(Me.dsFormFuentes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tvFuentes As System.Windows.Forms.TreeView
    Friend WithEvents dsFormFuentes As torrotia.dsFuentes

End Class
