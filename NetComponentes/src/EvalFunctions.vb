''' <summary>
''' Functions that NetFormula adds to its evaluator. The formulas written by frmFechas call
''' Date(año, mes, dia) and Round(Date(...) - Date(...)); the evaluator finds these public methods
''' by name.
''' </summary>
Public Class EvalFunctions
    Implements Eval3.iEvalFunctions

    ''' <summary>
    ''' No further function set is chained behind this one.
    ''' </summary>
    Public Function InheritedFunctions() As Eval3.iEvalFunctions Implements Eval3.iEvalFunctions.InheritedFunctions
        Return Nothing
    End Function

    ''' <summary>
    ''' The date of the given year, month and day, e.g. Date(2013,03,05).
    ''' </summary>
    Public Function [Date](ByVal oAnio As Integer, ByVal oMes As Integer, ByVal oDia As Integer) As Date
        Return New Date(oAnio, oMes, oDia)
    End Function

    ''' <summary>
    ''' Rounds to oDecimales places. A difference of two dates (a TimeSpan) counts in days, so
    ''' Round(Date(2013,03,05)-Date(2013,03,01)) is 4.
    ''' </summary>
    Public Function Round(ByVal oValor As Object, Optional ByVal oDecimales As Integer = 0) As Double
        Dim oNumero As Double
        If TypeOf oValor Is TimeSpan Then
            oNumero = CType(oValor, TimeSpan).TotalDays
        ElseIf TypeOf oValor Is Date Then
            oNumero = CDate(oValor).ToOADate()
        Else
            oNumero = CDbl(oValor)
        End If
        Return Math.Round(oNumero, oDecimales)
    End Function
End Class
