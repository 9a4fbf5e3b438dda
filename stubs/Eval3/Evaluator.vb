' Stand-in for the Eval3 expression evaluator library (Eval3.dll), which no package registry serves.
' Only what NetComponentes' NetFormula calls is here: Evaluator, opCode, EvalVariable, iEvalFunctions
' and eParserSyntax. It evaluates VB6-style expressions with a small recursive-descent parser.
Imports System.Globalization
Imports System.Reflection

''' <summary>
''' Sintaxis de las expresiones. Sólo se usa la de Visual Basic 6.
''' </summary>
Public Enum eParserSyntax
    VisualBasic6
End Enum

Public Delegate Sub ValueChangedEventHandler(ByVal Sender As Object, ByVal e As EventArgs)

''' <summary>
''' Un juego de funciones para las fórmulas. InheritedFunctions devuelve otro juego cuyas
''' funciones también se buscan (o Nothing).
''' </summary>
Public Interface iEvalFunctions
    Function InheritedFunctions() As iEvalFunctions
End Interface

''' <summary>
''' Variable con nombre que una fórmula lee. Al cambiar Value, toda fórmula que la lee avisa ValueChanged.
''' </summary>
Public Class EvalVariable
    Private oName As String
    Private oValue As Object
    Private oDescription As String
    Private oSystemType As Type

    Public Event ValueChanged As ValueChangedEventHandler

    Public Sub New(ByVal name As String, ByVal value As Object, ByVal description As String, ByVal type As Type)
        oName = name
        oDescription = description
        oSystemType = type
        oValue = value
    End Sub

    Public Property Value() As Object
        Get
            Return oValue
        End Get
        Set(ByVal value As Object)
            oValue = value
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Set
    End Property
End Class

''' <summary>
''' Una fórmula ya analizada (o una parte de ella). value la calcula cada vez que se lee.
''' </summary>
Public MustInherit Class opCode
    Public Event ValueChanged As ValueChangedEventHandler

    Public MustOverride ReadOnly Property value() As Object

    Friend Sub pdmAvisarCambio(ByVal Sender As Object, ByVal e As EventArgs)
        RaiseEvent ValueChanged(Me, EventArgs.Empty)
    End Sub

    ''' <summary>Los cambios de un operando se avisan hacia arriba.</summary>
    Friend Sub pdmEscuchar(ByVal oHijo As opCode)
        AddHandler oHijo.ValueChanged, AddressOf pdmAvisarCambio
    End Sub
End Class

''' <summary>
''' Analiza fórmulas de estilo VB6: números, "textos", #fechas#, + - * / ^ \ Mod &amp;, = &lt;&gt; &lt; &gt; &lt;= &gt;=,
''' And/Or/Not, paréntesis, signo menos, variables y llamadas a funciones de los objetos de entorno.
''' </summary>
Public Class Evaluator
    Private oCaseSensitive As Boolean
    Private oEntornos As New List(Of Object)

    ' Estado del análisis en curso
    Private oTexto As String
    Private oPos As Integer
    Private oTokTipo As TipoToken
    Private oTokTexto As String
    Private oTokValor As Object
    Private oTokPos As Integer

    Private Enum TipoToken
        Fin
        Numero
        Texto
        Fecha
        Identificador
        Operador
    End Enum

    Public Sub New(ByVal syntax As eParserSyntax, ByVal caseSensitive As Boolean)
        oCaseSensitive = caseSensitive
    End Sub

    ''' <summary>
    ''' Agrega un objeto cuyos campos, propiedades y métodos públicos se pueden usar en las fórmulas.
    ''' </summary>
    Public Sub AddEnvironmentFunctions(ByVal obj As Object)
        If obj IsNot Nothing Then oEntornos.Add(obj)
    End Sub

    ''' <summary>
    ''' Analiza la fórmula y devuelve su árbol. Una fórmula inválida lanza una excepción con el motivo.
    ''' </summary>
    Public Function Parse(ByVal str As String) As opCode
        oTexto = If(str, "")
        oPos = 0
        pdmSiguienteToken()
        If oTokTipo = TipoToken.Fin Then Throw New Exception("La fórmula está vacía.")
        Dim oResultado As opCode = fcnOr()
        If oTokTipo <> TipoToken.Fin Then pdmError("no se esperaba '" & oTokTexto & "'")
        Return oResultado
    End Function

    Public Shared Function ConvertToString(ByVal value As Object) As String
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
        If TypeOf value Is String Then Return CStr(value)
        If TypeOf value Is Date OrElse TypeOf value Is Boolean OrElse IsNumeric(value) Then Return CStr(value)
        Return value.ToString()
    End Function

#Region "Lexer"
    Private Sub pdmError(ByVal oMotivo As String)
        Throw New Exception("Error en la fórmula, posición " & (oTokPos + 1) & ": " & oMotivo & ".")
    End Sub

    Private Sub pdmSiguienteToken()
        While oPos < oTexto.Length AndAlso Char.IsWhiteSpace(oTexto(oPos))
            oPos += 1
        End While
        oTokPos = oPos
        oTokValor = Nothing
        If oPos >= oTexto.Length Then
            oTokTipo = TipoToken.Fin
            oTokTexto = "fin de la fórmula"
            Return
        End If
        Dim c As Char = oTexto(oPos)
        If Char.IsDigit(c) OrElse (c = "."c AndAlso oPos + 1 < oTexto.Length AndAlso Char.IsDigit(oTexto(oPos + 1))) Then
            Dim oInicio As Integer = oPos
            While oPos < oTexto.Length AndAlso Char.IsDigit(oTexto(oPos))
                oPos += 1
            End While
            If oPos < oTexto.Length AndAlso oTexto(oPos) = "."c Then
                oPos += 1
                While oPos < oTexto.Length AndAlso Char.IsDigit(oTexto(oPos))
                    oPos += 1
                End While
            End If
            ' Exponente (1.5E3) sólo si le siguen dígitos
            If oPos < oTexto.Length AndAlso Char.ToUpperInvariant(oTexto(oPos)) = "E"c Then
                Dim p As Integer = oPos + 1
                If p < oTexto.Length AndAlso (oTexto(p) = "+"c OrElse oTexto(p) = "-"c) Then p += 1
                If p < oTexto.Length AndAlso Char.IsDigit(oTexto(p)) Then
                    oPos = p
                    While oPos < oTexto.Length AndAlso Char.IsDigit(oTexto(oPos))
                        oPos += 1
                    End While
                End If
            End If
            oTokTexto = oTexto.Substring(oInicio, oPos - oInicio)
            oTokTipo = TipoToken.Numero
            oTokValor = Double.Parse(oTokTexto, NumberStyles.Float, CultureInfo.InvariantCulture)
        ElseIf c = """"c Then
            Dim sb As New System.Text.StringBuilder
            oPos += 1
            Do
                If oPos >= oTexto.Length Then pdmError("falta cerrar el texto con comillas")
                If oTexto(oPos) = """"c Then
                    If oPos + 1 < oTexto.Length AndAlso oTexto(oPos + 1) = """"c Then
                        sb.Append(""""c)
                        oPos += 2
                    Else
                        oPos += 1
                        Exit Do
                    End If
                Else
                    sb.Append(oTexto(oPos))
                    oPos += 1
                End If
            Loop
            oTokTipo = TipoToken.Texto
            oTokValor = sb.ToString()
            oTokTexto = oTexto.Substring(oTokPos, oPos - oTokPos)
        ElseIf c = "#"c Then
            Dim oFin As Integer = oTexto.IndexOf("#"c, oPos + 1)
            If oFin < 0 Then pdmError("falta cerrar la fecha con #")
            oTokTexto = oTexto.Substring(oPos, oFin - oPos + 1)
            Dim oFecha As Date
            If Not Date.TryParse(oTexto.Substring(oPos + 1, oFin - oPos - 1), CultureInfo.InvariantCulture, DateTimeStyles.None, oFecha) Then
                pdmError("fecha inválida " & oTokTexto)
            End If
            oTokTipo = TipoToken.Fecha
            oTokValor = oFecha
            oPos = oFin + 1
        ElseIf Char.IsLetter(c) OrElse c = "_"c Then
            Dim oInicio As Integer = oPos
            While oPos < oTexto.Length AndAlso (Char.IsLetterOrDigit(oTexto(oPos)) OrElse oTexto(oPos) = "_"c)
                oPos += 1
            End While
            oTokTexto = oTexto.Substring(oInicio, oPos - oInicio)
            Select Case oTokTexto.ToUpperInvariant()
                Case "MOD", "AND", "OR", "NOT"
                    oTokTipo = TipoToken.Operador
                    oTokTexto = oTokTexto.ToUpperInvariant()
                Case Else
                    oTokTipo = TipoToken.Identificador
            End Select
        Else
            Dim oDos As String = If(oPos + 1 < oTexto.Length, oTexto.Substring(oPos, 2), "")
            If oDos = "<>" OrElse oDos = "<=" OrElse oDos = ">=" Then
                oTokTexto = oDos
                oPos += 2
            ElseIf "+-*/^\&()=<>,".IndexOf(c) >= 0 Then
                oTokTexto = c.ToString()
                oPos += 1
            Else
                pdmError("carácter no válido '" & c & "'")
            End If
            oTokTipo = TipoToken.Operador
        End If
    End Sub

    Private Function fcnEs(ByVal oOperador As String) As Boolean
        Return oTokTipo = TipoToken.Operador AndAlso oTokTexto = oOperador
    End Function

    Private Sub pdmEsperar(ByVal oOperador As String)
        If Not fcnEs(oOperador) Then pdmError("se esperaba '" & oOperador & "' y se encontró '" & oTokTexto & "'")
        pdmSiguienteToken()
    End Sub
#End Region

#Region "Parser"
    Private Function fcnOr() As opCode
        Dim oIzq As opCode = fcnAnd()
        While fcnEs("OR")
            pdmSiguienteToken()
            oIzq = New opBinario("OR", oIzq, fcnAnd())
        End While
        Return oIzq
    End Function

    Private Function fcnAnd() As opCode
        Dim oIzq As opCode = fcnNot()
        While fcnEs("AND")
            pdmSiguienteToken()
            oIzq = New opBinario("AND", oIzq, fcnNot())
        End While
        Return oIzq
    End Function

    Private Function fcnNot() As opCode
        If fcnEs("NOT") Then
            pdmSiguienteToken()
            Return New opUnario("NOT", fcnNot())
        End If
        Return fcnComparacion()
    End Function

    Private Function fcnComparacion() As opCode
        Dim oIzq As opCode = fcnConcatenar()
        While fcnEs("=") OrElse fcnEs("<>") OrElse fcnEs("<") OrElse fcnEs(">") OrElse fcnEs("<=") OrElse fcnEs(">=")
            Dim oOp As String = oTokTexto
            pdmSiguienteToken()
            oIzq = New opBinario(oOp, oIzq, fcnConcatenar())
        End While
        Return oIzq
    End Function

    Private Function fcnConcatenar() As opCode
        Dim oIzq As opCode = fcnSuma()
        While fcnEs("&")
            pdmSiguienteToken()
            oIzq = New opBinario("&", oIzq, fcnSuma())
        End While
        Return oIzq
    End Function

    Private Function fcnSuma() As opCode
        Dim oIzq As opCode = fcnModulo()
        While fcnEs("+") OrElse fcnEs("-")
            Dim oOp As String = oTokTexto
            pdmSiguienteToken()
            oIzq = New opBinario(oOp, oIzq, fcnModulo())
        End While
        Return oIzq
    End Function

    Private Function fcnModulo() As opCode
        Dim oIzq As opCode = fcnDivisionEntera()
        While fcnEs("MOD")
            pdmSiguienteToken()
            oIzq = New opBinario("MOD", oIzq, fcnDivisionEntera())
        End While
        Return oIzq
    End Function

    Private Function fcnDivisionEntera() As opCode
        Dim oIzq As opCode = fcnProducto()
        While fcnEs("\")
            pdmSiguienteToken()
            oIzq = New opBinario("\", oIzq, fcnProducto())
        End While
        Return oIzq
    End Function

    Private Function fcnProducto() As opCode
        Dim oIzq As opCode = fcnSigno()
        While fcnEs("*") OrElse fcnEs("/")
            Dim oOp As String = oTokTexto
            pdmSiguienteToken()
            oIzq = New opBinario(oOp, oIzq, fcnSigno())
        End While
        Return oIzq
    End Function

    Private Function fcnSigno() As opCode
        If fcnEs("-") Then
            pdmSiguienteToken()
            Return New opUnario("-", fcnSigno())
        ElseIf fcnEs("+") Then
            pdmSiguienteToken()
            Return fcnSigno()
        End If
        Return fcnPotencia()
    End Function

    ''' <summary>^ liga más que el signo: -2^2 = -4, y 2^-1 = 0.5.</summary>
    Private Function fcnPotencia() As opCode
        Dim oIzq As opCode = fcnPrimario()
        While fcnEs("^")
            pdmSiguienteToken()
            oIzq = New opBinario("^", oIzq, fcnExponente())
        End While
        Return oIzq
    End Function

    Private Function fcnExponente() As opCode
        If fcnEs("-") Then
            pdmSiguienteToken()
            Return New opUnario("-", fcnExponente())
        ElseIf fcnEs("+") Then
            pdmSiguienteToken()
            Return fcnExponente()
        End If
        Return fcnPrimario()
    End Function

    Private Function fcnPrimario() As opCode
        Select Case oTokTipo
            Case TipoToken.Numero, TipoToken.Texto, TipoToken.Fecha
                Dim oConst As New opConstante(oTokValor)
                pdmSiguienteToken()
                Return oConst
            Case TipoToken.Identificador
                Dim oNombre As String = oTokTexto
                Dim oPosNombre As Integer = oTokPos
                pdmSiguienteToken()
                If fcnEs("(") Then
                    pdmSiguienteToken()
                    Dim oArgs As New List(Of opCode)
                    If Not fcnEs(")") Then
                        oArgs.Add(fcnOr())
                        While fcnEs(",")
                            pdmSiguienteToken()
                            oArgs.Add(fcnOr())
                        End While
                    End If
                    pdmEsperar(")")
                    Return fcnLlamada(oNombre, oArgs, oPosNombre)
                End If
                If String.Equals(oNombre, "True", StringComparison.OrdinalIgnoreCase) Then Return New opConstante(True)
                If String.Equals(oNombre, "False", StringComparison.OrdinalIgnoreCase) Then Return New opConstante(False)
                Return fcnIdentificador(oNombre, oPosNombre)
            Case TipoToken.Operador
                If fcnEs("(") Then
                    pdmSiguienteToken()
                    Dim oDentro As opCode = fcnOr()
                    pdmEsperar(")")
                    Return oDentro
                End If
        End Select
        pdmError("se esperaba un valor y se encontró '" & oTokTexto & "'")
        Return Nothing
    End Function
#End Region

#Region "Entorno"
    Private ReadOnly Property Banderas() As BindingFlags
        Get
            Dim b As BindingFlags = BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static
            If Not oCaseSensitive Then b = b Or BindingFlags.IgnoreCase
            Return b
        End Get
    End Property

    ''' <summary>Los objetos de entorno y, tras cada uno, su cadena de InheritedFunctions.</summary>
    Private Function fcnObjetosEntorno() As List(Of Object)
        Dim oLista As New List(Of Object)
        For Each o As Object In oEntornos
            Dim oActual As Object = o
            While oActual IsNot Nothing AndAlso Not oLista.Contains(oActual)
                oLista.Add(oActual)
                If TypeOf oActual Is iEvalFunctions Then
                    oActual = DirectCast(oActual, iEvalFunctions).InheritedFunctions()
                Else
                    oActual = Nothing
                End If
            End While
        Next
        Return oLista
    End Function

    Private Function fcnIdentificador(ByVal oNombre As String, ByVal oPosNombre As Integer) As opCode
        For Each o As Object In fcnObjetosEntorno()
            Dim t As Type = o.GetType()
            Dim oCampo As FieldInfo = t.GetField(oNombre, Banderas)
            If oCampo IsNot Nothing Then
                Dim v As Object = oCampo.GetValue(o)
                If TypeOf v Is EvalVariable Then Return New opVariable(DirectCast(v, EvalVariable))
                Return New opMiembro(o, oCampo)
            End If
            For Each oProp As PropertyInfo In t.GetProperties(Banderas)
                If fcnMismoNombre(oProp.Name, oNombre) AndAlso oProp.CanRead AndAlso oProp.GetIndexParameters().Length = 0 Then
                    Dim v As Object = oProp.GetValue(o, Nothing)
                    If TypeOf v Is EvalVariable Then Return New opVariable(DirectCast(v, EvalVariable))
                    Return New opMiembro(o, oProp)
                End If
            Next
        Next
        ' Una función sin argumentos también puede escribirse sin paréntesis
        If fcnBuscarMetodos(oNombre, 0).Count > 0 Then Return fcnLlamada(oNombre, New List(Of opCode), oPosNombre)
        oTokPos = oPosNombre
        pdmError("variable desconocida '" & oNombre & "'")
        Return Nothing
    End Function

    Private Function fcnMismoNombre(ByVal a As String, ByVal b As String) As Boolean
        Return String.Equals(a, b, If(oCaseSensitive, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase))
    End Function

    Private Function fcnBuscarMetodos(ByVal oNombre As String, ByVal oCantidad As Integer) As List(Of KeyValuePair(Of Object, MethodInfo))
        Dim oLista As New List(Of KeyValuePair(Of Object, MethodInfo))
        For Each o As Object In fcnObjetosEntorno()
            For Each m As MethodInfo In o.GetType().GetMethods(Banderas)
                If m.IsSpecialName OrElse Not fcnMismoNombre(m.Name, oNombre) Then Continue For
                Dim ps As ParameterInfo() = m.GetParameters()
                Dim oObligatorios As Integer = 0
                For Each p As ParameterInfo In ps
                    If Not p.IsOptional Then oObligatorios += 1
                Next
                If oCantidad >= oObligatorios AndAlso oCantidad <= ps.Length Then
                    oLista.Add(New KeyValuePair(Of Object, MethodInfo)(o, m))
                End If
            Next
        Next
        Return oLista
    End Function

    Private Function fcnLlamada(ByVal oNombre As String, ByVal oArgs As List(Of opCode), ByVal oPosNombre As Integer) As opCode
        Dim oCandidatos = fcnBuscarMetodos(oNombre, oArgs.Count)
        If oCandidatos.Count = 0 Then
            oTokPos = oPosNombre
            pdmError("función desconocida '" & oNombre & "' con " & oArgs.Count & " argumento(s)")
        End If
        ' Se prefiere la sobrecarga con exactamente esa cantidad de parámetros
        Dim oElegido = oCandidatos(0)
        For Each c In oCandidatos
            If c.Value.GetParameters().Length = oArgs.Count Then
                oElegido = c
                Exit For
            End If
        Next
        Return New opLlamada(oElegido.Key, oElegido.Value, oArgs)
    End Function
#End Region

End Class
