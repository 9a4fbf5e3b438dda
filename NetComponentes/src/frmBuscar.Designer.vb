<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscar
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
        Me.lblBuscar = New System.Windows.Forms.Label
        Me.txtBuscar = New System.Windows.Forms.TextBox
        Me.chkMayusculas = New System.Windows.Forms.CheckBox
        Me.chkPalabraCompleta = New System.Windows.Forms.CheckBox
        Me.chkHaciaArriba = New System.Windows.Forms.CheckBox
        Me.btnBuscar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblBuscar
        '
        Me.lblBuscar.AutoSize = True
        Me.lblBuscar.Location = New System.Drawing.Point(12, 15)
        Me.lblBuscar.Name = "lblBuscar"
        Me.lblBuscar.Size = New System.Drawing.Size(43, 13)
        Me.lblBuscar.TabIndex = 0
        Me.lblBuscar.Text = "Buscar:"
        '
        'txtBuscar
        '
        Me.txtBuscar.Location = New System.Drawing.Point(61, 12)
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(220, 20)
        Me.txtBuscar.TabIndex = 1
        '
        'chkMayusculas
        '
        Me.chkMayusculas.AutoSize = True
        Me.chkMayusculas.Location = New System.Drawing.Point(15, 42)
        Me.chkMayusculas.Name = "chkMayusculas"
        Me.chkMayusculas.Size = New System.Drawing.Size(166, 17)
        Me.chkMayusculas.TabIndex = 2
        Me.chkMayusculas.Text = "Coincidir mayúsculas y minúsculas"
        '
        'chkPalabraCompleta
        '
        Me.chkPalabraCompleta.AutoSize = True
        Me.chkPalabraCompleta.Location = New System.Drawing.Point(15, 65)
        Me.chkPalabraCompleta.Name = "chkPalabraCompleta"
        Me.chkPalabraCompleta.Size = New System.Drawing.Size(145, 17)
        Me.chkPalabraCompleta.TabIndex = 3
        Me.chkPalabraCompleta.Text = "Solo palabras completas"
        '
        'chkHaciaArriba
        '
        Me.chkHaciaArriba.AutoSize = True
        Me.chkHaciaArriba.Location = New System.Drawing.Point(15, 88)
        Me.chkHaciaArriba.Name = "chkHaciaArriba"
        Me.chkHaciaArriba.Size = New System.Drawing.Size(86, 17)
        Me.chkHaciaArriba.TabIndex = 4
        Me.chkHaciaArriba.Text = "Hacia arriba"
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(206, 42)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(75, 23)
        Me.btnBuscar.TabIndex = 5
        Me.btnBuscar.Text = "&Buscar"
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Location = New System.Drawing.Point(206, 71)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 6
        Me.btnCancelar.Text = "&Cancelar"
        '
        'frmBuscar
        '
        Me.AcceptButton = Me.btnBuscar
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancelar
        Me.ClientSize = New System.Drawing.Size(293, 117)
        Me.Controls.Add(Me.lblBuscar)
        Me.Controls.Add(Me.txtBuscar)
        Me.Controls.Add(Me.chkMayusculas)
        Me.Controls.Add(Me.chkPalabraCompleta)
        Me.Controls.Add(Me.chkHaciaArriba)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.btnCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuscar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Buscar"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBuscar As System.Windows.Forms.Label
    Friend WithEvents txtBuscar As System.Windows.Forms.TextBox
    Friend WithEvents chkMayusculas As System.Windows.Forms.CheckBox
    Friend WithEvents chkPalabraCompleta As System.Windows.Forms.CheckBox
    Friend WithEvents chkHaciaArriba As System.Windows.Forms.CheckBox
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
End Class
