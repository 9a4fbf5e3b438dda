' Stand-in for the Microsoft Report Viewer WinForms control (Microsoft.Reporting.WinForms.dll), which no
' package registry serves. It does not render .rdlc layouts: RefreshReport shows the report name, its
' parameters (name = value) and one grid per data source with its rows.
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing.Printing
Imports System.IO

Public Enum PageCountMode
    Estimate
    Actual
End Enum

Public Enum DisplayMode
    Normal
    PrintLayout
End Enum

Public Class ReportParameter
    Private oName As String
    Private oValue As String

    Public Sub New(ByVal name As String, ByVal value As String)
        oName = name
        oValue = value
    End Sub

    Public ReadOnly Property Name() As String
        Get
            Return oName
        End Get
    End Property

    Public ReadOnly Property Value() As String
        Get
            Return oValue
        End Get
    End Property
End Class

Public Class ReportDataSource
    Private oName As String
    Private oValue As Object

    Public Sub New()
    End Sub

    Public Sub New(ByVal name As String, ByVal value As Object)
        oName = name
        oValue = value
    End Sub

    Public Property Name() As String
        Get
            Return oName
        End Get
        Set(ByVal value As String)
            oName = value
        End Set
    End Property

    ''' <summary>Los datos: una DataTable (o cualquier lista que acepte un DataGridView).</summary>
    Public Property Value() As Object
        Get
            Return oValue
        End Get
        Set(ByVal value As Object)
            oValue = value
        End Set
    End Property
End Class

Public Class ReportDataSourceCollection
    Inherits System.Collections.ObjectModel.Collection(Of ReportDataSource)
End Class

Public Class LocalReport
    Private oDataSources As New ReportDataSourceCollection
    Private oParametros As New List(Of ReportParameter)
    Private oReportPath As String

    ''' <summary>
    ''' The stub never opens the file at this path and reads no layout from it; only its file name
    ''' reaches the title in RefreshReport, whereas the real LocalReport loads the report definition
    ''' from it.
    ''' </summary>
    Public Property ReportPath() As String
        Get
            Return oReportPath
        End Get
        Set(ByVal value As String)
            oReportPath = value
        End Set
    End Property

    Public ReadOnly Property DataSources() As ReportDataSourceCollection
        Get
            Return oDataSources
        End Get
    End Property

    ''' <summary>Un parámetro con el mismo nombre reemplaza al anterior.</summary>
    Public Sub SetParameters(ByVal parameters As IEnumerable(Of ReportParameter))
        ' Any parameter name is kept here, whereas the real LocalReport throws when a parameter is
        ' not defined in the report.
        For Each p As ReportParameter In parameters
            oParametros.RemoveAll(Function(x) String.Equals(x.Name, p.Name, StringComparison.OrdinalIgnoreCase))
            oParametros.Add(p)
        Next
    End Sub

    Friend ReadOnly Property Parametros() As List(Of ReportParameter)
        Get
            Return oParametros
        End Get
    End Property

    ''' <summary>Nada que recalcular: los datos se leen al mostrar el informe.</summary>
    Public Sub Refresh()
    End Sub
End Class

Public Class ReportViewer
    Inherits UserControl

    Private oLocalReport As New LocalReport
    Private oPageCountMode As PageCountMode = PageCountMode.Estimate
    Private oPrinterSettings As New PrinterSettings
    Private oDisplayMode As DisplayMode = DisplayMode.Normal
    Private pnlContenido As New FlowLayoutPanel

    Public Sub New()
        pnlContenido.Dock = DockStyle.Fill
        pnlContenido.AutoScroll = True
        pnlContenido.FlowDirection = FlowDirection.TopDown
        pnlContenido.WrapContents = False
        pnlContenido.BackColor = SystemColors.Window
        Me.Controls.Add(pnlContenido)
    End Sub

    Public ReadOnly Property LocalReport() As LocalReport
        Get
            Return oLocalReport
        End Get
    End Property

    ''' <summary>
    ''' Stored only: nothing in this stub reads it, so it has no effect on what RefreshReport shows,
    ''' unlike the real viewer, where it governs the page count.
    ''' </summary>
    Public Property PageCountMode() As PageCountMode
        Get
            Return oPageCountMode
        End Get
        Set(ByVal value As PageCountMode)
            oPageCountMode = value
        End Set
    End Property

    ''' <summary>
    ''' Held only; this stub never prints, so these settings are not used.
    ''' </summary>
    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
    Public Property PrinterSettings() As PrinterSettings
        Get
            Return oPrinterSettings
        End Get
        Set(ByVal value As PrinterSettings)
            oPrinterSettings = value
        End Set
    End Property

    ''' <summary>PrintLayout muestra el informe sobre fondo gris, como una hoja.</summary>
    Public Sub SetDisplayMode(ByVal mode As DisplayMode)
        oDisplayMode = mode
        pnlContenido.BackColor = If(mode = DisplayMode.PrintLayout, SystemColors.ControlDark, SystemColors.Window)
    End Sub

    ''' <summary>Muestra el nombre del informe, sus parámetros y los datos de cada origen.</summary>
    Public Sub RefreshReport()
        pnlContenido.SuspendLayout()
        For Each c As Control In pnlContenido.Controls.Cast(Of Control)().ToList()
            pnlContenido.Controls.Remove(c)
            c.Dispose()
        Next
        Dim oAncho As Integer = Math.Max(200, pnlContenido.ClientSize.Width - 25)

        Dim oNombre As String = If(String.IsNullOrEmpty(oLocalReport.ReportPath), "(sin informe)", Path.GetFileNameWithoutExtension(oLocalReport.ReportPath.Replace("\"c, "/"c)))
        Dim lblTitulo As New Label With {.Text = oNombre, .AutoSize = True, .Font = New Font(Me.Font.FontFamily, 12, FontStyle.Bold), .Margin = New Padding(8)}
        pnlContenido.Controls.Add(lblTitulo)

        If oLocalReport.Parametros.Count > 0 Then
            Dim sb As New System.Text.StringBuilder
            For Each p As ReportParameter In oLocalReport.Parametros
                sb.AppendLine(p.Name & " = " & p.Value)
            Next
            Dim lblParametros As New Label With {.Text = sb.ToString(), .AutoSize = True, .Margin = New Padding(8, 0, 8, 8)}
            pnlContenido.Controls.Add(lblParametros)
        End If

        For Each ds As ReportDataSource In oLocalReport.DataSources
            Dim oFilas As Integer = 0
            If TypeOf ds.Value Is DataTable Then oFilas = DirectCast(ds.Value, DataTable).Rows.Count
            Dim lblOrigen As New Label With {.Text = ds.Name & " (" & oFilas & " filas)", .AutoSize = True, .Font = New Font(Me.Font, FontStyle.Bold), .Margin = New Padding(8, 8, 8, 2)}
            Dim dgv As New DataGridView With {
                .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells,
                .Width = oAncho, .Height = 60 + Math.Min(oFilas, 15) * 22, .Margin = New Padding(8, 0, 8, 8),
                .BackgroundColor = SystemColors.Window}
            pnlContenido.Controls.Add(lblOrigen)
            pnlContenido.Controls.Add(dgv)
            dgv.DataSource = ds.Value
            dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        Next
        pnlContenido.ResumeLayout()
    End Sub
End Class
