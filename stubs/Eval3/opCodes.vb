' Stand-in for the Eval3 expression evaluator library (Eval3.dll): the nodes of a parsed formula
' and the VB6-style operator rules they follow.
Imports System.Reflection

Friend Class opConstante
    Inherits opCode
    Private oValor As Object

    Public Sub New(ByVal valor As Object)
        oValor = valor
    End Sub

    Public Overrides ReadOnly Property value() As Object
        Get
            Return oValor
        End Get
    End Property
End Class

''' <summary>Lee una EvalVariable; cuando su Value cambia avisa ValueChanged.</summary>
Friend Class opVariable
    Inherits opCode
    Private oVariable As EvalVariable

    Public Sub New(ByVal variable As EvalVariable)
        oVariable = variable
        AddHandler oVariable.ValueChanged, AddressOf pdmAvisarCambio
    End Sub

    Public Overrides ReadOnly Property value() As Object
        Get
            Return oVariable.Value
        End Get
    End Property
End Class

''' <summary>Lee un campo o propiedad pública de un objeto de entorno cada vez que se evalúa.</summary>
Friend Class opMiembro
    Inherits opCode
    Private oObjeto As Object
    Private oMiembro As MemberInfo

    Public Sub New(ByVal objeto As Object, ByVal miembro As MemberInfo)
        oObjeto = objeto
        oMiembro = miembro
    End Sub

    Public Overrides ReadOnly Property value() As Object
        Get
            Dim v As Object
            If TypeOf oMiembro Is FieldInfo Then
                v = DirectCast(oMiembro, FieldInfo).GetValue(oObjeto)
            Else
                v = DirectCast(oMiembro, PropertyInfo).GetValue(oObjeto, Nothing)
            End If
            If TypeOf v Is EvalVariable Then Return DirectCast(v, EvalVariable).Value
            Return v
        End Get
    End Property
End Class

''' <summary>Llama a un método público de un objeto de entorno con los argumentos evaluados.</summary>
Friend Class opLlamada
    Inherits opCode
    Private oObjeto As Object
    Private oMetodo As MethodInfo
    Private oArgs As List(Of opCode)

    Public Sub New(ByVal objeto As Object, ByVal metodo As MethodInfo, ByVal args As List(Of opCode))
        oObjeto = objeto
        oMetodo = metodo
        oArgs = args
        For Each a As opCode In args
            pdmEscuchar(a)
        Next
    End Sub

    Public Overrides ReadOnly Property value() As Object
        Get
            Dim ps As ParameterInfo() = oMetodo.GetParameters()
            Dim oValores(ps.Length - 1) As Object
            For i As Integer = 0 To ps.Length - 1
                If i < oArgs.Count Then
                    Dim v As Object = oArgs(i).value
                    Dim t As Type = ps(i).ParameterType
                    If t.IsByRef Then t = t.GetElementType()
                    If t IsNot GetType(Object) AndAlso v IsNot Nothing AndAlso Not t.IsInstanceOfType(v) Then
                        Try
                            v = CTypeDynamic(v, t)
                        Catch ex As Exception
                            Throw New Exception("El argumento " & (i + 1) & " de '" & oMetodo.Name & "' no es del tipo esperado (" & t.Name & ").")
                        End Try
                    End If
                    oValores(i) = v
                Else
                    oValores(i) = ps(i).DefaultValue
                End If
            Next
            Try
                Return oMetodo.Invoke(If(oMetodo.IsStatic, Nothing, oObjeto), oValores)
            Catch ex As TargetInvocationException
                Throw New Exception("Error en la función '" & oMetodo.Name & "': " & ex.InnerException.Message, ex.InnerException)
            End Try
        End Get
    End Property
End Class

Friend Class opUnario
    Inherits opCode
    Private oOperador As String
    Private oOperando As opCode

    Public Sub New(ByVal operador As String, ByVal operando As opCode)
        oOperador = operador
        oOperando = operando
        pdmEscuchar(operando)
    End Sub

    Public Overrides ReadOnly Property value() As Object
        Get
            Dim v As Object = oOperando.value
            If oOperador = "-" Then Return -Reglas.fcnNumero(v)
            ' Not: lógico sobre Boolean, por bits sobre números (como VB6)
            If TypeOf v Is Boolean Then Return Not CBool(v)
            Return CDbl(Not Reglas.fcnEntero(v))
        End Get
    End Property
End Class

Friend Class opBinario
    Inherits opCode
    Private oOperador As String
    Private oIzq As opCode
    Private oDer As opCode

    Public Sub New(ByVal operador As String, ByVal izq As opCode, ByVal der As opCode)
        oOperador = operador
        oIzq = izq
        oDer = der
        pdmEscuchar(izq)
        pdmEscuchar(der)
    End Sub

    Public Overrides ReadOnly Property value() As Object
        Get
            Return Reglas.fcnOperar(oOperador, oIzq.value, oDer.value)
        End Get
    End Property
End Class

''' <summary>Reglas de los operadores al estilo VB6.</summary>
Friend Module Reglas

    Public Function fcnNumero(ByVal v As Object) As Double
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return 0
        ' En VB6 una fecha es un número de días (OLE Automation)
        If TypeOf v Is Date Then Return CDate(v).ToOADate()
        If TypeOf v Is String AndAlso Not IsNumeric(v) Then
            Throw New Exception("No se puede usar '" & CStr(v) & "' como número.")
        End If
        Try
            Return CDbl(v)
        Catch ex As InvalidCastException
            Throw New Exception("No se puede usar un valor de tipo " & v.GetType().Name & " como número.")
        End Try
    End Function

    Public Function fcnEntero(ByVal v As Object) As Long
        Return CLng(fcnNumero(v))
    End Function

    Private Function fcnEsNumerico(ByVal v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is Boolean OrElse (Not TypeOf v Is String AndAlso Not TypeOf v Is Date AndAlso IsNumeric(v))
    End Function

    Public Function fcnOperar(ByVal oOp As String, ByVal a As Object, ByVal b As Object) As Object
        Select Case oOp
            Case "&"
                Return Evaluator.ConvertToString(a) & Evaluator.ConvertToString(b)
            Case "+"
                If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
                If TypeOf a Is Date AndAlso Not TypeOf b Is Date Then Return CDate(a).AddDays(fcnNumero(b))
                If TypeOf b Is Date AndAlso Not TypeOf a Is Date Then Return CDate(b).AddDays(fcnNumero(a))
                Return fcnNumero(a) + fcnNumero(b)
            Case "-"
                ' Fecha - fecha da los días entre ambas; fecha - número da otra fecha
                If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return (CDate(a) - CDate(b)).TotalDays
                If TypeOf a Is Date Then Return CDate(a).AddDays(-fcnNumero(b))
                Return fcnNumero(a) - fcnNumero(b)
            Case "*"
                Return fcnNumero(a) * fcnNumero(b)
            Case "/"
                Dim d As Double = fcnNumero(b)
                If d = 0 Then Throw New Exception("División por cero.")
                Return fcnNumero(a) / d
            Case "\"
                Dim d As Long = fcnEntero(b)
                If d = 0 Then Throw New Exception("División por cero.")
                Return CDbl(fcnEntero(a) \ d)
            Case "MOD"
                Dim d As Double = fcnNumero(b)
                If d = 0 Then Throw New Exception("División por cero.")
                Return fcnNumero(a) Mod d
            Case "^"
                Return Math.Pow(fcnNumero(a), fcnNumero(b))
            Case "AND"
                If TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then Return CBool(a) AndAlso CBool(b)
                Return CDbl(fcnEntero(a) And fcnEntero(b))
            Case "OR"
                If TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then Return CBool(a) OrElse CBool(b)
                Return CDbl(fcnEntero(a) Or fcnEntero(b))
            Case Else
                Dim c As Integer = fcnComparar(a, b)
                Select Case oOp
                    Case "=" : Return c = 0
                    Case "<>" : Return c <> 0
                    Case "<" : Return c < 0
                    Case ">" : Return c > 0
                    Case "<=" : Return c <= 0
                    Case Else : Return c >= 0
                End Select
        End Select
    End Function

    Private Function fcnComparar(ByVal a As Object, ByVal b As Object) As Integer
        If TypeOf a Is Date AndAlso TypeOf b Is Date Then Return Date.Compare(CDate(a), CDate(b))
        If TypeOf a Is String AndAlso TypeOf b Is String Then Return String.CompareOrdinal(CStr(a), CStr(b))
        If (fcnEsNumerico(a) OrElse TypeOf a Is Date OrElse IsNumeric(a)) AndAlso (fcnEsNumerico(b) OrElse TypeOf b Is Date OrElse IsNumeric(b)) Then
            Return fcnNumero(a).CompareTo(fcnNumero(b))
        End If
        Return String.CompareOrdinal(Evaluator.ConvertToString(a), Evaluator.ConvertToString(b))
    End Function

End Module
