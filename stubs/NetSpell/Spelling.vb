' Stand-in for NetSpell's spell checker (NetSpell.SpellChecker.Spelling from NetSpell.SpellChecker.dll),
' which no package registry serves. SpellCheck walks the words of Text; for each word missing from the
' dictionary it asks the user (Reemplazar / Ignorar / Eliminar / Cancelar), updates Text and raises
' ReplacedWord or DeletedWord with the word's index in Text as it was just before that change.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace SpellChecker

    Public Delegate Sub DeletedWordEventHandler(ByVal sender As Object, ByVal e As SpellingEventArgs)
    Public Delegate Sub ReplacedWordEventHandler(ByVal sender As Object, ByVal e As ReplaceWordEventArgs)

    Public Class SpellingEventArgs
        Inherits EventArgs

        Private oTextIndex As Integer
        Private oWord As String

        Public Sub New(ByVal word As String, ByVal textIndex As Integer)
            oWord = word
            oTextIndex = textIndex
        End Sub

        ''' <summary>Posición de la palabra en Text.</summary>
        Public ReadOnly Property TextIndex() As Integer
            Get
                Return oTextIndex
            End Get
        End Property

        Public ReadOnly Property Word() As String
            Get
                Return oWord
            End Get
        End Property
    End Class

    Public Class ReplaceWordEventArgs
        Inherits SpellingEventArgs

        Private oReplacementWord As String

        Public Sub New(ByVal replacementWord As String, ByVal word As String, ByVal textIndex As Integer)
            MyBase.New(word, textIndex)
            oReplacementWord = replacementWord
        End Sub

        Public ReadOnly Property ReplacementWord() As String
            Get
                Return oReplacementWord
            End Get
        End Property
    End Class

    Public Class Spelling
        Inherits Component

        Private oText As String = ""
        Private oDictionary As Global.NetSpell.SpellChecker.Dictionary.WordDictionary
        Private Shared ReadOnly oPatronPalabra As New Regex("[\p{L}\p{N}]+")

        ''' <summary>
        ''' Only these two events exist here. NetSpell's Spelling also raises others, such as
        ''' MisspelledWord and EndOfText, which this stub never signals.
        ''' </summary>
        Public Event DeletedWord As DeletedWordEventHandler
        Public Event ReplacedWord As ReplacedWordEventHandler

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Text() As String
            Get
                Return oText
            End Get
            Set(ByVal value As String)
                oText = If(value, "")
            End Set
        End Property

        Public Property Dictionary() As Global.NetSpell.SpellChecker.Dictionary.WordDictionary
            Get
                Return oDictionary
            End Get
            Set(ByVal value As Global.NetSpell.SpellChecker.Dictionary.WordDictionary)
                oDictionary = value
            End Set
        End Property

        ''' <summary>
        ''' Revisa Text palabra por palabra. Devuelve True si encontró alguna palabra que no está en el
        ''' diccionario.
        ''' </summary>
        Public Function SpellCheck() As Boolean
            If oDictionary Is Nothing Then oDictionary = New Global.NetSpell.SpellChecker.Dictionary.WordDictionary()
            Dim oHallada As Boolean = False
            Dim oIgnoradas As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Dim oPos As Integer = 0
            Do
                Dim m As Match = oPatronPalabra.Match(oText, oPos)
                If Not m.Success Then Exit Do
                Dim oPalabra As String = m.Value
                oPos = m.Index + m.Length
                If Not fcnRevisar(oPalabra) OrElse oIgnoradas.Contains(oPalabra) OrElse oDictionary.fcnContiene(oPalabra) Then Continue Do
                oHallada = True

                Dim oReemplazo As String = Nothing
                ' For each unknown word, the stub always shows its own modal dialog. NetSpell
                ' instead lets that dialog be turned off (ShowDialog), in which case it reports
                ' words through events.
                Using frm As New frmOrtografia(oPalabra, oDictionary.fcnSugerencias(oPalabra, 8))
                    frm.ShowDialog()
                    Select Case frm.Accion
                        Case frmOrtografia.eAccion.Reemplazar
                            oReemplazo = frm.Reemplazo
                            oText = oText.Remove(m.Index, m.Length).Insert(m.Index, oReemplazo)
                            oPos = m.Index + oReemplazo.Length
                            RaiseEvent ReplacedWord(Me, New ReplaceWordEventArgs(oReemplazo, oPalabra, m.Index))
                        Case frmOrtografia.eAccion.Eliminar
                            oText = oText.Remove(m.Index, m.Length)
                            oPos = m.Index
                            RaiseEvent DeletedWord(Me, New SpellingEventArgs(oPalabra, m.Index))
                        Case frmOrtografia.eAccion.Ignorar
                            oIgnoradas.Add(oPalabra)
                        Case Else
                            Return oHallada
                    End Select
                End Using
            Loop
            MessageBox.Show("La revisión ortográfica terminó.", "Ortografía", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return oHallada
        End Function

        ''' <summary>No se revisan palabras con dígitos ni siglas en mayúsculas.</summary>
        Private Shared Function fcnRevisar(ByVal oPalabra As String) As Boolean
            ' Words with digits and all-capital words of more than one letter are always skipped
            ' here, whereas in NetSpell these are settings (IgnoreWordsWithDigits,
            ' IgnoreAllCapsWords) that a caller can change.
            For Each c As Char In oPalabra
                If Char.IsDigit(c) Then Return False
            Next
            Return Not (oPalabra.Length > 1 AndAlso oPalabra = oPalabra.ToUpper())
        End Function

    End Class

    ''' <summary>Diálogo que muestra una palabra desconocida y las sugerencias.</summary>
    Friend Class frmOrtografia
        Inherits Form

        Friend Enum eAccion
            Cancelar
            Reemplazar
            Ignorar
            Eliminar
        End Enum

        Private WithEvents lstSugerencias As New ListBox
        Private txtReemplazo As New TextBox
        Private WithEvents btnReemplazar As New Button
        Private WithEvents btnIgnorar As New Button
        Private WithEvents btnEliminar As New Button
        Private WithEvents btnCancelar As New Button

        Friend Accion As eAccion = eAccion.Cancelar

        Public Sub New(ByVal oPalabra As String, ByVal oSugerencias As List(Of String))
            Me.Text = "Ortografía"
            Me.FormBorderStyle = FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.ShowInTaskbar = False
            Me.StartPosition = FormStartPosition.CenterParent
            Me.ClientSize = New Size(360, 230)

            Dim lblPalabra As New Label With {.Text = "No está en el diccionario: " & oPalabra, .Location = New Point(10, 10), .AutoSize = True}
            Dim lblCambiar As New Label With {.Text = "Cambiar por:", .Location = New Point(10, 36), .AutoSize = True}
            txtReemplazo.Location = New Point(10, 54)
            txtReemplazo.Width = 230
            txtReemplazo.Text = If(oSugerencias.Count > 0, oSugerencias(0), oPalabra)
            lstSugerencias.Location = New Point(10, 82)
            lstSugerencias.Size = New Size(230, 136)
            lstSugerencias.Items.AddRange(oSugerencias.ToArray())

            Dim y As Integer = 52
            For Each b As Button In New Button() {btnReemplazar, btnIgnorar, btnEliminar, btnCancelar}
                b.Location = New Point(255, y)
                b.Size = New Size(95, 26)
                y += 34
            Next
            btnReemplazar.Text = "Reemplazar"
            btnIgnorar.Text = "Ignorar"
            btnEliminar.Text = "Eliminar"
            btnCancelar.Text = "Cancelar"
            Me.AcceptButton = btnReemplazar
            Me.CancelButton = btnCancelar

            Me.Controls.AddRange(New Control() {lblPalabra, lblCambiar, txtReemplazo, lstSugerencias, btnReemplazar, btnIgnorar, btnEliminar, btnCancelar})
        End Sub

        Friend ReadOnly Property Reemplazo() As String
            Get
                Return txtReemplazo.Text
            End Get
        End Property

        Private Sub lstSugerencias_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstSugerencias.SelectedIndexChanged
            If lstSugerencias.SelectedItem IsNot Nothing Then txtReemplazo.Text = CStr(lstSugerencias.SelectedItem)
        End Sub

        Private Sub lstSugerencias_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lstSugerencias.DoubleClick
            pdmCerrar(eAccion.Reemplazar)
        End Sub

        Private Sub btnReemplazar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReemplazar.Click
            pdmCerrar(eAccion.Reemplazar)
        End Sub

        Private Sub btnIgnorar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnIgnorar.Click
            pdmCerrar(eAccion.Ignorar)
        End Sub

        Private Sub btnEliminar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEliminar.Click
            pdmCerrar(eAccion.Eliminar)
        End Sub

        Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelar.Click
            pdmCerrar(eAccion.Cancelar)
        End Sub

        Private Sub pdmCerrar(ByVal oAccion As eAccion)
            Accion = oAccion
            Me.DialogResult = If(oAccion = eAccion.Cancelar, DialogResult.Cancel, DialogResult.OK)
            Me.Close()
        End Sub
    End Class

End Namespace
