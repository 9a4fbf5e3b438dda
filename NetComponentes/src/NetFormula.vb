' Hosts a formula editor in which the letters typed in txtFormula become rows of input boxes in
' Panel1, and their numbers are evaluated through an Eval3 evaluator into txtResultado.
' pdmCrearControles reads the formula, or in its overload a string of [[name|value|description]]
' tokens, and adds one label, value box and description box per distinct variable to listalbl,
' listatxt and listadesc. pdmRemoverControles empties the panel and those lists, so a rebuild
' calls it first. pdmCalcular copies each value box, matched by its Name, into the public
' EvalVariable fields A–Y and then parses and evaluates the formula. pdmColorearSignos repaints
' whitespace and operators blue each time the formula text changes.
Imports System.Text.RegularExpressions
Imports System.ComponentModel

<ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\edit-mathematics-icon.png")> _
Public Class NetFormula
    Implements Eval3.iEvalFunctions


#Region "Obejetos"
  
    ''' <summary>
    ''' Value boxes, one per distinct variable in creation order; pdmCalcular reads them back by
    ''' Name, not by position.
    ''' </summary>
    Public listatxt As New List(Of NetTextBox)
    ''' <summary>
    ''' Filled in the same step as listatxt, so entries share an index with it; nothing in this
    ''' class reads their text back.
    ''' </summary>
    Public listadesc As New List(Of NetTextBox) 'para descripcion
    ''' <summary>
    ''' Row labels; held here only so pdmRemoverControles can take them off the panel and dispose
    ''' them.
    ''' </summary>
    Private listalbl As New List(Of Label)
    ''' <summary>
    ''' Scratch references to the row being built; each new row overwrites them, so only the three
    ''' lists keep the created controls reachable.
    ''' </summary>
    Private lblTitulo As Label
    Private txtCampo As NetTextBox
    Private txtDescCampo As NetTextBox
    ''' <summary>
    ''' Top of the next row: reset to 1 before each build and advanced by 32 per row, so rows sit at
    ''' y = 1, 33, 65 and so on.
    ''' </summary>
    Private posY As Integer
    Private mInitializing As Boolean
    ''' <summary>
    ''' Evaluator built once in New; pdmCalcular reuses it for every parse.
    ''' </summary>
    Private ev As Eval3.Evaluator
    ''' <summary>
    ''' Matches one letter at a time, so "AB" yields two variables, and a word written in the
    ''' formula yields one match per letter.
    ''' </summary>
    Private pattern As String = "[a-zA-Z]" 'Cualquier letra

#End Region

#Region "Cosntructor"
    ''' <summary>
    ''' InitializeComponent must run first because pdmCrearControles reads txtFormula and adds to
    ''' Panel1. Controls are built before the evaluator and variables exist, which works only
    ''' because building rows never touches A–Y.
    ''' </summary>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Crear los controles dinámicos
        pdmCrearControles()
        ' Se añade el comportamiento para crear variables a partir de la formula
        mInitializing = True
        ' The second argument is passed as given; the VisualBasic6 syntax choice governs how
        ' pdmCalcular's ev.Parse reads txtFormula.
        ev = New Eval3.Evaluator(Eval3.eParserSyntax.VisualBasic6, False)
        ' This control and a separate EvalFunctions instance are both registered as environment
        ' sources for the evaluator.
        ev.AddEnvironmentFunctions(Me)
        ev.AddEnvironmentFunctions(New EvalFunctions)
        ' Every variable starts at 0.0 typed as Double; there is no E or Z variable, which is why
        ' fcnValidarFormula rejects those letters.
        A = New Eval3.EvalVariable("A", 0.0, "A", GetType(Double))
        B = New Eval3.EvalVariable("B", 0.0, "B", GetType(Double))
        C = New Eval3.EvalVariable("C", 0.0, "C", GetType(Double))
        D = New Eval3.EvalVariable("D", 0.0, "D", GetType(Double))
        F = New Eval3.EvalVariable("F", 0.0, "F", GetType(Double))
        G = New Eval3.EvalVariable("G", 0.0, "G", GetType(Double))
        H = New Eval3.EvalVariable("H", 0.0, "H", GetType(Double))
        I = New Eval3.EvalVariable("I", 0.0, "I", GetType(Double))
        J = New Eval3.EvalVariable("J", 0.0, "J", GetType(Double))
        K = New Eval3.EvalVariable("K", 0.0, "K", GetType(Double))
        L = New Eval3.EvalVariable("L", 0.0, "L", GetType(Double))
        M = New Eval3.EvalVariable("M", 0.0, "M", GetType(Double))
        N = New Eval3.EvalVariable("N", 0.0, "N", GetType(Double))
        O = New Eval3.EvalVariable("O", 0.0, "O", GetType(Double))
        P = New Eval3.EvalVariable("P", 0.0, "P", GetType(Double))
        Q = New Eval3.EvalVariable("Q", 0.0, "Q", GetType(Double))
        R = New Eval3.EvalVariable("R", 0.0, "R", GetType(Double))
        S = New Eval3.EvalVariable("S", 0.0, "S", GetType(Double))
        T = New Eval3.EvalVariable("T", 0.0, "T", GetType(Double))
        U = New Eval3.EvalVariable("U", 0.0, "U", GetType(Double))
        V = New Eval3.EvalVariable("V", 0.0, "V", GetType(Double))
        W = New Eval3.EvalVariable("W", 0.0, "W", GetType(Double))
        X = New Eval3.EvalVariable("X", 0.0, "X", GetType(Double))
        Y = New Eval3.EvalVariable("Y", 0.0, "Y", GetType(Double))
        mInitializing = False

    End Sub


#End Region


#Region "Propiedades de cada Simbolo"
    ''' <summary>
    ''' One public field per permitted letter; pdmCalcular writes to these before each evaluation,
    ''' so they must not be Nothing when it runs.
    ''' </summary>
    Public A As Eval3.EvalVariable
    Public B As Eval3.EvalVariable
    Public C As Eval3.EvalVariable
    Public D As Eval3.EvalVariable
    Public F As Eval3.EvalVariable
    Public G As Eval3.EvalVariable
    Public H As Eval3.EvalVariable
    Public I As Eval3.EvalVariable
    Public J As Eval3.EvalVariable
    Public K As Eval3.EvalVariable
    Public L As Eval3.EvalVariable
    Public M As Eval3.EvalVariable
    Public N As Eval3.EvalVariable
    Public O As Eval3.EvalVariable
    Public P As Eval3.EvalVariable
    Public Q As Eval3.EvalVariable
    Public R As Eval3.EvalVariable
    Public S As Eval3.EvalVariable
    Public T As Eval3.EvalVariable
    Public U As Eval3.EvalVariable
    Public V As Eval3.EvalVariable
    Public W As Eval3.EvalVariable
    Public X As Eval3.EvalVariable
    Public Y As Eval3.EvalVariable

#End Region

#Region "milEval3"
    ''' <summary>
    ''' Returns Nothing, so this object hands the evaluator no further function set behind itself.
    ''' </summary>
    Public Function InheritedFunctions() As Eval3.iEvalFunctions Implements Eval3.iEvalFunctions.InheritedFunctions
        Return Nothing
    End Function

#End Region


#Region "Propiedades"
    ''' <summary>
    ''' Holds the opCode from the latest parse; WithEvents is what lets the handler below attach to
    ''' it.
    ''' </summary>
    Private WithEvents mFormula3 As Eval3.opCode
#End Region

#Region "ValueChanged"
    ''' <summary>
    ''' No action is taken here; results reach txtResultado only when pdmCalcular runs.
    ''' </summary>
    Private Sub mFormula3_ValueChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles mFormula3.ValueChanged
    End Sub
#End Region

#Region "Metodos"


    ''' <summary>
    ''' Se revisa que la letra que se use no sea 'E'.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function fcnValidarFormula() As Boolean
        ' Inferred as Boolean from True, so the later assignments of 0 and 1 act as False and
        ' True.
        Dim lbstatus = True
        Try
            ' IgnoreCase makes "[a-zA-Z]" match both cases, which is why the Select below lists E,
            ' e, Z and z separately.
            Dim matchs As MatchCollection = Regex.Matches(txtFormula.Text, pattern, RegexOptions.IgnoreCase)
            For Each mch As Match In matchs
                'Caracteres de letras no validas
                Select Case mch.Value
                    ' The first E or Z found stops the scan, and only that letter is named in the
                    ' message.
                    Case "E"
                        lbstatus = 0
                    Case "e"
                        lbstatus = 0
                    Case "Z"
                        lbstatus = 0
                    Case "z"
                        lbstatus = 0
                End Select
                'Mostramos el status para la validacion
                If lbstatus = 0 Then
                    ' Failure is shown three ways: red background, focus back on the formula and a
                    ' message in txtResultado.
                    txtFormula.BackColor = Color.Red
                    txtFormula.Focus()
                    txtResultado.Text = "La letra: '" & mch.Value & "' no esta permitida como variable."
                    Return lbstatus
                Else
                    ' Any valid letter resets the colour, so an earlier red state clears once the
                    ' formula is fixed and checked again.
                    txtFormula.BackColor = Color.White
                    lbstatus = 1
                End If

            Next
            ' A formula with no letters, or an empty one, never changes lbstatus and so passes as
            ' True.
            Return lbstatus
        Catch ex As Exception
            ' Any exception counts as invalid, so callers build no rows.
            lbstatus = 0
            Return lbstatus
        End Try
    End Function

    Private Sub txtFormula_ForeColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFormula.ForeColorChanged
        ' Reapplies the operator colouring so the new fore colour does not leave operators
        ' uncoloured.
        pdmColorearSignos(txtFormula)
    End Sub

    Private Sub txtFormula_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtFormula.MouseDown
        ' Only the right button opens the menu, placed at the click point in txtFormula's own
        ' coordinates.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            cmPrincipal.Show(txtFormula, New Point(e.X, e.Y))
        End If
    End Sub

    ''' <summary>
    ''' Empty, so leaving the box runs no check; fcnValidarFormula runs only from pdmCrearControles.
    ''' </summary>
    Private Sub txtFormula_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFormula.Validating
    End Sub

    ''' <summary>
    ''' Añade cajas de texto para capturar los valores de las variables
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub pdmCrearControles()
        ' Letters already given a row; comparison is case-sensitive, so "a" and "A" get separate
        ' rows.
        Dim lstresultados As New List(Of String)
        Dim lbFlag As Boolean = True
        ' Nothing is removed here, so calling this twice without pdmRemoverControles stacks new
        ' rows over old ones at the same y positions.
        posY = 1

        Try
            ' Validacion de la formula para que no permita caracteres
            If fcnValidarFormula() Then
                'Selecciona la formula y la analiza con la expresión regular
                Dim matchs As MatchCollection = Regex.Matches(txtFormula.Text, pattern, RegexOptions.IgnoreCase)
                ' Example: "A+B*A" matches A, B, A; A gets a row at y=1 and B at y=33, and the
                ' second A is skipped because it is already in lstresultados.
                For Each mch As Match In matchs
                    For Each resultado As String In lstresultados
                        ' A single earlier hit clears lbFlag; it is set back to 1 (True) at the
                        ' end of each pass so the next letter starts unflagged.
                        If resultado = mch.Value Then lbFlag = 0
                    Next
                    If lbFlag = True Then
                        'Creamos los controles "TEXTBOX" para las variables que se agreguen
                        txtCampo = New NetTextBox
                        lblTitulo = New Label
                        txtDescCampo = New NetTextBox
                        With lblTitulo
                            .Location = New Point(1, posY)
                            .Size = New Size(20, 32)
                            .Visible = True
                            .Name = mch.Value
                            .Text = mch.Value
                        End With
                        With txtCampo
                            ' The label is 20 wide, so the value box starts at x=25; the
                            ' description box starts at the value box width plus 30, x=180.
                            .Location = New Point(lblTitulo.Width + 5, posY)
                            .Size = New Size(150, 32)
                            .Visible = True
                            .Name = mch.Value
                            .TextAlign = HorizontalAlignment.Right
                            ' The Integer 0 becomes the text "0", so pdmCalcular can convert a
                            ' fresh box without error.
                            .Text = 0
                        End With
                        With txtDescCampo
                            .Location = New Point(txtCampo.Width + 30, posY)
                            .Size = New Size(250, 32)
                            .Visible = True
                            .Name = "DESC-" & mch.Value
                        End With

                        'Se llena la lista de controles por selección de cada Match
                        listalbl.Add(lblTitulo)
                        listatxt.Add(txtCampo)
                        listadesc.Add(txtDescCampo)

                        'Posición de cada campo
                        With Panel1.Controls
                            .Add(lblTitulo)
                            .Add(txtCampo)
                            .Add(txtDescCampo)
                        End With
                        ' Each row moves the next one down by the 32-pixel control height.
                        posY = posY + 32
                        lstresultados.Add(mch.Value)

                    End If
                    lbFlag = 1
                Next
            End If
        Catch ex As Exception
            ' Rethrown as a plain Exception whose message is the full text of the original, so
            ' callers cannot catch by the original type.
            Throw New Exception(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Recorre todos los componentes generados insertando el valor de cada TextBox en las variables
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tsbCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCalcular.Click
        ' Values typed into the boxes are read only here, when the button is pressed.
        pdmCalcular()
    End Sub

    ''' <summary>
    ''' Values are copied by the field's Name, compared in uppercase, so a field named by a
    ''' lowercase letter is read as well.
    ''' </summary>
    Public Sub pdmCalcular()
        'Recorre todas las cajas de texto y se llena el literal con su respectivo valor
        Try
        ' When both an "a" and an "A" box exist they map to the same variable, and the later one
        ' in listatxt wins.
        For i As Integer = 0 To listatxt.Count - 1
            Select Case listatxt(i).Name.ToUpper()
                Case "A"
                    ' This loop runs inside the Try, so non-numeric or empty field text shows its
                    ' error in txtResultado.
                    A.Value = CDbl(listatxt(i).Text)
                Case "B"
                    B.Value = CDbl(listatxt(i).Text)
                Case "C"
                    C.Value = CDbl(listatxt(i).Text)
                Case "D"
                    D.Value = CDbl(listatxt(i).Text)
                Case "F"
                    F.Value = CDbl(listatxt(i).Text)
                Case "G"
                    G.Value = CDbl(listatxt(i).Text)
                Case "H"
                    H.Value = CDbl(listatxt(i).Text)
                Case "I"
                    Me.I.Value = CDbl(listatxt(i).Text)
                Case "J"
                    J.Value = CDbl(listatxt(i).Text)
                Case "K"
                    K.Value = CDbl(listatxt(i).Text)
                Case "L"
                    L.Value = CDbl(listatxt(i).Text)
                Case "M"
                    M.Value = CDbl(listatxt(i).Text)
                Case "N"
                    N.Value = CDbl(listatxt(i).Text)
                Case "O"
                    O.Value = CDbl(listatxt(i).Text)
                Case "P"
                    P.Value = CDbl(listatxt(i).Text)
                Case "Q"
                    Q.Value = CDbl(listatxt(i).Text)
                Case "R"
                    R.Value = CDbl(listatxt(i).Text)
                Case "S"
                    S.Value = CDbl(listatxt(i).Text)
                Case "T"
                    T.Value = CDbl(listatxt(i).Text)
                Case "U"
                    U.Value = CDbl(listatxt(i).Text)
                Case "V"
                    V.Value = CDbl(listatxt(i).Text)
                Case "W"
                    W.Value = CDbl(listatxt(i).Text)
                Case "X"
                    X.Value = CDbl(listatxt(i).Text)
                Case "Y"
                    Y.Value = CDbl(listatxt(i).Text)

            End Select
        Next
            'Si la formula es vacia detenemos el metodo
            If txtFormula.Text.Length = 0 Then Exit Sub

            Dim Result As String
            ' The formula is parsed again on every call, so edits to txtFormula take effect
            ' without rebuilding the evaluator.
            mFormula3 = ev.Parse(txtFormula.Text)
            ' ConvertToString turns the evaluated value into display text for txtResultado.
            Result = Eval3.Evaluator.ConvertToString(mFormula3.value)
            txtResultado.Text = Result
        Catch ex As Exception
            ' Only the message is shown, both for a non-numeric box and for a parse or evaluation
            ' error.
            txtResultado.Text = ex.Message
        End Try
    End Sub

    Private Sub tsbRehacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRehacer.Click
        ' Removal must come first: pdmCrearControles neither clears the lists nor the panel, and
        ' without it old rows would stay under the new ones and pdmCalcular would read stale boxes
        ' too.
        Try
            'Remover  los controles
            pdmRemoverControles()

            'crearlos nuevamente
            pdmCrearControles()
        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Sub

#Region "Remover Controles Generados"
    ''' <summary>
    ''' Se usa para remover los controles generado por el metodo pdmCrear Controles
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub pdmRemoverControles()
        Try
            'Recuerre cada sub lista
            For Each txt As NetTextBox In listatxt
                ' Each control is removed from Panel1 before being disposed, so no disposed
                ' control stays in the panel.
                Panel1.Controls.Remove(txt)
                txt.Dispose()
            Next
            For Each lbl As Label In listalbl
                Panel1.Controls.Remove(lbl)
                lbl.Dispose()
            Next
            For Each lbl As NetTextBox In listadesc
                Panel1.Controls.Remove(lbl)
                lbl.Dispose()
            Next

            'Limpiamos la Lista para que se actualice
            listatxt.Clear()
            ' The lists are cleared after disposal so no later call reaches disposed controls
            ' through them.
            listalbl.Clear()
            listadesc.Clear()
        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Sub
#End Region

#Region "Creando Controles enviando todos las variables de la formula"
    ''' <summary>
    ''' Unlike the other overload, this one clears existing rows itself, skips fcnValidarFormula and
    ''' takes each row's value and description from the string rather than from the formula.
    ''' </summary>
    Public Sub pdmCrearControles(ByVal oVariables As String)
        ' Example: "[[A|5|Base]][[B|2|Altura]]" gives two matches; the value part accepts digits,
        ' spaces and / . , ? while the description accepts letters, accented letters, digits and
        ' some punctuation, but neither accepts "|".
        Dim lstrExpReg As String = "(|^)\[\[(\w+)\|[0-9 /.,?]*\|[A-Z0-9 a-z áéíóúñ ÁÉÍÓÚÑ =\/,.?:;¡!]*\]\](|$)"
        Dim lstrNombreVar As String
        Dim lstrValorVar As String
        Dim lstrDescVar As String
        Dim lstresultados As New List(Of String)
        Dim lbFlag As Boolean = True
        posY = 1
        Try
            'Remove los controles
            pdmRemoverControles()

            'Creamos las matchs segun la formula
            Dim matchs As MatchCollection = Regex.Matches(oVariables, lstrExpReg, RegexOptions.IgnoreCase)
            For Each mch As Match In matchs
                ' Once the brackets are stripped, "A|5|Base" splits into name, value and
                ' description; none of the three parts can contain "|", so indexes 0 to 2 always
                ' exist.
                lstrNombreVar = Split(Replace(Replace(mch.Value, "[[", ""), "]]", ""), "|")(0)
                lstrValorVar = Split(Replace(Replace(mch.Value, "[[", ""), "]]", ""), "|")(1)
                lstrDescVar = Split(Replace(Replace(mch.Value, "[[", ""), "]]", ""), "|")(2)
                For Each resultado As String In lstresultados
                    ' Duplicates are judged on the whole token, so the same name with a different
                    ' value or description gets a second row.
                    If resultado = mch.Value Then lbFlag = 0
                Next
                If lbFlag = True Then
                    'Creamos los controles "TEXTBOX" para las variables que se agreguen
                    txtCampo = New NetTextBox
                    lblTitulo = New Label
                    txtDescCampo = New NetTextBox
                    With lblTitulo
                        .Location = New Point(1, posY)
                        .Size = New Size(20, 32)
                        .Visible = True
                        .Name = lstrNombreVar
                        .Text = lstrNombreVar
                    End With
                    With txtCampo
                        .Location = New Point(lblTitulo.Width + 5, posY)
                        .Size = New Size(150, 32)
                        .Visible = True
                        ' \w+ allows multi-character names, but pdmCalcular only assigns boxes
                        ' whose name is one of the letters A–Y other than E.
                        .Name = lstrNombreVar
                        .TextAlign = HorizontalAlignment.Right
                        ' The value is copied as text; "5,5" or "1/2" pass the regex but are only
                        ' checked when CDbl runs in pdmCalcular.
                        .Text = lstrValorVar
                    End With
                    With txtDescCampo
                        .Location = New Point(txtCampo.Width + 30, posY)
                        .Size = New Size(250, 32)
                        .Visible = True
                        .Name = "DESC-" & lstrNombreVar
                        .Text = lstrDescVar
                    End With

                    'Se llena la lista de controles por selección de cada Match
                    listalbl.Add(lblTitulo)
                    listatxt.Add(txtCampo)
                    listadesc.Add(txtDescCampo)

                    'Posición de cada campo
                    With Panel1.Controls
                        .Add(lblTitulo)
                        .Add(txtCampo)
                        .Add(txtDescCampo)
                    End With
                    posY = posY + 32
                    lstresultados.Add(mch.Value)

                End If
                lbFlag = 1
            Next
        Catch ex As Exception
            ' Any failure, including one in the initial removal, is rethrown as a plain Exception.
            Throw New Exception(ex.ToString)
        End Try
    End Sub
#End Region

#Region "Coloreado de Formulas"


    ''' <summary>
    ''' Recolours the whole box on each call: everything black first, then each regex match in
    ''' SteelBlue, then the caret is restored.
    ''' </summary>
    Public Sub pdmColorearSignos(ByVal RichTextBox As NetRichTextBox)
        ' Both parts are optional, so most matches are empty. In "A + B" the non-empty matches are
        ' " +" at 1 and " " at 3, and only those turn blue.
        Dim lstrExpReg As String = "\s*[-+*/()]?"
        Dim lntPosicion As Integer
        Try
            'Guardamos la Posicion Seleccionada 
            lntPosicion = RichTextBox.SelectionStart

            'Pintamos de negro el texto
            RichTextBox.Select(0, RichTextBox.SelectionLength)
            RichTextBox.SelectionStart = 0
            ' Selecting from 0 through MaxLength covers the whole text, clearing earlier blue runs
            ' before repainting.
            RichTextBox.SelectionLength = RichTextBox.MaxLength
            RichTextBox.SelectionColor = Color.Black

            'Matchs para los operadores matematicos
            Dim matchs As MatchCollection = Regex.Matches(RichTextBox.Text, lstrExpReg, RegexOptions.IgnoreCase)

            ' Empty matches select zero characters, so colouring them changes nothing visible.
            For Each mch As Match In matchs
                'Pintamos los Operadores de Color Azul
                With RichTextBox
                    .Select(mch.Index, mch.Length)
                    .SelectionStart = mch.Index
                    .SelectionLength = mch.Length
                    .SelectionColor = Color.SteelBlue
                End With
            Next

            ' Moving the caret back and setting black makes text typed next appear black rather
            ' than blue.
            RichTextBox.SelectionStart = lntPosicion
            RichTextBox.SelectionColor = Color.Black

        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Sub
#End Region
#End Region

#Region "Evento Load"

    ''' <summary>
    ''' Evaluates once with the boxes' current values and colours the initial formula.
    ''' </summary>
    Private Sub NetFormula_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pdmCalcular()
        pdmColorearSignos(txtFormula)

    End Sub

    Private Sub tsiFechas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsiFechas.Click
        Dim ofrmFecha As New frmFechas
        ' The form is given this control's formula box itself, not a copy of its text, and is
        ' shown modelessly.
        ofrmFecha.txtFormula = Me.txtFormula
        ofrmFecha.Show()
    End Sub

#End Region

    Private Sub txtFormula_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFormula.TextChanged
        ' Runs on every text change, so each keystroke repaints the whole formula.
        pdmColorearSignos(txtFormula)
    End Sub
End Class
