' Lookup control made of a simple-style ComboBox plus a clear button and a search button docked to
' its right. Cargar stores a source DataTable and its column names, and its filtered overload
' copies the matching rows into a cloned table that is bound to the ComboBox. Pressing Enter in
' the combo or clicking search opens frmComboForm modally. It passes this control, the current
' text as filter, and whatever table and column and title settings were last stored, which are
' Nothing before any Cargar call. The clear button empties the text or unbinds the list, and
' validation checks SelectedValue when EsRequerido is set.
Imports DevComponents.DotNetBar
<ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\application-double-icon.png")> _
Public Class NetComboForm

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (Not container Is Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        With oButtonLimpiar
            .Dock = DockStyle.Right
            ' Docked right, so only the width sticks. It is 25% of the control's width before the
            ' resize below, e.g. 150 gives 37.5, which rounds to 38.
            .Size = New Size(Me.Width * 25 / 100, Me.Height)
            .Style = eDotNetBarStyle.VS2005
            .Image = Me.ImageList.Images(0)
            .Cursor = Cursors.Arrow
            .TabStop = False
        End With
        AddHandler oButtonLimpiar.Click, AddressOf oButtonLimpiar_Click


        With oButtonSearch
            .Dock = DockStyle.Right
            .Size = New Size(Me.Width * 25 / 100, Me.Height)
            .Style = eDotNetBarStyle.VS2005
            .Image = Me.ImageList.Images(2)
            .Cursor = Cursors.Arrow
            .TabStop = False
        End With
        AddHandler oButtonSearch.Click, AddressOf oButtonSeach_Click


        With ComboBox
            .Dock = DockStyle.Fill
            .Margin = New Padding(0, 0, 0, 0)
            ' Simple style keeps the text editable without a drop-down arrow, so lookups go
            ' through Enter and the search button.
            .DropDownStyle = ComboBoxStyle.Simple
            AddHandler .Validating, AddressOf oComboBox_Validating
            AddHandler .KeyDown, AddressOf ComboBox_KeyDown
        End With

        Me.Height = 25
        ' The control takes the inner combo's current width and a height of 22 pixels.
        Me.Size = New Size(ComboBox.Width, 22)
        Me.TabStop = False
        ' Docking is laid out from the end of the collection, so the search button takes the far
        ' right, the clear button sits left of it, and the combo fills what remains; adding Fill
        ' first is what makes that work.
        Me.Controls.Add(Me.ComboBox)
        Me.Controls.Add(oButtonLimpiar)
        Me.Controls.Add(oButtonSearch)
    End Sub

    Private Sub oComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

        With Me
            If .Enabled = True Then
                If oEsRequerido Then
                    ' Convert.ToString turns Nothing and DBNull into "", so an unbound combo, or
                    ' typed text that matches no item, counts as empty. This checks the selected
                    ' value, not the visible text.
                    Dim hola As String = Convert.ToString(ComboBox.SelectedValue)
                    If hola = "" Then
                        Me.ErrorProvider.SetError(Me, "Dato requerido..!")
                        Me.RequeridoProvider.SetError(Me, "")
                    Else
                        Me.ErrorProvider.SetError(Me, "")
                        Me.RequeridoProvider.SetError(Me, "Campo obligatorio..!")
                        Me.BackColor = Color.White
                        RequeridoProvider.BlinkStyle = ErrorBlinkStyle.NeverBlink
                    End If
                End If
            End If

        End With
    End Sub

    Private Sub ComboBox_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Enter opens the same dialog as the search button, using the typed text as the
            ' starting filter.
            Me.CargarForm()
        End If
    End Sub

    ''' <summary>
    ''' The Using block disposes the dialog once ShowDialog returns. Any failure is rethrown as a
    ''' new Exception carrying only the message.
    ''' </summary>
    Protected Friend Sub CargarForm()
        Try
            Using frmSelect As New frmComboForm

            With frmSelect
                .oComboForm = Me
                .StartPosition = FormStartPosition.CenterScreen
                ' Whatever is typed in the combo becomes the dialog's initial filter text.
                .txtFiltro.oTextBox.Text = Me.ComboBox.Text
                .datatableMember = Me.DataTableMember
                .displayMember = Me.DisplayMember
                .valueMember = Me.ValueMember
                .tituloValueMember = Me.TituloValueMember
                .tituloDisplayMember = Me.TituloDisplayMember
                .campoAdicional = Me.CampoAdicional
                .tituloCampoAdicional = Me.TituloCampoAdicional

                .ShowDialog()
            End With
            End Using
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub Cargar(ByVal oDataTable As DataTable, ByVal oDisplayMember As String, ByVal oValueMember As String)
        Try
            Me.DataTableMember = oDataTable
            ' Stores each column's Caption, which equals ColumnName unless a caption was set. An
            ' unknown column name makes Columns() return Nothing, and the resulting error is
            ' rethrown. This overload only stores the settings and does not bind the ComboBox.
            Me.DisplayMember = oDataTable.Columns(oDisplayMember).Caption.ToString()
            Me.ValueMember = oDataTable.Columns(oValueMember).Caption
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Public Sub Cargar(ByVal filtro As Object, ByVal oDataTable As DataTable, ByVal oDisplayMember As String, ByVal oValueMember As String)
        Try
            Me.Cargar(oDataTable, oDisplayMember, oValueMember)
            ' Numbers match the value column exactly, e.g. ValueMember "Id" and 12 give "Id = 12";
            ' values beyond Int32 throw. Other input becomes a LIKE on the display column with
            ' quotes doubled: DisplayMember "Nombre" and O'Neil give "Nombre LIKE '%O''Neil%'".
            If IsNumeric(filtro) Then
                ' The filter is built from the names passed in, not from the captions Cargar
                ' stored, so the two differ when captions were changed.
                filtro = oValueMember & " = " & Convert.ToInt32(filtro)

            Else
                filtro = oDisplayMember & " LIKE '%" & filtro.ToString.Replace("'", "''") & "%'"
            End If

            Dim rows() As DataRow
            ' Clone copies only the schema. The matching rows are imported into it, so the combo
            ' is never bound to the stored table, and zero matches give an empty list.
            Dim oDataTemp As DataTable = DataTableMember.Clone
            rows = DataTableMember.Select(filtro.ToString())
            For Each r As DataRow In rows
                oDataTemp.ImportRow(r)
            Next
            ' The DataSource is set before ValueMember and DisplayMember, which must name columns
            ' of oDataTemp.
            Me.ComboBox.DataSource = oDataTemp
            Me.ComboBox.ValueMember = oValueMember
            Me.ComboBox.DisplayMember = oDisplayMember


        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub oTextBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub

    ''' <summary>
    ''' Public so hosting code and the dialog can reach the inner combo and the properties button
    ''' directly.
    ''' </summary>
    Public ComboBox As New ComboBox
    Public oButtonPropiedades As New ButtonX
    Private oButtonLimpiar As New ButtonX
    Private oButtonSearch As New ButtonX

    ''' <summary>
    ''' Backing state written by Cargar and the public properties and read by CargarForm to
    ''' configure the dialog.
    ''' </summary>
    Private oDataTableMember As DataTable
    Private oValueMember As String
    Private oDisplayMember As String
    Private oTituloValueMember As String
    Private oTituloDisplayMember As String
    Private oCampoAdicional As String
    Private oTituloCampoAdicional As String
    Private oEsRequerido As Boolean

    Public Property DataTableMember() As DataTable
        Get
            Return oDataTableMember
        End Get
        Set(ByVal Value As DataTable)
            oDataTableMember = Value
        End Set
    End Property

    ''' <summary>
    ''' Private, so only Cargar sets it. It holds the column caption handed to the dialog.
    ''' </summary>
    Private Property ValueMember() As String
        Get
            Return oValueMember
        End Get
        Set(ByVal Value As String)
            oValueMember = Value
        End Set
    End Property

    Private Property DisplayMember() As String
        Get
            Return oDisplayMember
        End Get
        Set(ByVal Value As String)
            oDisplayMember = Value
        End Set
    End Property

    Property TituloValueMember() As String
        Get
            Return oTituloValueMember
        End Get
        Set(ByVal Value As String)
            oTituloValueMember = Value
        End Set
    End Property

    Property TituloDisplayMember() As String
        Get
            Return oTituloDisplayMember
        End Get
        Set(ByVal Value As String)
            oTituloDisplayMember = Value
        End Set
    End Property

    Property CampoAdicional() As String
        Get
            Return oCampoAdicional
        End Get
        Set(ByVal Value As String)
            oCampoAdicional = Value
        End Set
    End Property

    Property TituloCampoAdicional() As String
        Get
            Return oTituloCampoAdicional
        End Get
        Set(ByVal Value As String)
            oTituloCampoAdicional = Value
        End Set
    End Property

    Public Property EsRequerido() As Boolean
        Get
            Return oEsRequerido
        End Get
        Set(ByVal Value As Boolean)
            oEsRequerido = Value
        End Set
    End Property

    Private Sub oButtonSeach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.CargarForm()
    End Sub

    Private Sub oButtonLimpiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When unbound, only the typed text is cleared. When bound, dropping the DataSource
        ' empties the list, and focus returns to the combo.
        If Me.ComboBox.DataSource Is Nothing Then
            Me.ComboBox.Text = ""
        Else
            Me.ComboBox.DataSource = Nothing
            Me.ComboBox.ValueMember = Nothing
            Me.ComboBox.DisplayMember = Nothing
            Me.ComboBox.Focus()
        End If


    End Sub

    Private Sub NetComboForm_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.HandleCreated

        ' The properties button is added only once the handle exists, after the other controls.
        ' The required marker likewise reflects EsRequerido as it stands at this moment.
        Controls.Add(oButtonPropiedades)
        If oEsRequerido Then
            Me.RequeridoProvider.SetError(Me, "Campo obligatorio..!")
        End If

    End Sub

End Class
