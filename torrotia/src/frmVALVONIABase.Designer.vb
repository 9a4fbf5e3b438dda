<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVALVONIABase
    Inherits torrotia.frmBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVALVONIABase))
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.btnSalir = New NetComponentes.NetButton(Me.components)
        Me.btnSoporte = New NetComponentes.NetButton(Me.components)
        Me.btnAyuda = New NetComponentes.NetButton(Me.components)
        Me.btnCancelar = New NetComponentes.NetButton(Me.components)
        Me.btnGuardar = New NetComponentes.NetButton(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.TabVALVONIA = New System.Windows.Forms.TabControl
        Me.tabGeneral = New System.Windows.Forms.TabPage
        Me.tabFicha2 = New System.Windows.Forms.TabPage
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.NetFunciones = New NetComponentes.NetFunciones(Me.components)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabVALVONIA.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.AntiAlias = True
        Me.Bar1.Controls.Add(Me.btnSalir)
        Me.Bar1.Controls.Add(Me.btnSoporte)
        Me.Bar1.Controls.Add(Me.btnAyuda)
        Me.Bar1.Controls.Add(Me.btnCancelar)
        Me.Bar1.Controls.Add(Me.btnGuardar)
        resources.ApplyResources(Me.Bar1, "Bar1")
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Stretch = True
        Me.Bar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Bar1.TabStop = False
        '
        'btnSalir
        '
        Me.btnSalir.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSalir.Bloqueado = False
        Me.btnSalir.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        resources.ApplyResources(Me.btnSalir, "btnSalir")
        Me.btnSalir.FocusCuesEnabled = False
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguno
        Me.btnSalir.ProcesoNombre = "btnSalir"
        Me.btnSalir.TeclaAbreviada = "F12"
        '
        'btnSoporte
        '
        Me.btnSoporte.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnSoporte.Bloqueado = False
        Me.btnSoporte.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        resources.ApplyResources(Me.btnSoporte, "btnSoporte")
        Me.btnSoporte.FocusCuesEnabled = False
        Me.btnSoporte.Name = "btnSoporte"
        Me.btnSoporte.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguno
        Me.btnSoporte.ProcesoNombre = "btnSoporte"
        Me.btnSoporte.TeclaAbreviada = "F11"
        '
        'btnAyuda
        '
        Me.btnAyuda.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnAyuda.Bloqueado = False
        Me.btnAyuda.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        resources.ApplyResources(Me.btnAyuda, "btnAyuda")
        Me.btnAyuda.FocusCuesEnabled = False
        Me.btnAyuda.Name = "btnAyuda"
        Me.btnAyuda.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguno
        Me.btnAyuda.ProcesoNombre = "btnAyuda"
        Me.btnAyuda.TeclaAbreviada = "F1"
        '
        'btnCancelar
        '
        Me.btnCancelar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnCancelar.Bloqueado = False
        Me.btnCancelar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.btnCancelar, "btnCancelar")
        Me.btnCancelar.FocusCuesEnabled = False
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguno
        Me.btnCancelar.ProcesoNombre = "btnCancelar"
        Me.btnCancelar.TeclaAbreviada = "ESC"
        '
        'btnGuardar
        '
        Me.btnGuardar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnGuardar.Bloqueado = False
        Me.btnGuardar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        resources.ApplyResources(Me.btnGuardar, "btnGuardar")
        Me.btnGuardar.FocusCuesEnabled = False
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.PermisoIdentificador = NetComponentes.NetButton.Identificador.Ninguno
        Me.btnGuardar.ProcesoNombre = "btnGuardar"
        Me.btnGuardar.TeclaAbreviada = "F10"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TabVALVONIA, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TabVALVONIA
        '
        Me.TabVALVONIA.Controls.Add(Me.tabGeneral)
        Me.TabVALVONIA.Controls.Add(Me.tabFicha2)
        resources.ApplyResources(Me.TabVALVONIA, "TabVALVONIA")
        Me.TabVALVONIA.Name = "TabVALVONIA"
        Me.TabVALVONIA.SelectedIndex = 0
        '
        'tabGeneral
        '
        resources.ApplyResources(Me.tabGeneral, "tabGeneral")
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.UseVisualStyleBackColor = True
        '
        'tabFicha2
        '
        resources.ApplyResources(Me.tabFicha2, "tabFicha2")
        Me.tabFicha2.Name = "tabFicha2"
        Me.tabFicha2.UseVisualStyleBackColor = True
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "add-icon.png")
        Me.ImageList.Images.SetKeyName(1, "delete-icon.png")
        Me.ImageList.Images.SetKeyName(2, "accept-icon.png")
        Me.ImageList.Images.SetKeyName(3, "arrow-refresh-icon.png")
        Me.ImageList.Images.SetKeyName(4, "clear-icon.png")
        Me.ImageList.Images.SetKeyName(5, "help-icon.png")
        Me.ImageList.Images.SetKeyName(6, "premium-support-icon.png")
        Me.ImageList.Images.SetKeyName(7, "door-out-icon.png")
        Me.ImageList.Images.SetKeyName(8, "disk-icon.png")
        Me.ImageList.Images.SetKeyName(9, "printer-icon.png")
        Me.ImageList.Images.SetKeyName(10, "setting-tools-icon.png")
        Me.ImageList.Images.SetKeyName(11, "page-copy-icon.png")
        Me.ImageList.Images.SetKeyName(12, "cancel-icon.png")
        Me.ImageList.Images.SetKeyName(13, "lock-icon.png")
        Me.ImageList.Images.SetKeyName(14, "change-password-icon.png")
        Me.ImageList.Images.SetKeyName(15, "participation-rate-icon.png")
        '
        'frmVALVONIABase
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Bar1)
        Me.KeyPreview = True
        Me.Name = "frmVALVONIABase"
        Me.Controls.SetChildIndex(Me.Bar1, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Bar1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabVALVONIA.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Public WithEvents btnSalir As NetComponentes.NetButton
    Public WithEvents btnSoporte As NetComponentes.NetButton
    Public WithEvents btnAyuda As NetComponentes.NetButton
    Public WithEvents btnCancelar As NetComponentes.NetButton
    Public WithEvents btnGuardar As NetComponentes.NetButton
    Public WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Protected Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents NetFunciones As NetComponentes.NetFunciones
    Protected Friend WithEvents tabFicha2 As System.Windows.Forms.TabPage
    Protected Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Protected Friend WithEvents TabVALVONIA As System.Windows.Forms.TabControl

End Class
