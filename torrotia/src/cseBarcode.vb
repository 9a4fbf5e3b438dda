Imports Microsoft.VisualBasic
Imports System
Public Class cseBarcode

    ''' <summary>
    ''' Turns each digit pair into one character of an Interleaved 2 of 5 font. For "12345", the
    ''' digits become "012345", the pairs 01, 23 and 45 map to Chr(34), Chr(56) and Chr(78), and the
    ''' result is wrapped in Chr(230) and Chr(231). With no digits only the start and stop
    ''' characters are returned.
    ''' </summary>
    Public Function ITF25(ByVal strToEncode As String) As String
        Dim strEncoded As String = Nothing
        Dim strSegment As String
        Dim strCharSet As String = "0123456789"
        Dim intCharCode As Integer
        Dim i As Integer

        ' Removes all illegal characters
        strToEncode = maskfilter(strToEncode, strCharSet)
        ' Add a leading 0 to the string in cases when the length
        ' of the string to be encoded is not an even number
        If Len(strToEncode) Mod 2 = 1 Then
            strToEncode = "0" & strToEncode
        End If
        For i = 1 To Len(strToEncode) Step 2
            strSegment = Mid(strToEncode, i, 2)
            intCharCode = Val(strSegment)
            If intCharCode >= 0 And intCharCode <= 93 Then
                strEncoded &= Chr(33 + intCharCode)
            Else
                ' Pairs 94 to 99 jump to characters 224 to 229.
                strEncoded &= Chr((intCharCode - 94) + 224)
            End If
        Next
        ' Adds two bars as Start and Stop code
        strEncoded = Chr(230) & strEncoded & Chr(231)
        Return strEncoded
    End Function

    Public Function maskfilter(ByVal strToEncode As String, ByVal charSet As String) As String
        Dim intPos As Integer
        Dim strTemp As String
        Dim strResult As String = Nothing
        Dim i As Integer

        For i = 1 To Len(strToEncode)
            strTemp = Mid(strToEncode, i, 1)
            ' Binary compare overrides Option Compare, so only the ten ASCII digits pass.
            intPos = InStr(1, charSet, strTemp, CompareMethod.Binary)
            If intPos > 0 Then
                strResult &= Mid(strToEncode, i, 1)
            End If
        Next
        Return strResult
    End Function
End Class
