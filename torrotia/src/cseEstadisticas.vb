' Builds a pie chart of how many cases of each process type started within a date range, and
' returns the counts table. The statistics method turns the two dates into whole-day bounds and
' runs one grouped MySQL query. It fills a DataTable from the results, then resets the pane of the
' passed ZedGraph control and adds one slice per row. RandomRGBColor supplies each slice's colour
' from the instance's shared Random.
Option Compare Text
Option Explicit On
Option Strict On
Imports MySql.Data.MySqlClient
Imports torrotia.tblTablasInternas
Imports ZedGraph
Imports System.Data

Public Class cseEstadisticas

#Region "Propiedades"
    ''' <summary>
    ''' Created once per instance, so repeated colour requests keep advancing one sequence instead
    ''' of reseeding on every call.
    ''' </summary>
    Private m_Rnd As New Random
    Private strSQL As String
#End Region

#Region "Metodos"
    Public Function fcnEstadisticasPorProcesos(ByVal FechaDesde As Date, ByVal FechaHasta As Date, ByVal ZedGraph As ZedGraphControl) As DataTable
        '--------: Muestra estadisticas por tipos de procesos

        Dim oDataAdapter As New MySqlDataAdapter
        Dim oDataTable As New DataTable
        Dim sFecha1 As String
        Dim sFecha2 As String
        Dim oDataRow As DataRow

        Dim GraphPane As New ZedGraph.GraphPane

        ' Padding the dates to midnight and 23:59:59 makes the BETWEEN cover both end days in
        ' full, so a case started late on the last day still counts.
        sFecha1 = Format(FechaDesde, "yyyy-MM-dd 00:00:00")
        sFecha2 = Format(FechaHasta, "yyyy-MM-dd 23:59:59")

        Try
            ' The chart is drawn on the control's own pane, so its settings and slices appear in
            ' the passed control.
            GraphPane = ZedGraph.GraphPane
            Using cnxBase As New MySqlConnection(oConexionString)
            Dim oComando As MySqlCommand = cnxBase.CreateCommand
            oComando.CommandType = CommandType.Text  '--: Tipo de Comando a ejecutar
            cnxBase.Open()
            oComando.Connection = cnxBase  'Abro conexión

            '--: Consulta SQL
            strSQL = "SELECT EXPEDIENTES.ID_EXPEDIENTE, " _
                   & "EXPEDIENTES.ID_ESTADO," _
                   & "EXPEDIENTES.ID_TIPOPROCESO, " _
                   & "EXPEDIENTES.ID_TIPOEXPEDIENTE, " _
                   & "EXPEDIENTES.FECHA_INICIO, " _
                   & "EXPEDIENTES.FECHA_FIN, " _
                   & "ESTADOSEXPEDIENTES.DESCRIPCION AS ESTADO, " _
                   & "TIPOSPROCESOS.DESCRIPCION AS TIPOPROCESO, " _
                   & "TIPOSEXPEDIENTES.DESCRIPCION AS TIPOEXPEDIENTE, " _
                   & "ACCUSUARIOS.NOMBRE_APELLIDO, " _
                   & "EXPEDIENTESACCESOS.ID_USUARIO ACCESO, COUNT(DISTINCT EXPEDIENTES.ID_EXPEDIENTE) AS CONT_TIPOPROCESO " _
                   & "FROM EXPEDIENTES LEFT JOIN ESTADOSEXPEDIENTES ON ESTADOSEXPEDIENTES.ID_ESTADO = EXPEDIENTES.ID_ESTADO  " _
                   & "LEFT JOIN TIPOSPROCESOS ON TIPOSPROCESOS.ID_TIPOPROCESO = EXPEDIENTES.ID_TIPOPROCESO " _
                   & "LEFT JOIN TIPOSEXPEDIENTES ON TIPOSEXPEDIENTES.ID_TIPOEXPEDIENTE = EXPEDIENTES.ID_TIPOEXPEDIENTE " _
                   & "LEFT JOIN ACCUSUARIOS ON ACCUSUARIOS.ID_USUARIO = EXPEDIENTES.ID_USUARIO  " _
                   & "LEFT JOIN EXPEDIENTESACCESOS ON EXPEDIENTESACCESOS.ID_EXPEDIENTE = EXPEDIENTES.ID_EXPEDIENTE "

            ' Only the start date filters rows, so a case that started before the range and ended
            ' inside it is not counted.
            strSQL &= "WHERE EXPEDIENTES.FECHA_INICIO BETWEEN @FechaDesde AND @FechaHasta "
            ' Groups by process type, so CONT_TIPOPROCESO is the number of distinct cases in each
            ' type.
            strSQL &= "GROUP BY EXPEDIENTES.ID_TIPOPROCESO "

            oComando.Parameters.AddWithValue("@FechaDesde", sFecha1)
            oComando.Parameters.AddWithValue("@FechaHasta", sFecha2)

            oComando.CommandText = strSQL  'Asigno consulta al comando
            oDataAdapter.SelectCommand = oComando
            oDataAdapter.Fill(oDataTable)    'Cargo en el dataTable

            '----
            GraphPane.GraphObjList.Clear()
            GraphPane.CurveList.Clear()
            GraphPane.Title.Text = "Procesos por tipo"
            GraphPane.Title.FontSpec.Size = 16
            GraphPane.Title.FontSpec.Family = "Arial"
            GraphPane.Border.IsVisible = False
            GraphPane.Legend.IsVisible = True
            GraphPane.XAxis.IsVisible = False
            GraphPane.YAxis.IsVisible = False

            For Each oDataRow In oDataTable.Rows
                ' Each slice's size is the type's count, pulled out by 0.05 of the radius. Its
                ' legend text is the type name with the count in brackets, such as "Name ( 3 ) ".
                GraphPane.AddPieSlice(CDbl(oDataRow.Item("CONT_TIPOPROCESO")), RandomRGBColor(), 0.05, oDataRow.Item("TIPOPROCESO").ToString & " ( " & oDataRow.Item("CONT_TIPOPROCESO").ToString & " ) ")
            Next


            ' AxisChange recalculates the pane's layout for the new slices, and Refresh then
            ' repaints the control.
            ZedGraph.AxisChange()

            ZedGraph.Refresh()

            cnxBase.Close()


            Return oDataTable
            End Using
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Function

    Public Function RandomRGBColor() As Color
        ' Next's upper bound is exclusive, so each channel falls between 0 and 254, and alpha 255
        ' keeps every slice opaque.
        Return Color.FromArgb(255, m_Rnd.Next(0, 255), m_Rnd.Next(0, 255), m_Rnd.Next(0, 255))
    End Function


#End Region


End Class
