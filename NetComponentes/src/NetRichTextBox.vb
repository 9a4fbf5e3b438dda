''' <summary>
''' RichTextBox used by the editor, the formula box and the dialogs. It adds page printing, an
''' alignment that names Justify, and the paragraph and character settings the designers write.
''' </summary>
Public Class NetRichTextBox
    Inherits RichTextBox

#Region "Tipos"
    Public Enum RichTextAlign
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum OffsetType
        None = 0
        [Default] = None
        Indent = 1
        FIRSTLINEINDENT = Indent
        RightIndent = 2
        Characters_Sup = 3
    End Enum

    ''' <summary>
    ''' Character style of the selection: the flags of SelectionFont, plus Link.
    ''' </summary>
    Public Class CharStyle
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Link As Boolean
        Public Property Strikeout As Boolean
        Public Property Underline As Boolean
    End Class

    Public Class ParaLineSpacing
        Public Enum LineSpacingStyle
            Unknown = 0
            SingleSpacing = 1
            SpaceOnePointFive = 2
            Exact = 3
            INCH_Exactly = Exact
            Multiline_6 = 4
        End Enum
        Public Property ExactSpacing As Integer
        Public Property SpacingStyle As LineSpacingStyle
    End Class

    Public Class ParaListStyle
        Public Enum ListStyle
            None = 0
            STYLE_NONE = None
            NumberAndParenthesis = 1
            [Decimal] = 2
            Numbers = [Decimal]
            AllLevelsNumbering = 3
        End Enum
        Public Enum ListType
            None = 0
            No = None
            Bullet = 1
            Unordered = Bullet
            LIST_BULLET = Bullet
        End Enum
        Public Property BulletCharCode As Short
        Public Property NumberingStart As Short
        Public Property Style As ListStyle
        Public Property Type As ListType
    End Class
#End Region

#Region "Constructor"
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If container IsNot Nothing Then
            container.Add(Me)
        End If
    End Sub
#End Region

#Region "Propiedades"
    ''' <summary>
    ''' The base control has no justified alignment, so Justify is applied as Left and is never
    ''' read back.
    ''' </summary>
    Public Shadows Property SelectionAlignment As RichTextAlign
        Get
            Select Case MyBase.SelectionAlignment
                Case HorizontalAlignment.Center
                    Return RichTextAlign.Center
                Case HorizontalAlignment.Right
                    Return RichTextAlign.Right
                Case Else
                    Return RichTextAlign.Left
            End Select
        End Get
        Set(ByVal value As RichTextAlign)
            Select Case value
                Case RichTextAlign.Center
                    MyBase.SelectionAlignment = HorizontalAlignment.Center
                Case RichTextAlign.Right
                    MyBase.SelectionAlignment = HorizontalAlignment.Right
                Case Else
                    MyBase.SelectionAlignment = HorizontalAlignment.Left
            End Select
        End Set
    End Property

    ''' <summary>
    ''' Read from and written to the style of SelectionFont. Link has no counterpart in the base
    ''' control and is always False.
    ''' </summary>
    Public Property SelectionCharStyle As CharStyle
        Get
            Dim oEstilo As New CharStyle
            If MyBase.SelectionFont IsNot Nothing Then
                oEstilo.Bold = MyBase.SelectionFont.Bold
                oEstilo.Italic = MyBase.SelectionFont.Italic
                oEstilo.Strikeout = MyBase.SelectionFont.Strikeout
                oEstilo.Underline = MyBase.SelectionFont.Underline
            End If
            Return oEstilo
        End Get
        Set(ByVal value As CharStyle)
            If value Is Nothing OrElse MyBase.SelectionFont Is Nothing Then Exit Property
            Dim oFontStyle As FontStyle = FontStyle.Regular
            If value.Bold Then oFontStyle = oFontStyle Or FontStyle.Bold
            If value.Italic Then oFontStyle = oFontStyle Or FontStyle.Italic
            If value.Strikeout Then oFontStyle = oFontStyle Or FontStyle.Strikeout
            If value.Underline Then oFontStyle = oFontStyle Or FontStyle.Underline
            If MyBase.SelectionFont.Style <> oFontStyle Then
                MyBase.SelectionFont = New Font(MyBase.SelectionFont, oFontStyle)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Paragraph settings the designers store with the control. The base control has no API for
    ''' them, so they are kept as given.
    ''' </summary>
    Public Property SelectionFont2 As Font
    Public Property SelectionLineSpacing As ParaLineSpacing
    Public Property SelectionListType As ParaListStyle
    Public Property SelectionOffsetType As OffsetType
    Public Property SelectionSpaceAfter As Integer
    Public Property SelectionSpaceBefore As Integer
#End Region

#Region "Busqueda"
    ''' <summary>
    ''' Same as the base Find, and the match is also selected: the Mono RichTextBox returns the
    ''' index without selecting it, and the editor's search (NetEditorTexto, cseEditorTexto) relies
    ''' on the selection.
    ''' </summary>
    Public Overloads Function Find(ByVal str As String, ByVal start As Integer, ByVal options As RichTextBoxFinds) As Integer
        Return fcnSeleccionar(MyBase.Find(str, start, options), str)
    End Function

    Public Overloads Function Find(ByVal str As String, ByVal start As Integer, ByVal [end] As Integer, ByVal options As RichTextBoxFinds) As Integer
        Return fcnSeleccionar(MyBase.Find(str, start, [end], options), str)
    End Function

    ''' <summary>
    ''' Replaces oBuscar with oReemplazo: every occurrence when oTodos, else the first one. The
    ''' search is case-sensitive when oMayusculas. With oDesbloquear the replaced text is left
    ''' unprotected, so the user can edit it (document templates protect their tags).
    ''' </summary>
    Public Sub pdmBuscarYReemplazar(ByVal oBuscar As String, ByVal oReemplazo As String, ByVal oTodos As Boolean, ByVal oMayusculas As Boolean, ByVal oDesbloquear As Boolean)
        Dim oOpciones As RichTextBoxFinds = RichTextBoxFinds.None
        If oMayusculas Then oOpciones = RichTextBoxFinds.MatchCase
        Dim oIndice As Integer = Me.Find(oBuscar, 0, oOpciones)
        Do While oIndice >= 0
            Me.SelectionProtected = False
            Me.SelectedText = oReemplazo
            If oDesbloquear Then
                Me.Select(oIndice, oReemplazo.Length)
                Me.SelectionProtected = False
            End If
            If Not oTodos OrElse oIndice + oReemplazo.Length >= Me.TextLength Then Exit Do
            oIndice = Me.Find(oBuscar, oIndice + oReemplazo.Length, oOpciones)
        Loop
    End Sub

    Private Function fcnSeleccionar(ByVal oIndice As Integer, ByVal oTexto As String) As Integer
        If oIndice >= 0 Then Me.Select(oIndice, oTexto.Length)
        Return oIndice
    End Function
#End Region

#Region "Impresion"
    ''' <summary>
    ''' Draws the text from charFrom up to charTo inside the page margins and returns the index of
    ''' the first character that did not fit, or charTo when all of it was drawn. Callers keep
    ''' calling with the returned index while it is less than TextLength.
    ''' </summary>
    Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Integer
        Dim oTexto As String = Me.Text
        If charTo > oTexto.Length Then charTo = oTexto.Length
        If charFrom >= charTo Then Return charTo

        Dim oArea As RectangleF = e.MarginBounds
        Dim oFormato As New StringFormat(StringFormat.GenericTypographic)
        oFormato.FormatFlags = oFormato.FormatFlags Or StringFormatFlags.LineLimit
        oFormato.Trimming = StringTrimming.Word
        Select Case Me.SelectionAlignment
            Case RichTextAlign.Center
                oFormato.Alignment = StringAlignment.Center
            Case RichTextAlign.Right
                oFormato.Alignment = StringAlignment.Far
        End Select

        Dim oPagina As String = oTexto.Substring(charFrom, charTo - charFrom)
        Dim oCaracteres As Integer = 0
        Dim oLineas As Integer = 0
        ' LineLimit makes the measure count only whole lines that fit in the margin area.
        e.Graphics.MeasureString(oPagina, Me.Font, oArea.Size, oFormato, oCaracteres, oLineas)
        ' A page too small for one line still takes one character, so printing always ends.
        If oCaracteres < 1 Then oCaracteres = 1
        If oCaracteres > oPagina.Length Then oCaracteres = oPagina.Length

        Using oPincel As New SolidBrush(Me.ForeColor)
            e.Graphics.DrawString(oPagina.Substring(0, oCaracteres), Me.Font, oPincel, oArea, oFormato)
        End Using
        Return charFrom + oCaracteres
    End Function
#End Region

End Class
