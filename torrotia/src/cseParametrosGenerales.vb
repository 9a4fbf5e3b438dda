Option Compare Text

''' <summary>
''' Holds shared helpers used while setting up forms: one converts text by a type tag, and the other
''' sets textbox lengths from table schema data.
''' </summary>
Public Class cseParametrosGenerales

    Dim NetBDStr As NetComponentes.NetBDStr
    Dim NetBDAdaptador As NetComponentes.NetBDAdaptador

    ''' <summary>
    ''' Returns an Object: a Double when the tag is NUMERIC and the text parses as a number,
    ''' otherwise the original string. Option Compare Text makes the tag check case-insensitive, so
    ''' ("42", "numeric") gives 42.0 and ("abc", "NUMERIC") gives "abc".
    ''' </summary>
    Protected Friend Function fcnConvertirDato(ByVal oDato As String, ByVal oTipoDato As String)
        If oTipoDato = "STRING" Then
            Return oDato
        ElseIf oTipoDato = "NUMERIC" Then
            If IsNumeric(oDato) Then
                Return CDbl(oDato)
            Else
                Return oDato
            End If
        Else
            Return oDato
        End If
    End Function

#Region "Propiedades de todos los formularios"

    ''' <summary>
    ''' Passes every control two levels below the form to the recursive overload, which then
    ''' examines those controls' children.
    ''' </summary>
    Protected Friend Sub pdmMaxLength(ByVal oForm As System.Windows.Forms.Form)
        For Each row1 As Windows.Forms.Control In oForm.Controls
            For Each row2 As Windows.Forms.Control In row1.Controls   '1º objeto
                pdmMaxLength(row2)
            Next
        Next
    End Sub

    Private Sub pdmMaxLength(ByVal co As Windows.Forms.Control)

        Dim oTextBox As New NetComponentes.NetTextBox
        Dim sSQlMaxLength As String
        Dim srwMaxLength As DataRow
        For Each co In co.Controls
            If TypeOf co Is NetComponentes.NetTextBox Then
                oTextBox = co
                'Cargar la logitud maxima del campo
                sSQlMaxLength = "TABLE_NAME = " & "'" & oTextBox.TablaNombre & "'" & " AND COLUMN_NAME = " & "'" & oTextBox.TablaCampo & " '"
                ' Looks up the schema row for the box's table and column; when no row matches,
                ' MaxLength keeps its current value.
                If tblEsquemasTablas.Select(sSQlMaxLength).Count > 0 Then
                    srwMaxLength = tblEsquemasTablas.Select(sSQlMaxLength).First
                    oTextBox.MaxLength = srwMaxLength("character_maximum_length")
                End If
            Else
                ' A control that is not a textbox is searched recursively, so textboxes inside
                ' nested containers are reached.
                pdmMaxLength(co)
            End If
        Next
    End Sub

#End Region

End Class
