' Stand-in for NetSpell's word dictionary (NetSpell.SpellChecker.Dictionary.WordDictionary from
' NetSpell.SpellChecker.dll), which no package registry serves. It loads a plain word list: one word
' per line; Hunspell-style "word/flags" lines keep only the word, and a first line holding only the
' count is skipped.
Imports System.ComponentModel
Imports System.IO
Imports System.Text

Namespace SpellChecker.Dictionary

    Public Class WordDictionary
        Inherits Component

        Private oDictionaryFile As String = ""
        Private oDictionaryFolder As String = ""
        Private oPalabras As HashSet(Of String)
        Private oLista As List(Of String)
        Private oRutaCargada As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>Nombre del archivo de palabras, por ejemplo es-ES.dic.</summary>
        Public Property DictionaryFile() As String
            Get
                Return oDictionaryFile
            End Get
            Set(ByVal value As String)
                oDictionaryFile = If(value, "")
            End Set
        End Property

        ''' <summary>Carpeta del archivo; vacía es la carpeta del programa.</summary>
        Public Property DictionaryFolder() As String
            Get
                Return oDictionaryFolder
            End Get
            Set(ByVal value As String)
                oDictionaryFolder = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' Ruta completa del archivo. Las barras "\" de una ruta escrita para Windows se cambian por el
        ''' separador del sistema.
        ''' </summary>
        Private Function fcnRuta() As String
            Dim oCarpeta As String = oDictionaryFolder
            If oCarpeta = "" Then oCarpeta = AppDomain.CurrentDomain.BaseDirectory
            Dim oRuta As String = Path.Combine(oCarpeta, oDictionaryFile)
            If Path.DirectorySeparatorChar = "/"c Then oRuta = oRuta.Replace("\"c, "/"c)
            Return oRuta
        End Function

        Private Sub pdmCargar()
            Dim oRuta As String = fcnRuta()
            If oPalabras IsNot Nothing AndAlso oRuta = oRutaCargada Then Exit Sub
            If Not File.Exists(oRuta) Then
                Throw New FileNotFoundException("No se encontró el diccionario '" & oRuta & "'.", oRuta)
            End If
            Dim oSet As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Dim oPrimera As Boolean = True
            For Each oLinea As String In File.ReadAllLines(oRuta, Encoding.UTF8)
                Dim w As String = oLinea.Trim()
                Dim oBarra As Integer = w.IndexOf("/"c)
                If oBarra >= 0 Then w = w.Substring(0, oBarra)
                If w = "" Then Continue For
                If oPrimera AndAlso IsNumeric(w) Then
                    oPrimera = False
                    Continue For
                End If
                oPrimera = False
                oSet.Add(w)
            Next
            oPalabras = oSet
            oLista = New List(Of String)(oSet)
            oRutaCargada = oRuta
        End Sub

        ''' <summary>Indica si la palabra está en el diccionario (sin distinguir mayúsculas).</summary>
        Friend Function fcnContiene(ByVal oPalabra As String) As Boolean
            pdmCargar()
            Return oPalabras.Contains(oPalabra)
        End Function

        ''' <summary>
        ''' Palabras del diccionario a distancia de edición 1 ó 2, las más cercanas primero.
        ''' </summary>
        Friend Function fcnSugerencias(ByVal oPalabra As String, ByVal oMaximo As Integer) As List(Of String)
            pdmCargar()
            Dim oBuscada As String = oPalabra.ToLowerInvariant()
            Dim oEncontradas As New List(Of KeyValuePair(Of Integer, String))
            For Each w As String In oLista
                If Math.Abs(w.Length - oBuscada.Length) > 2 Then Continue For
                Dim d As Integer = fcnDistancia(oBuscada, w.ToLowerInvariant(), 2)
                If d <= 2 Then oEncontradas.Add(New KeyValuePair(Of Integer, String)(d, w))
            Next
            ' Más cercanas primero; a igual distancia, las del mismo largo (jusgado: juzgado antes que jugado)
            oEncontradas.Sort(Function(a, b)
                                  If a.Key <> b.Key Then Return a.Key.CompareTo(b.Key)
                                  Dim da As Integer = Math.Abs(a.Value.Length - oBuscada.Length)
                                  Dim db As Integer = Math.Abs(b.Value.Length - oBuscada.Length)
                                  If da <> db Then Return da.CompareTo(db)
                                  Return String.CompareOrdinal(a.Value, b.Value)
                              End Function)
            Dim oResultado As New List(Of String)
            For Each kv In oEncontradas
                If oResultado.Count >= oMaximo Then Exit For
                Dim s As String = kv.Value
                ' Se respeta la mayúscula inicial de la palabra revisada
                If oPalabra.Length > 0 AndAlso Char.IsUpper(oPalabra(0)) Then s = Char.ToUpper(s(0)) & s.Substring(1)
                oResultado.Add(s)
            Next
            Return oResultado
        End Function

        ''' <summary>Distancia de Levenshtein; corta en cuanto supera el tope.</summary>
        Private Shared Function fcnDistancia(ByVal a As String, ByVal b As String, ByVal oTope As Integer) As Integer
            Dim oAnterior(b.Length) As Integer
            Dim oActual(b.Length) As Integer
            For j As Integer = 0 To b.Length
                oAnterior(j) = j
            Next
            For i As Integer = 1 To a.Length
                oActual(0) = i
                Dim oMinFila As Integer = i
                For j As Integer = 1 To b.Length
                    Dim oCosto As Integer = If(a(i - 1) = b(j - 1), 0, 1)
                    oActual(j) = Math.Min(Math.Min(oAnterior(j) + 1, oActual(j - 1) + 1), oAnterior(j - 1) + oCosto)
                    If oActual(j) < oMinFila Then oMinFila = oActual(j)
                Next
                If oMinFila > oTope Then Return oTope + 1
                Dim t As Integer() = oAnterior
                oAnterior = oActual
                oActual = t
            Next
            Return oAnterior(b.Length)
        End Function

    End Class

End Namespace
