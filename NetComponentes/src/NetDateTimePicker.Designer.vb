<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NetDateTimePicker
    Inherits DevComponents.Editors.DateTimeAdv.DateTimeInput

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Requerido para la compatibilidad con el Diseñador de composiciones de clases Windows.Forms
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'El Diseñador de componentes requiere esta llamada.
        InitializeComponent()

    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NetDateTimePicker))
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.RequeridoProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RequeridoProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.ImageList.Images.SetKeyName(10, "green-icon.png")
        Me.ImageList.Images.SetKeyName(11, "red-icon.png")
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
        'NetDateTimePicker
        '
        Me.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.MonthCalendar.BackgroundStyle.Class = ""
        Me.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCalendar.CommandsBackgroundStyle.Class = ""
        Me.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCalendar.DisplayMonth = New Date(2013, 8, 1, 0, 0, 0, 0)
        Me.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.MonthCalendar.NavigationBackgroundStyle.Class = ""
        Me.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RequeridoProvider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents RequeridoProvider As System.Windows.Forms.ErrorProvider
End Class
