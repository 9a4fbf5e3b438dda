''' <summary>
''' A lookup dialog. The caller fills datatableMember, the member and title names and optional extra
''' fields before showing it, because Load reads them. On load it copies the rows of datatableMember
''' that match the text in txtFiltro into a grid, titles the value, display and extra columns and
''' hides the others. Enter in the filter box or its button runs Buscar, which moves to the first
''' row whose display text equals the filter. Enter in the grid, a double-click or Aceptar run
''' Cargar, which binds only the chosen row to oComboForm's combo box and closes the form.
''' </summary>
Public Class frmComboForm
    ''' <summary>
    ''' Cargar replaces the data source of this combo box, so the caller reads the choice from here
    ''' after the dialog closes.
    ''' </summary>
    Protected Friend oComboForm As New NetComponentes.NetComboForm
    Protected Friend datatableMember As DataTable
    Protected Friend valueMember, displayMember As String
    Protected Friend tituloDisplayMember, tituloValueMember As String
    ''' <summary>
    ''' Extra column names are separated by "¦" and pair by position with the titles in
    ''' tituloCampoAdicional.
    ''' </summary>
    Protected Friend campoAdicional As String
    Protected Friend tituloCampoAdicional As String
    ''' <summary>
    ''' These arrays are filled in Load only when campoAdicional is not empty. BuscarCampoAdicional
    ''' reads them under the same test.
    ''' </summary>
    Private arrayCampoAdicional() As String
    Private arrayTituloCampoAdicional() As String
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Panel1.Paint

    End Sub
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' Enter in the text box clicks this button, so both routes end in Buscar.
        AddHandler Me.txtFiltro.oButton.Click, AddressOf oButton_Click
        AddHandler Me.txtFiltro.oTextBox.KeyDown, AddressOf oTxtFiltro_TextoBox_KeyDown

        Me.txtFiltro.oButtonPropiedades.Visible = False

    End Sub
    Public Sub oTxtFiltro_TextoBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)

        If (e.KeyCode = Keys.Enter) Then
            Me.txtFiltro.oButton.PerformClick()
        End If

    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click

        Me.Close()

    End Sub

    Private Sub frmComboForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Try

            ' The grid names its bound columns in upper case (NetDataGridView) and under Mono
            ' Columns(name) and Cells(name) match the case exactly, so the names are upper-cased.
            valueMember = UCase(valueMember)
            displayMember = UCase(displayMember)
            campoAdicional = UCase(campoAdicional)
            ' Clone copies only the schema, so the grid gets only the matching rows and
            ' datatableMember keeps them all.
            Dim oDatatableMember As DataTable = datatableMember.Clone
            Dim wCriteriaFiltrado As String = txtFiltro.oTextBox.Text
            Dim dataRowMember() As DataRow

            ' Numeric text becomes an equality test on a displayMember column that is not text. Other
            ' text becomes LIKE with quotes doubled and wildcards and brackets bracketed, so O'Neil
            ' gives LIKE '%O''Neil%', 50% gives LIKE '%50[%]%', and empty text gives LIKE '%%'.
            If (IsNumeric(wCriteriaFiltrado) AndAlso datatableMember.Columns(displayMember).DataType IsNot GetType(String)) Then
                ' The invariant culture writes the number with the dot that DataTable.Select
                ' expects, whatever the current culture is.
                wCriteriaFiltrado = displayMember & " = " & CDec(wCriteriaFiltrado).ToString(System.Globalization.CultureInfo.InvariantCulture)
            Else
                wCriteriaFiltrado = displayMember & " LIKE '%" & EscaparLike(wCriteriaFiltrado.ToString) & "%'"
            End If

            dataRowMember = datatableMember.Select(wCriteriaFiltrado.ToString)

            For Each dr As DataRow In dataRowMember
                oDatatableMember.ImportRow(dr)
            Next

            With dgPrincipal

                .DataSource = oDatatableMember

                ' If a name is not a grid column, Columns returns Nothing and this line throws.
                ' The Catch below rethrows it with the message only.
                .Columns(valueMember).HeaderText = tituloValueMember
                .Columns(displayMember).HeaderText = tituloDisplayMember


                ' AllCells sizing, together with wrapping in the display column, lets a long
                ' description make its row taller.
                .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells

                With dgPrincipal.Columns(displayMember)
                    .DefaultCellStyle.WrapMode = DataGridViewTriState.True
                End With


                If (campoAdicional <> "") Then
                    arrayCampoAdicional = campoAdicional.Split(Convert.ToChar("¦"))
                    arrayTituloCampoAdicional = tituloCampoAdicional.Split(Convert.ToChar("¦"))
                    For x As Int32 = 0 To arrayCampoAdicional.Count - 1
                        .Columns(arrayCampoAdicional(x)).HeaderText = arrayTituloCampoAdicional(x)
                    Next
                End If

                ' The value and display columns keep their visibility. Any other column is shown
                ' only if it is listed in campoAdicional. With "CODIGO¦PRECIO", those two stay
                ' visible and a column such as FECHA is hidden.
                For Each column As DataGridViewColumn In Me.dgPrincipal.Columns
                    Select Case column.Name
                        Case valueMember
                        Case displayMember
                        Case Else
                            If (column.Name = Me.BuscarCampoAdicional(column.Name)) Then
                                If (Me.BuscarCampoAdicional(column.Name) <> "") Then
                                    column.Visible = True
                                Else
                                    column.Visible = False
                                End If
                            Else
                                column.Visible = False
                            End If

                    End Select
                Next

            End With
            ' Applied after binding, so the alternating colours style the filtered rows.
            Call fcnIntercalarColorDatagridView(Me)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Starts two levels down. Each child of each top-level control goes to fcnIntercalarColor,
    ''' which searches that child's descendants.
    ''' </summary>
    Public Sub fcnIntercalarColorDatagridView(ByVal oForm As Form)
        Dim Chi, con As Control
        Dim bcancelar As Boolean = False
        For Each Chi In oForm.Controls
            For Each con In Chi.Controls
                fcnIntercalarColor(con)
            Next
        Next
    End Sub
    Private Sub fcnIntercalarColor(ByVal co As Control)
        For Each co In co.Controls
            If TypeOf (co) Is NetComponentes.NetDataGridView Then
                ' Each NetDataGridView found is stored in dgPrincipal and styled. The search does
                ' not go inside a grid but goes into every other control.
                dgPrincipal = CType(co, NetComponentes.NetDataGridView)
                With dgPrincipal
                    .RowsDefaultCellStyle.BackColor = Color.White
                    .AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
                End With
            Else
                fcnIntercalarColor(co)
            End If

        Next

    End Sub

    ''' <summary>
    ''' Returns campo itself when it is one of the extra fields, and "" otherwise, so the caller
    ''' compares the result with the column name.
    ''' </summary>
    Private Function BuscarCampoAdicional(ByVal campo As String) As String
        BuscarCampoAdicional = ""
        If (campoAdicional <> "") Then
            For x As Int32 = 0 To arrayCampoAdicional.Count - 1
                If (campo = arrayCampoAdicional(x)) Then
                    BuscarCampoAdicional = arrayCampoAdicional(x)
                End If
            Next
        End If


    End Function

    Private Function EscaparLike(ByVal valor As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In valor
            Select Case c
                ' In a DataColumn LIKE pattern, a bracketed character is taken literally, so "a*b"
                ' becomes "a[*]b".
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function


    Public Sub oButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        buscar()

    End Sub

    ''' <summary>
    ''' Matches the whole display text, ignoring case, not a part of it. A filter of "sal" finds
    ''' "SAL" but not "Sala". The first match wins; null cells are skipped, and with no match the
    ''' selection stays as it was.
    ''' </summary>
    Public Sub Buscar()
        Try
            Dim intIndex As Integer
            For Each row As DataGridViewRow In Me.dgPrincipal.Rows
                If (Not IsDBNull(row.Cells(displayMember).Value) AndAlso CStr(row.Cells(displayMember).Value).ToLower = txtFiltro.oTextBox.Text.ToLower) Then
                    row.Selected = True
                    intIndex = row.Index
                    dgPrincipal.CurrentCell = dgPrincipal.Rows(intIndex).Cells(valueMember)
                    Exit For
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub dgPrincipal_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dgPrincipal.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            btnAceptar.PerformClick()
        End If
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        cargar()
    End Sub

    Public Sub Cargar()

        Try
            ' With an empty grid, nothing is bound and the form stays open after the message.
            If dgPrincipal.Rows.Count > 0 Then
                ' The value column must convert to Int32. A row with value 15 gives "ID = 15" when
                ' valueMember is ID, so the combo box receives exactly that row.
                Dim wcriteriaFiltrado As String = valueMember & " = " & Convert.ToInt32(dgPrincipal.CurrentRow.Cells(valueMember).Value)
                Dim oDataTable As DataTable = datatableMember.Clone
                Dim drMember() As DataRow = datatableMember.Select(wcriteriaFiltrado)
                For Each dr As DataRow In drMember
                    oDataTable.ImportRow(dr)
                Next
                ' The columns are set before the data, so the selection change the binding raises
                ' already carries the value (Mono raises none when ValueMember is set afterwards).
                oComboForm.ComboBox.ValueMember = valueMember
                oComboForm.ComboBox.DisplayMember = displayMember
                oComboForm.ComboBox.DataSource = oDataTable
                ' The form closes only after the combo box has its new data source.
                Me.Close()
            Else
                MsgBox("Debe seleccionar un registro..!!", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

    Private Sub dgPrincipal_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgPrincipal.MouseDoubleClick
        btnAceptar.PerformClick()
    End Sub

    Private Sub frmComboForm_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
