<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnirPDF
    Inherits torrotia.frmVALVONIABase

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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnAgregarArchivos = New NetComponentes.NetButton(Me.components)
        Me.btnQuitarArchivo = New NetComponentes.NetButton(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNombre = New NetComponentes.NetTextBox(Me.components)
        Me.pBar = New System.Windows.Forms.ProgressBar()
        Me.dgBase = New NetComponentes.NetDataGridView()
        Me.lblArchivo = New System.Windows.Forms.Label()
        Me.tabGeneral.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnGuardar
        '
        Me.btnGuardar.Text = "&Unir"
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.dgBase)
        Me.tabGeneral.Controls.Add(Me.lblArchivo)
        Me.tabGeneral.Controls.Add(Me.Panel1)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnAgregarArchivos)
        Me.Panel1.Controls.Add(Me.btnQuitarArchivo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtNombre)
        Me.Panel1.Controls.Add(Me.pBar)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(608, 61)
        Me.Panel1.TabIndex = 0
        '
        'btnAgregarArchivos
        '
        Me.btnAgregarArchivos.Location = New System.Drawing.Point(6, 8)
        Me.btnAgregarArchivos.Name = "btnAgregarArchivos"
        Me.btnAgregarArchivos.Size = New System.Drawing.Size(80, 45)
        Me.btnAgregarArchivos.TabIndex = 1
        Me.btnAgregarArchivos.Text = "Agregar PDF"
        '
        'btnQuitarArchivo
        '
        Me.btnQuitarArchivo.Location = New System.Drawing.Point(90, 8)
        Me.btnQuitarArchivo.Name = "btnQuitarArchivo"
        Me.btnQuitarArchivo.Size = New System.Drawing.Size(80, 45)
        Me.btnQuitarArchivo.TabIndex = 2
        Me.btnQuitarArchivo.Text = "Quitar"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(180, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Nombre del archivo:"
        '
        'txtNombre
        '
        Me.txtNombre.EsRequerido = True
        Me.txtNombre.Location = New System.Drawing.Point(290, 8)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Size = New System.Drawing.Size(250, 20)
        Me.txtNombre.TabIndex = 3
        '
        'pBar
        '
        Me.pBar.Location = New System.Drawing.Point(290, 34)
        Me.pBar.Name = "pBar"
        Me.pBar.Size = New System.Drawing.Size(250, 18)
        Me.pBar.TabIndex = 4
        '
        'dgBase
        '
        Me.dgBase.AllowUserToAddRows = False
        Me.dgBase.AllowUserToDeleteRows = False
        Me.dgBase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgBase.Name = "dgBase"
        Me.dgBase.ReadOnly = True
        Me.dgBase.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgBase.TabIndex = 5
        '
        'lblArchivo
        '
        Me.lblArchivo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblArchivo.Name = "lblArchivo"
        Me.lblArchivo.Size = New System.Drawing.Size(608, 20)
        '
        'frmUnirPDF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 515)
        Me.Name = "frmUnirPDF"
        Me.Text = "frmUnirPDF"
        Me.tabGeneral.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgBase, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnAgregarArchivos As NetComponentes.NetButton
    Friend WithEvents btnQuitarArchivo As NetComponentes.NetButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNombre As NetComponentes.NetTextBox
    Friend WithEvents pBar As System.Windows.Forms.ProgressBar
    Friend WithEvents dgBase As NetComponentes.NetDataGridView
    Friend WithEvents lblArchivo As System.Windows.Forms.Label

End Class
