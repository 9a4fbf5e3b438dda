<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEsperar
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEsperar))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCancelar = New NetComponentes.NetButton(Me.components)
        Me.gboxPrincipal = New System.Windows.Forms.GroupBox()
        Me.NetLabel1 = New NetComponentes.NetLabel(Me.components)
        Me.picCirculo = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.gboxPrincipal.SuspendLayout()
        CType(Me.picCirculo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.gboxPrincipal, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 62.35294!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 37.64706!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(288, 85)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Azure
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 71.38461!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.61539!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnCancelar, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 55)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(282, 27)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'btnCancelar
        '
        Me.btnCancelar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelar.Bloqueado = False
        Me.btnCancelar.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancelar.Enabled = False
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.Location = New System.Drawing.Point(204, 3)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.PermisoIdentificador = NetComponentes.NetButton.Identificador.NINGUNO
        Me.btnCancelar.ProcesoNombre = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 21)
        Me.btnCancelar.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnCancelar.TabIndex = 0
        Me.btnCancelar.Text = "&Cancelar"
        '
        'gboxPrincipal
        '
        Me.gboxPrincipal.BackColor = System.Drawing.Color.Azure
        Me.gboxPrincipal.Controls.Add(Me.NetLabel1)
        Me.gboxPrincipal.Controls.Add(Me.picCirculo)
        Me.gboxPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gboxPrincipal.Location = New System.Drawing.Point(3, 3)
        Me.gboxPrincipal.Name = "gboxPrincipal"
        Me.gboxPrincipal.Size = New System.Drawing.Size(282, 46)
        Me.gboxPrincipal.TabIndex = 1
        Me.gboxPrincipal.TabStop = False
        '
        'NetLabel1
        '
        Me.NetLabel1.BackgroundStyle.Class = ""
        Me.NetLabel1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NetLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetLabel1.Location = New System.Drawing.Point(52, 17)
        Me.NetLabel1.Name = "NetLabel1"
        Me.NetLabel1.Size = New System.Drawing.Size(130, 17)
        Me.NetLabel1.TabIndex = 3
        Me.NetLabel1.Text = "Procesando..."
        '
        'picCirculo
        '
        Me.picCirculo.Image = CType(resources.GetObject("picCirculo.Image"), System.Drawing.Image)
        Me.picCirculo.Location = New System.Drawing.Point(9, 9)
        Me.picCirculo.Name = "picCirculo"
        Me.picCirculo.Size = New System.Drawing.Size(37, 34)
        Me.picCirculo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picCirculo.TabIndex = 2
        Me.picCirculo.TabStop = False
        '
        'frmEsperar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(288, 85)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEsperar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEsperar"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.gboxPrincipal.ResumeLayout(False)
        CType(Me.picCirculo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCancelar As NetComponentes.NetButton
    Friend WithEvents gboxPrincipal As System.Windows.Forms.GroupBox
    Friend WithEvents picCirculo As System.Windows.Forms.PictureBox
    Friend WithEvents NetLabel1 As NetComponentes.NetLabel
End Class
