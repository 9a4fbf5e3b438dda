' Sets paragraph line spacing in rich text boxes by filling a PARAFORMAT structure and sending it
' to the control with EM_SETPARAFORMAT through the imported SendMessage. pdmAplicarInterlineado
' maps the spacing combo box and the numeric value to a spacing rule and amount, and setLineFormat
' packs them into the structure. Every change to either control reapplies the spacing to the whole
' richDocumento preview. Accept applies it to oNetRichTextbox's current selection and then closes
' the form.
Imports System.Runtime.InteropServices

Public Class frmParrafo

    ''' <summary>
    ''' lParam is passed ByRef, so the marshaller gives the control a pointer to the filled
    ''' structure.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32" Alias "SendMessage" ( _
    ByVal hWnd As HandleRef, _
    ByVal msg As Integer, _
    ByVal wParam As Integer, _
    ByRef lParam As PARAFORMAT) As IntPtr

    Private Const PFM_SPACEBEFORE As Integer = &H40
    Private Const PFM_SPACEAFTER As Integer = &H80
    ''' <summary>
    ''' Only the line spacing bit is ever put in dwMask, so the control ignores every other field,
    ''' including the spacing before and after.
    ''' </summary>
    Private Const PFM_LINESPACING As Integer = &H100

    Private Const SCF_SELECTION As Integer = &H1
    Private Const EM_SETPARAFORMAT As Integer = 1095

    ' The structure that receives paragraph formatting information.
    Public Structure PARAFORMAT
        Public cbSize As Integer
        Public dwMask As UInteger
        Public wNumbering As Short
        Public wReserved As Short
        Public dxStartIndent As Integer
        Public dxRightIndent As Integer
        Public dxOffset As Integer
        Public wAlignment As Short
        Public cTabCount As Short
        ''' <summary>
        ''' The array is marshalled as 32 inline integers, so the fields after it sit at the offsets
        ''' the control expects.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, sizeconst:=32)> Public rgxTabs As Integer()
        Public dySpaceBefore As Integer
        Public dySpaceAfter As Integer
        Public dyLineSpacing As Integer
        Public sStyle As Short
        Public bLineSpacingRule As Byte
        Public bOutlineLevel As Byte
        Public wShadingWeight As Short
        Public wShadingStyle As Short
        Public wNumberingStart As Short
        Public wNumberingStyle As Short
        Public wNumberingTab As Short
        Public wBorderSpace As Short
        Public wBorderWidth As Short
        Public wBorders As Short
    End Structure
    ''' <summary>
    ''' Accept formats this box without selecting all of it, so only its current selection changes.
    ''' </summary>
    Protected Friend oNetRichTextbox As NetRichTextBox = New NetRichTextBox

    Private Sub setLineFormat(ByVal rule As Byte, ByVal space As Integer, ByVal netRichTextoBox As NetRichTextBox, ByVal oSeleccionarTodo As Boolean)

        ' Initialize the structure.
        Dim paraF As New PARAFORMAT
        ' The control reads cbSize to tell which fields the structure carries, so it must be the
        ' marshalled size, not a managed size.
        paraF.cbSize = Marshal.SizeOf(paraF)

        ' Specify the paragraph values to modify.
        paraF.dwMask = PFM_LINESPACING

        paraF.dyLineSpacing = space

        ' The type of spacing between lines of the seleted text.
        paraF.bLineSpacingRule = rule


        If oSeleccionarTodo = True Then
            netRichTextoBox.SelectAll()
        Else
            ' Select only gives the box focus, so its existing selection stays the range that the
            ' message formats.
            netRichTextoBox.Select()
        End If

        ' Set the line spacing.
        SendMessage(New System.Runtime.InteropServices.HandleRef(netRichTextoBox, netRichTextoBox.Handle), EM_SETPARAFORMAT, SCF_SELECTION, paraF)

    End Sub

    Public Sub pdmAplicarInterlineado(ByVal netRichTextoBox As NetRichTextBox, ByVal oSeleccionarTodo As Boolean)

        Select Case boxInterlineado.Text
            Case "Sencillo"
                ' If the value was non-zero, resetting it raises ValueChanged, which applies this
                ' same case once more.
                numValor.Value = 0
                setLineFormat(0, 0, netRichTextoBox, oSeleccionarTodo)
            Case "1,5 lineas"
                numValor.Value = 0
                setLineFormat(1, 0, netRichTextoBox, oSeleccionarTodo) 'Un espacio y medio
            Case "Doble"
                numValor.Value = 0
                setLineFormat(2, 0, netRichTextoBox, oSeleccionarTodo) 'Doble
            Case "Mínimo"
                ' Rules 3 and 4 take dyLineSpacing in twips, so a value of 240 gives at least, or
                ' exactly, 12 points.
                setLineFormat(3, CInt(numValor.Value), netRichTextoBox, oSeleccionarTodo)
            Case "Exacto"
                setLineFormat(4, CInt(numValor.Value), netRichTextoBox, oSeleccionarTodo)
            Case "Múltiple"
                ' Rule 5 reads the value in twentieths of a line: 20 is single, 30 is one and a
                ' half, and 40 is double.
                setLineFormat(5, CInt(numValor.Value), netRichTextoBox, oSeleccionarTodo)
        End Select
    End Sub

    Private Sub boxInterlineado_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boxInterlineado.SelectedIndexChanged

        ' The preview is reformatted in full, so the chosen spacing shows on all of its text.
        pdmAplicarInterlineado(Me.richDocumento, True)

    End Sub

    Private Sub numValor_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numValor.ValueChanged
        ' Only these three rules use the value, so setting it above zero switches the rule to
        ' Múltiple; the fixed rules' own reset to zero keeps the rule chosen.
        If numValor.Value <> 0 And boxInterlineado.Text <> "Mínimo" And boxInterlineado.Text <> "Exacto" And boxInterlineado.Text <> "Múltiple" Then
            boxInterlineado.Text = "Múltiple"
        End If
        pdmAplicarInterlineado(Me.richDocumento, True)

    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        pdmAplicarInterlineado(Me.oNetRichTextbox, False)
        Me.Close()
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub frmParrafo_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The preview's text is cleared first, so Copy runs on an empty box.
        richDocumento.Text = Nothing
        richDocumento.Copy()
    End Sub

    Private Sub frmParrafo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each load lowers the preview's zoom by 0.2, for example from 1.0 to 0.8.
        richDocumento.ZoomFactor -= 0.2F
    End Sub
End Class
