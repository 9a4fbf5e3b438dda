' Translates toolbar button names into edits on a NetRichTextBox: undo, clipboard actions,
' deletion, find, font-style toggles and paragraph alignment. Each name maps to one action. A name
' that matches no case does nothing.
Imports System.Drawing.Printing

Public Class cseEditorTexto

    ''' <summary>
    ''' SearchText is only used by "tsbBuscar". Callers can pass Nothing for every other command.
    ''' </summary>
    Protected Friend Sub pdmExecuteCommand(ByVal cmd As String, ByVal richTextBox As NetRichTextBox, ByVal SearchText As String)

        Select Case cmd
            Case "tsbVolverAtras"
                richTextBox.Undo()
            Case "tsbCortar"
                richTextBox.Cut()
            Case "tsbCopiar"
                richTextBox.Copy()
            Case "tsbPegar"
                richTextBox.Paste()
            Case "tsbBorrar"
                richTextBox.SelectedText = ""
            Case "tsbBuscar"
                If SearchText IsNot Nothing Then
                    ' The search starts just past the current selection, so repeated clicks step
                    ' through matches. For example, selection start 10 and length 4 means
                    ' searching from 14. The returned position is ignored.
                    richTextBox.Find(SearchText, richTextBox.SelectionStart + richTextBox.SelectionLength, RichTextBoxFinds.None)
                End If
            Case "tsbNegrita"
                ' SelectionFont is Nothing when the selection mixes fonts. The style toggles below
                ' then leave the text untouched.
                If richTextBox.SelectionFont Is Nothing Then Exit Select
                If richTextBox.SelectionFont.Bold Then
                    ' "And Not (Style And Bold)" clears only the Bold bit. For example,
                    ' Bold|Italic (3) becomes Italic (2), and the other styles survive the new
                    ' Font.
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, (richTextBox.SelectionFont.Style And Not (richTextBox.SelectionFont.Style And FontStyle.Bold)))
                Else
                    ' Or adds Bold to the existing styles instead of replacing them.
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, (richTextBox.SelectionFont.Style Or FontStyle.Bold))
                End If

            Case "tsbItalica"
                If richTextBox.SelectionFont Is Nothing Then Exit Select
                If richTextBox.SelectionFont.Italic Then
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, (richTextBox.SelectionFont.Style And Not (richTextBox.SelectionFont.Style And FontStyle.Italic)))
                Else
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, (richTextBox.SelectionFont.Style Or FontStyle.Italic))
                End If

            Case "tsbSubrayado"
                If richTextBox.SelectionFont Is Nothing Then Exit Select
                If richTextBox.SelectionFont.Underline Then
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, (richTextBox.SelectionFont.Style And Not (richTextBox.SelectionFont.Style And FontStyle.Underline)))
                Else
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, (richTextBox.SelectionFont.Style Or FontStyle.Underline))
                End If

            Case "tsbTachado"
                If richTextBox.SelectionFont Is Nothing Then Exit Select
                If richTextBox.SelectionFont.Strikeout Then
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, (richTextBox.SelectionFont.Style And Not (richTextBox.SelectionFont.Style And FontStyle.Strikeout)))
                Else
                    richTextBox.SelectionFont = New Font(richTextBox.SelectionFont, (richTextBox.SelectionFont.Style Or FontStyle.Strikeout))
                End If

            Case "tsbAlinearIzquierda"
                ' Alignment uses NetRichTextBox's own RichTextAlign enum, which also offers
                ' Justify.
                richTextBox.SelectionAlignment = NetComponentes.NetRichTextBox.RichTextAlign.Left


            Case "tsbCentrar"
                richTextBox.SelectionAlignment = NetComponentes.NetRichTextBox.RichTextAlign.Center

            Case "tsbAlinearDerecha"
                richTextBox.SelectionAlignment = NetComponentes.NetRichTextBox.RichTextAlign.Right

            Case "tsbJustificar"
                richTextBox.SelectionAlignment = NetComponentes.NetRichTextBox.RichTextAlign.Justify

        End Select

    End Sub

End Class
