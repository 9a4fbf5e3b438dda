' Helper routines for WinForms screens: SQL-literal and empty-value conversions, string padding,
' date formatting, file and folder pickers, ListView checked-item collection, hex, byte, image and
' RTF conversions, and recursive walks over a form's control tree. The three form walkers
' (clearing, required-field checking, enabling) share one shape. A public entry loops over the
' form's controls and their children and hands each one to a private recursive method. That method
' type-tests the descendants, acts on the control types it recognises and recurses into the rest.
' The required-field walk keeps its running result in a class field, so its entry must reset that
' field before walking.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO
Imports System.Globalization
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports System.Text
Imports System.Management

Public Class NetFunciones

    ''' <summary>
    ''' Single start-info object reused by pdmEjecutarArchivo, which overwrites UseShellExecute and
    ''' FileName on every call before starting the process.
    ''' </summary>
    Private oPSI As New System.Diagnostics.ProcessStartInfo

    ''' <summary>
    ''' Scratch references that the control walkers assign and then use within the same branch;
    ''' after a walk each one holds the last control of its type that was touched.
    ''' </summary>
    Private NetText As NetTextBox
    Private NetComboBox As NetComboBox
    Private DevComboTree As DevComponents.DotNetBar.Controls.ComboTree
    Private DevSwitchButton As DevComponents.DotNetBar.Controls.SwitchButton
    Private BindingNavigator As System.Windows.Forms.BindingNavigator
    Private NetDateTimePicker As NetDateTimePicker
    Private NetMaskEdit As NetMaskEditBox
    Private NetFormula As NetFormula
    Private CheckBox As System.Windows.Forms.CheckBox
    Private RadioButton As System.Windows.Forms.RadioButton
    Private DateTimePicker As System.Windows.Forms.DateTimePicker
    Private NumericUpDown As System.Windows.Forms.NumericUpDown
    Private NetTextBoxSearch As NetTextBoxSearch
    Private NetComboForm As NetComboForm
    ''' <summary>
    ''' Running result of the required-field walk: fcnRequeridoYVacio clears it, and
    ''' fcnBuscarRequeridoYVacio only ever sets it to True, so it accumulates across the whole
    ''' recursion.
    ''' </summary>
    Private oRequeridoYVacio As Boolean
    Private oDesHabilitar As Boolean
    Private oValidacion As Boolean
    Private oCOEF As String
    Private oSUMA As Integer
    Private oRESTO As Integer
    Private oDV As Integer
    Private oDVER As Integer
    ''' <summary>
    ''' Returns True for an Integer zero or a DBNull value. Only the String, Integer and Null
    ''' variant types are tested, so values such as a Long or Decimal zero fall through to False.
    ''' </summary>
    Function fcnVerificarVacio(ByVal _var As Object) As Boolean
        Dim oDevolver As Boolean = False
        If VarType(_var) = VariantType.String Then
            If _var Is Trim("") Then
                oDevolver = True
            End If
        End If

        If VarType(_var) = VariantType.Integer Then
            If CInt(_var) = 0 Then
                oDevolver = True
            End If
        End If

        If VarType(_var) = VariantType.Null Then
            If _var Is DBNull.Value Then
                oDevolver = True
            End If
        End If
        Return oDevolver
    End Function
    ''' <summary>
    ''' Checks for a usable network adapter first, then pings a public host with a 3000 ms timeout;
    ''' a ping failure, a name-resolution error or any other exception yields False.
    ''' </summary>
    Function fcnVerificarConexionRed() As Boolean
        Dim oDevolver As Boolean = False

        Try
            If My.Computer.Network.IsAvailable Then
                If My.Computer.Network.Ping("www.google.com", 3000) Then
                    oDevolver = True
                End If
            Else
                oDevolver = False
            End If
            Return oDevolver
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Only the exact uppercase "S" maps to True; "s", "N", an empty string and Nothing all give
    ''' False.
    ''' </summary>
    Function fcnDevolverValordeCheked(ByVal _variable As String) As Boolean
        If _variable = "S" Then
            Return True
        Else
            Return False
        End If
    End Function

    Function fcnDevolverCheck(ByVal _checkbox As CheckBox) As Boolean
        If _checkbox.Checked = True Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Appends a backslash so callers can concatenate a file name directly; a cancelled dialog
    ''' returns an empty string, not Nothing.
    ''' </summary>
    Function fcnDevolverCapertaSeleccionada(ByVal _folderprincipal As FolderBrowserDialog) As String
        Try
            If _folderprincipal.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Return _folderprincipal.SelectedPath & "\"
            Else
                Return ""
            End If
        Catch Ex As Exception
            Throw New Exception(Ex.Message)
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Returns only the file name without its folder (SafeFileName), or Nothing when the dialog is
    ''' cancelled.
    ''' </summary>
    Function fcnDevolverArchivoSeleccionado() As String
        Try
            OpenFileDialog.Filter = "Archivos (*.*)|*.*"
            If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Return OpenFileDialog.SafeFileName
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' oFiltro uses the dialog's "Description|pattern" filter syntax; a cancelled dialog returns
    ''' Nothing.
    ''' </summary>
    Function fcnDevolverCapertaArchivo(ByVal oFiltro As String) As String
        Try
            OpenFileDialog.Filter = oFiltro
            If OpenFileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Return OpenFileDialog.InitialDirectory & OpenFileDialog.FileName
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.ToString)
        End Try
    End Function
    ''' <summary>
    ''' Builds a SQL literal: empty or Nothing becomes the bare keyword Null, anything else is
    ''' trimmed and single-quoted, so "  abc " becomes 'abc'.
    ''' </summary>
    Function fcnDevolverNull(ByVal _string As String) As String
        If String.IsNullOrEmpty(_string) Then
            Return "Null"
        Else
            Return "'" & _string.Trim & "'"
        End If
    End Function
    ''' <summary>
    ''' The Object argument is converted to String implicitly; an empty result maps to Nothing, and
    ''' anything else is returned as its string form.
    ''' </summary>
    Function fcnDevolverNothing(ByVal _string As Object) As String
        If String.IsNullOrEmpty(_string) Then
            Return Nothing
        Else
            Return _string
        End If
    End Function
    ''' <summary>
    ''' Maps an empty or Nothing value to a single space, so the result is never zero-length.
    ''' </summary>
    Function fcnDevolverEspacioEnBlanco(ByVal _string As Object) As String
        If String.IsNullOrEmpty(_string) Then
            Return " "
        Else
            Return _string
        End If
    End Function
    ''' <summary>
    ''' Empty or Nothing gives 0; otherwise the string is converted implicitly, so "12" returns 12
    ''' and non-numeric text throws an InvalidCastException.
    ''' </summary>
    Function fcnDevolverCero(ByVal _string As String) As Integer
        If String.IsNullOrEmpty(_string) Then
            Return 0
        Else
            Return _string
        End If
    End Function
    ''' <summary>
    ''' Pads on the right up to longitud, so ("12", 5, "0"c) gives "12000"; a string already longer
    ''' than longitud is returned whole, not truncated.
    ''' </summary>
    Function fcnCompletarCadenaDerecha(ByVal cadena As String, ByVal longitud As Integer, ByVal relleno As Char) As String

        Dim sAuxiliar As String

        sAuxiliar = New String(cadena)

        Return sAuxiliar.PadRight(longitud, relleno).ToString
    End Function

    ''' <summary>
    ''' Pads on the left, so ("12", 5, "0"c) gives "00012"; longer input is returned unchanged.
    ''' </summary>
    Function fcnCompletarCadenaIzq(ByVal cadena As String, ByVal longitud As Integer, ByVal relleno As Char) As String

        Dim sAuxiliar As String

        sAuxiliar = New String(cadena)

        Return sAuxiliar.PadLeft(longitud, relleno).ToString
    End Function
    ''' <summary>
    ''' Ordinal, case-sensitive comparison: two Nothing values are equal, but Nothing and "" are
    ''' not.
    ''' </summary>
    Function fcnCompararDosCadenas(ByVal oStrA As String, ByVal oStrB As String) As Boolean
        Return String.Equals(oStrA, oStrB)
    End Function

    ''' <summary>
    ''' Replaces every occurrence with a space rather than deleting it, so ("12-34", "-") gives "12
    ''' 34" and the length is kept for a one-character search string.
    ''' </summary>
    Function fcnQuitarCaracter(ByVal cadena As String, ByVal caracter As String) As String
        If InStr(cadena, caracter) <> 0 Then
            Return Replace(cadena, caracter, " ")
        Else
            Return cadena
        End If
    End Function


    ''' <summary>
    ''' The search pattern is _archivo followed by _extencion, for example "*" and ".txt" giving
    ''' "*.txt", and only the top folder is searched. The list is cleared first and filled with bare
    ''' file names, so an exception partway through leaves it partly filled before being rethrown.
    ''' </summary>
    Function fcnBuscarArchivos(ByVal _carpeta As String, ByVal _archivo As String, ByVal _extencion As String, ByVal _listprincipal As ListView) As Boolean
        Dim oFileInfo As FileInfo
        Dim oListViewItem As ListViewItem
        _listprincipal.Items.Clear()
        Try
            For Each archi As String In My.Computer.FileSystem.GetFiles(_carpeta, FileIO.SearchOption.SearchTopLevelOnly, _archivo & _extencion)
                oFileInfo = New FileInfo(archi)
                oListViewItem = New ListViewItem(oFileInfo.Name)
                With oListViewItem
                    _listprincipal.Items.Add(oListViewItem)
                End With
            Next
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Replaces acute-accented vowels with their plain letters, keeping the case. Each replacement
    ''' swaps one character for one, so the string length and the loop bounds stay valid while the
    ''' string is rewritten.
    ''' </summary>
    Function fcnReemplazarAcentos(ByVal _string As String) As String
        Dim i As Integer
        Dim Ascii(10) As Integer
        Dim Caracter(10) As String

        'Códigos de los caracteres a sustituir
        Ascii(0) = 225 'á
        Ascii(1) = 193 'Á
        Ascii(2) = 233 'é
        Ascii(3) = 201 'É
        Ascii(4) = 237 'í
        Ascii(5) = 205 'Í
        Ascii(6) = 243 'ó
        Ascii(7) = 211 'Ó
        Ascii(8) = 250 'ú
        Ascii(9) = 218 'Ú

        'Por qué caracteres lo voy a sustituir
        Caracter(0) = "a" 'á
        Caracter(1) = "A" 'Á
        Caracter(2) = "e" 'é
        Caracter(3) = "E" 'É
        Caracter(4) = "i" 'í
        Caracter(5) = "I" 'Í
        Caracter(6) = "o" 'ó
        Caracter(7) = "O" 'Ó
        Caracter(8) = "u" 'ú
        Caracter(9) = "U" 'Ú

        Try
            'Este bucle recorrerá caracter por caracter nuestro texto
            'y si encuentra algún caracter acentuado lo sustituye
            'por su correspondiente, en el orden de los arrays antes
            'rellenados.
            For i = 0 To _string.Length() - 1
                For j = 0 To Ascii.Count() - 1
                    If AscW(_string(i)) = Ascii(j) Then
                        ' Replace swaps every occurrence of the matched character at once, so
                        ' "Árbol Álamo" becomes "Arbol Alamo" on the first hit, and later
                        ' positions already hold plain letters.
                        _string = Replace(_string, _string(i), Caracter(j))
                    End If
                Next
            Next
            Return _string
        Catch ex As Exception
            Throw New Exception(ex.Message)
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Setting Checked on each item raises the ListView's item-check events once per item.
    ''' </summary>
    Sub prdSeleccionarItemListView(ByVal oListView As ListView)
        For i = 0 To oListView.Items.Count - 1
            oListView.Items(i).Checked = True
        Next
    End Sub

    Sub prdDesSeleccionarItemListView(ByVal oListView As ListView)
        For i = 0 To oListView.Items.Count - 1
            oListView.Items(i).Checked = False
        Next
    End Sub
    ''' <summary>
    ''' Joins the checked items' text between # marks inside single quotes: checked "A" and "B" give
    ''' '#A#B#', and no checked items give '#'.
    ''' </summary>
    Function fcnCrearStringList(ByVal oListView As ListView) As String
        Dim oString As String = Nothing
        oString = "'"
        For i = 0 To oListView.Items.Count - 1
            If oListView.Items(i).Checked Then
                oString = oString & "#" & oListView.Items(i).Text
            End If
        Next

        oString = oString & "#'"
        Return oString
    End Function

    ''' <summary>
    ''' Same selection as fcnCrearStringList but returned as a list; no checked items gives an empty
    ''' list, not Nothing.
    ''' </summary>
    Function fcnListaStringComun(ByVal oListView As ListView) As List(Of String)
        Dim oAlLista As List(Of String) = New List(Of String)

        For i = 0 To oListView.Items.Count - 1
            If oListView.Items(i).Checked Then
                oAlLista.Add(oListView.Items(i).Text)
            End If
        Next

        Return oAlLista
    End Function
    ''' <summary>
    ''' Affects only the calling thread. A culture name that cannot be resolved throws inside the
    ''' Try, so the method returns False and leaves the thread's culture as it was.
    ''' </summary>
    Function fcnEstablecerConfiguracionRegional(ByVal oTipoConfiguracion As String, _
                                            ByVal oDecimalSeparador As String, _
                                            ByVal oGroupSeparador As String) As Boolean
        Try
            Thread.CurrentThread.CurrentCulture = New CultureInfo(oTipoConfiguracion)
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(oTipoConfiguracion)
            ' A CultureInfo built with its constructor is writable, so these separator overrides
            ' stick. They apply only to CurrentCulture, because the UI culture is a separate
            ' instance.
            Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = oDecimalSeparador
            Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = oDecimalSeparador
            Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyGroupSeparator = oGroupSeparador
            Thread.CurrentThread.CurrentCulture.NumberFormat.NumberGroupSeparator = oGroupSeparador

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Depth-first search for the first required NetTextBox with no text. It focuses that control
    ''' and returns True, and the flag reaches the top only through return values because
    ''' oFormCancel is passed ByVal. An exception returns whatever flag was reached.
    ''' </summary>
    Function fcnRecorrerControl(ByVal oVControls As Control, ByVal oFormCancel As Boolean) As Boolean
        Try
            Dim oTextBox As New NetTextBox

            Dim oControl As Control
            For Each oControl In oVControls.Controls
                If TypeOf oControl Is NetTextBox Then
                    oTextBox = CType(oControl, NetTextBox)
                    ' Comparing a String to Nothing in VB treats Nothing as "", so an empty box
                    ' matches; text made only of spaces does not.
                    If oTextBox.EsRequerido = True And oTextBox.Text = Nothing Then
                        oTextBox.Focus()
                        oFormCancel = True
                        Exit For
                    End If
                End If

                If TypeOf oControl Is NetComboBox Then
                End If

                ' The child walk's result replaces the flag, and the loop stops as soon as any
                ' subtree reports a missing value.
                oFormCancel = fcnRecorrerControl(oControl, oFormCancel)
                If oFormCancel Then Exit For
            Next

            Return oFormCancel

        Catch ex As Exception
            Return oFormCancel
        End Try
    End Function
    Function fcnFechaActualyyyyMMddHHmmss() As String
        Try
            ' In a custom format string, "/" and ":" stand for the current culture's date and time
            ' separators, so the output follows whatever fcnEstablecerConfiguracionRegional set on
            ' this thread.
            Return Format(Now, "yyyy/MM/dd HH:mm:ss")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Function fcnFechaActualddMMyyyy(ByVal oSeparador As String) As String
        Try
            ' The separator is inserted into the pattern itself, so "-" gives the pattern
            ' dd-MM-yyyy HH:mm:ss; passing "/" again yields the culture's date separator.
            Return Format(Now, "dd" & oSeparador & "MM" & oSeparador & "yyyy HH:mm:ss")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Function fcnFechaddMMyyyy(ByVal oFecha As Object) As String
        Try
            Return Format(oFecha, "dd/MM/yyyy")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Function fcnFechaddMMyyyy(ByVal oFecha As Date, ByVal oSeparador As String) As String
        Try
            Return Format(oFecha, "dd" & oSeparador & "MM" & oSeparador & "yyyy")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Function fcnFechayyyyMMddHHmm(ByVal oFecha As Object) As String
        Try
            Return Format(oFecha, "yyyy/MM/dd HH:mm")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Only the date part is formatted from oFecha; oHora is appended after a space exactly as
    ''' given, so the time in oFecha is ignored.
    ''' </summary>
    Function fcnFechayyyyMMddHHmm(ByVal oFecha As Date, ByVal oSeparador As String, ByVal oHora As String) As String
        Try
            Return Format(oFecha, "yyyy" & oSeparador & "MM" & oSeparador & "dd") & " " & oHora
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Function fcnFechaActualSinFormatoyyyyMMddHHmmss() As String
        Try
            ' Compact sortable timestamp with no separators, so it does not depend on culture
            ' separators.
            Return Format(Now, "yyyyMMddHHmmss")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Function fcnFechaActualSinFormatoyyyyMMdd() As String
        Try
            Return Format(Now, "yyyyMMdd")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' "HH" is the 24-hour clock, so the result runs from 00:00 to 23:59.
    ''' </summary>
    Function fcnHoraHHmm(ByVal oFecha As Date) As String
        Try
            Return Format(oFecha, "HH:mm")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Function fcnHoraHHmm(ByVal oFecha As Date, ByVal oSeparador As String) As String
        Try
            Return Format(oFecha, "HH" & oSeparador & "mm")
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Type checks start at the children of each second-level control, so controls placed directly
    ''' on the form or directly inside a top-level container are not examined themselves.
    ''' </summary>
    Sub pdmLimpiarControles(ByVal oForm As Form)

        For Each _SubControl As Control In oForm.Controls

            For Each SubControl As Control In _SubControl.Controls
                pdmBuscar(SubControl)
            Next

        Next

    End Sub

    ''' <summary>
    ''' The first matching branch wins and a matched control is not descended into; any control of
    ''' another type is recursed into so that nested containers are reached.
    ''' </summary>
    Private Sub pdmBuscar(ByVal co As Control)
        Dim oNetTextBox As NetTextBox
        Dim oNetDateTimePicker As NetDateTimePicker
        Dim oNetComboBox As NetComboBox
        Dim oNetComboForm As NetComboForm

        For Each co In co.Controls

            If TypeOf co Is NetTextBox Then
                oNetTextBox = CType(co, NetTextBox)
                oNetTextBox.Text = Nothing

            ElseIf TypeOf co Is NetDateTimePicker Then
                oNetDateTimePicker = CType(co, NetDateTimePicker)
                oNetDateTimePicker.Text = Nothing

            ElseIf TypeOf co Is NetComboBox Then
                oNetComboBox = CType(co, NetComboBox)
                ' Selection is reset by assigning a value of 0 rather than clearing the index, so
                ' the outcome depends on what the bound data holds for 0.
                oNetComboBox.SelectedValue = 0

            ElseIf TypeOf co Is NetComboForm Then
                oNetComboForm = CType(co, NetComboForm)
                oNetComboForm.ComboBox.SelectedValue = 0

            ElseIf TypeOf co Is System.Windows.Forms.CheckBox Then
                CheckBox = CType(co, CheckBox)
                CheckBox.Checked = False

            ElseIf TypeOf co Is NetMaskEditBox Then
                NetMaskEdit = CType(co, NetMaskEditBox)
                NetMaskEdit.Text = Nothing

            Else
                pdmBuscar(co)
            End If

        Next 'Verifica cada control

    End Sub

    ''' <summary>
    ''' Each call below returns the shared flag, which is only ever raised, so the value left by the
    ''' last call is the result for the whole form. A form with no second-level controls returns the
    ''' default False.
    ''' </summary>
    Function fcnRequeridoYVacio(ByVal oForm As Form) As Boolean

        oRequeridoYVacio = False

        For Each _SubControl As Control In oForm.Controls

            For Each SubControl As Control In _SubControl.Controls
                fcnRequeridoYVacio = fcnBuscarRequeridoYVacio(SubControl)
            Next

        Next

    End Function
    Private Function fcnBuscarRequeridoYVacio(ByVal co As Control) As Boolean
        Dim oNetTextBox As NetTextBox
        Dim oNetComboBox As NetComboBox
        Dim oNetComboForm As NetComboForm

        For Each co In co.Controls

            If TypeOf co Is NetTextBox Then
                oNetTextBox = CType(co, NetTextBox)
                ' Trim(Nothing) yields "", and VB string comparison treats empty text as equal to
                ' it; the Wheat background marks the control, and nothing here restores the
                ' colour.
                If oNetTextBox.EsRequerido = True And oNetTextBox.Text = Trim(Nothing) Then
                    oRequeridoYVacio = True
                    oNetTextBox.BackColor = Color.Wheat
                End If
            ElseIf TypeOf co Is NetComboBox Then
                oNetComboBox = CType(co, NetComboBox)
                If oNetComboBox.EsRequerido = True And oNetComboBox.Text = Trim(Nothing) Then
                    oRequeridoYVacio = True
                    oNetComboBox.BackColor = Color.Wheat
                End If
            ElseIf TypeOf co Is NetComboForm Then
                oNetComboForm = CType(co, NetComboForm)
                If oNetComboForm.EsRequerido = True And oNetComboForm.ComboBox.Text = Trim(Nothing) Then
                    oRequeridoYVacio = True
                    oNetComboForm.ComboBox.BackColor = Color.Wheat
                End If
            Else
                fcnBuscarRequeridoYVacio(co)
            End If

        Next 'Verifica cada control

        Return oRequeridoYVacio
    End Function
    ''' <summary>
    ''' With UseShellExecute set, a document path opens in the program the system associates with
    ''' it. Failures are rethrown as a plain Exception carrying only the message, so callers cannot
    ''' catch them by their original type.
    ''' </summary>
    Sub pdmEjecutarArchivo(ByVal oPathArchivo As String)
        Try
            oPSI.UseShellExecute = True ' Le determinamos que use la Shell del Sistema
            oPSI.FileName = oPathArchivo ' Le indicamos el Archivo que queremos que Abra
            Process.Start(oPSI) ' Iniciamos el proceso
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub
    Public Function fcnHabilitarDesHabiltarControles(ByVal oForm As Form, ByVal oEnabled As Boolean) As Boolean

        oDesHabilitar = False

        For Each _SubControl As Control In oForm.Controls

            For Each SubControl As Control In _SubControl.Controls
                fcnHabilitarDesHabiltarControles = fcnHabilitarDesHabilitar(SubControl, oEnabled)
            Next

        Next
    End Function
    ''' <summary>
    ''' Covers the same tree as the other walkers. Recognised types get Enabled set and are not
    ''' descended into, while unrecognised containers keep their own Enabled state and only their
    ''' children are changed.
    ''' </summary>
    Private Function fcnHabilitarDesHabilitar(ByVal co As Control, ByVal oEnabled As Boolean) As Boolean

        For Each co In co.Controls

            If TypeOf co Is NetTextBox Then
                NetText = CType(co, NetTextBox)
                NetText.Enabled = oEnabled

            ElseIf TypeOf co Is NetComboBox Then
                NetComboBox = CType(co, NetComboBox)
                NetComboBox.Enabled = oEnabled

            ElseIf TypeOf co Is DevComponents.DotNetBar.Controls.ComboTree Then
                DevComboTree = CType(co, DevComponents.DotNetBar.Controls.ComboTree)
                DevComboTree.Enabled = oEnabled

            ElseIf TypeOf co Is System.Windows.Forms.BindingNavigator Then
                BindingNavigator = CType(co, BindingNavigator)
                BindingNavigator.Enabled = oEnabled

            ElseIf TypeOf co Is NetDateTimePicker Then
                NetDateTimePicker = CType(co, NetDateTimePicker)
                NetDateTimePicker.Enabled = oEnabled

            ElseIf TypeOf co Is NetMaskEditBox Then
                NetMaskEdit = CType(co, NetMaskEditBox)
                NetMaskEdit.Enabled = oEnabled

            ElseIf TypeOf co Is System.Windows.Forms.CheckBox Then
                CheckBox = CType(co, CheckBox)
                CheckBox.Enabled = oEnabled

            ElseIf TypeOf co Is NetComboForm Then
                NetComboForm = CType(co, NetComboForm)
                NetComboForm.Enabled = oEnabled

            ElseIf TypeOf co Is System.Windows.Forms.RadioButton Then
                RadioButton = CType(co, RadioButton)
                RadioButton.Enabled = oEnabled

            ElseIf TypeOf co Is System.Windows.Forms.DateTimePicker Then
                DateTimePicker = CType(co, DateTimePicker)
                DateTimePicker.Enabled = oEnabled

            ElseIf TypeOf co Is NetFormula Then
                NetFormula = CType(co, NetFormula)
                NetFormula.Enabled = oEnabled

            ElseIf TypeOf co Is System.Windows.Forms.NumericUpDown Then
                NumericUpDown = CType(co, NumericUpDown)
                NumericUpDown.Enabled = oEnabled

            ElseIf TypeOf co Is DevComponents.DotNetBar.Controls.SwitchButton Then
                DevSwitchButton = CType(co, DevComponents.DotNetBar.Controls.SwitchButton)
                DevSwitchButton.Enabled = oEnabled

            ElseIf TypeOf co Is NetTextBoxSearch Then
                NetTextBoxSearch = CType(co, NetTextBoxSearch)
                ' Search boxes whose TipoBuscador is bsqDatos or bsqDatosFiltro are skipped, so
                ' they keep their current Enabled state in both directions.
                If NetTextBoxSearch.TipoBuscador <> NetTextBoxSearch.Identificador.bsqDatos Then
                    If NetTextBoxSearch.TipoBuscador <> NetTextBoxSearch.Identificador.bsqDatosFiltro Then
                        NetTextBoxSearch.Enabled = oEnabled
                    End If
                End If

            Else
                fcnHabilitarDesHabilitar(co, oEnabled)
            End If

        Next 'Verifica cada control

        Return oDesHabilitar
    End Function
    ''' <summary>
    ''' Randomize reseeds from the system timer on each call. Rnd lies in [0, 1), so with 1 and 6
    ''' the product lies in [0, 6), Int gives 0 to 5, and adding the minimum gives 1 to 6 inclusive.
    ''' </summary>
    Function fcnNumeroAleatorio(ByVal oMinimo As Integer, ByVal oMaximo As Integer) As Integer
        Dim oNumero As Integer
        Randomize()
        oNumero = CInt(Int((oMaximo - oMinimo + 1) * Rnd())) + oMinimo
        Return oNumero
    End Function

    ''' <summary>
    ''' Takes the first character of the application folder, so a folder on drive C gives "C"; the
    ''' result is meant for fcnDevolverHDSerial.
    ''' </summary>
    Function fcnDevolverLetraDeDiscoEjecutable() As String
        Return Mid(My.Application.Info.DirectoryPath, 1, 1)
    End Function

    ''' <summary>
    ''' Builds a WMI object path such as Win32_LogicalDisk.DeviceId='C:' and reads its
    ''' VolumeSerialNumber; a drive with no such value makes ToString throw.
    ''' </summary>
    Function fcnDevolverHDSerial(ByVal oLetra As String) As String
        'Creamos un Objeto un ManagementObject
        'En este pasamos el PATH de una clase de Windows Management
        Dim oHD As New ManagementObject("Win32_LogicalDisk.DeviceId='" & oLetra & ":'")
        'Obtenemos las Propiedades
        Return oHD("VolumeSerialNumber").ToString
    End Function
    ''' <summary>
    ''' Accepts dot-separated word groups before the @, then a domain with at least one dot whose
    ''' last part is word characters only; hyphens are allowed in the groups but not in that final
    ''' part.
    ''' </summary>
    Public Function fcnValidarMail(ByVal oMail As String) As Boolean
        'Válida la dirección del correo electrónico enviado.
        Return Regex.IsMatch(oMail, "^([\w-]+\.)*?[\w-]+@[\w-]+\.([\w-]+\.)*?[\w]+$")
    End Function

    ''' <summary>
    ''' Expects exactly eleven digits with no separators. Each of the first ten digits is multiplied
    ''' by the matching weight digit, and the last digit must equal (11 − sum mod 11) mod 11. A sum
    ''' of 100 leaves 1 and requires 10, which no single digit can be, so such input is rejected.
    ''' </summary>
    Public Function fcnValidarCuit(ByVal e As String) As Boolean
        Dim coeficientes As String = "5432765432", suma As Integer, resto As Integer, i As Integer
        ' Any non-digit character makes CInt throw, and input longer than eleven characters runs
        ' past the ten weights; both end in an exception instead of False.
        Dim DV As Integer = CInt(e.ToArray.GetValue(e.ToArray.Length - 1).ToString), DVER As Integer
        For i = 0 To e.ToArray.Length - 2
            suma += CInt(e.ToArray.GetValue(i).ToString) * CInt(coeficientes.ToArray.GetValue(i).ToString)
        Next i
        resto = suma Mod 11
        DVER = (11 - resto) Mod 11
        If DVER = DV Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' An odd-length string gets a leading "0": "ABC" becomes "0ABC" and yields the two bytes 0A
    ''' and BC. An empty string gives an empty array, and any non-hex pair returns Nothing.
    ''' </summary>
    Function fcnHexByte(ByVal oText As String) As Byte()
        Try
            Dim oLongitud As Integer = oText.Length()
            Dim oTamanio As Integer = oLongitud \ 2
            ' oTamanio is used as the array's upper bound, so for even lengths it is reduced by
            ' one: "ABCD" gives 4 \ 2 − 1 = 1, which is indexes 0 and 1.
            If oLongitud Mod 2 = 0 Then
                oTamanio = oTamanio - 1
            Else
                oText = "0" & oText
            End If
            Dim oBytes(oTamanio) As Byte
            For i As Integer = 0 To oTamanio
                oBytes(i) = Convert.ToByte(oText.Substring(i * 2, 2), 16)
            Next
            Return oBytes
        Catch Ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Produces uppercase hex, two characters per byte. The StringBuilder is created before the
    ''' Try, so a Nothing array throws instead of returning Nothing.
    ''' </summary>
    Function fcnBytesHex(ByVal Input() As Byte) As String
        Dim oString As New StringBuilder(Input.Length * 2)
        Try
            Dim Cadena As String
            For Each oByte As Byte In Input
                Cadena = Hex(oByte)
                ' Hex drops leading zeros, so byte 10 gives "A", which is padded to "0A" to keep
                ' every byte at exactly two characters.
                If Cadena.Length() = 1 Then Cadena = "0" & Cadena
                oString.Append(Cadena)
            Next
            Return oString.ToString()
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Round-trips through a temporary file: the box saves its content as RTF without OLE objects,
    ''' and the file's bytes are read back; any failure returns Nothing.
    ''' </summary>
    Function fcnRTFBytes(ByVal oRichTextBox As NetRichTextBox) As Byte()
        Dim oArchivoTemporal As String = Path.GetTempFileName()
        Try
            oRichTextBox.SaveFile(oArchivoTemporal, RichTextBoxStreamType.RichNoOleObjs)
            Dim oFileStream As New FileStream(oArchivoTemporal, _
                FileMode.OpenOrCreate, _
                FileAccess.ReadWrite)
            Dim oBytes(oFileStream.Length - 1) As Byte
            Dim oBinaryReader As New BinaryReader(oFileStream)
            ' ReadBytes returns a new array of the file's length, replacing the preallocated one;
            ' closing the reader also closes the underlying FileStream.
            oBytes = oBinaryReader.ReadBytes(Convert.ToInt32(oFileStream.Length))
            oBinaryReader.Close()
            Return oBytes
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Reads the whole file into memory; a missing or locked file returns Nothing instead of
    ''' throwing.
    ''' </summary>
    Function fcnArchivoBytes(ByVal oArchivo As String) As Byte()
        Try
            Dim oFileStream As New FileStream(oArchivo, _
                FileMode.Open, _
                FileAccess.Read)
            Dim oBytes(oFileStream.Length - 1) As Byte
            Dim oBinaryReader As New BinaryReader(oFileStream)
            oBytes = oBinaryReader.ReadBytes(Convert.ToInt32(oFileStream.Length))
            oBinaryReader.Close()
            Return oBytes
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Writes the bytes to a new temporary file and loads them into a throwaway rich-text box as a
    ''' check. It returns the temporary file's path, not the text, and any write or load failure
    ''' gives Nothing.
    ''' </summary>
    Function fcnBytesRTF(ByVal oArchivo As Byte()) As String
        Dim oRichTextBox As New NetRichTextBox()
        Dim oArchivoTemporal As String = Path.GetTempFileName()
        Try
            Using oFileStream As New FileStream(oArchivoTemporal, _
                FileMode.Create, _
                FileAccess.Write)
                oFileStream.Write(oArchivo, 0, oArchivo.Length)
                oFileStream.Flush()
                oFileStream.Close()
            End Using
            oRichTextBox.LoadFile(oArchivoTemporal)
            Return oArchivoTemporal
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Re-encodes the image as JPEG regardless of its original format; Nothing in gives Nothing
    ''' out.
    ''' </summary>
    Function fcnImagenBytes(ByVal Imagen As Image) As Byte()
        Try
            If Not Imagen Is Nothing Then
                Dim MS As New MemoryStream
                Imagen.Save(MS, System.Drawing.Imaging.ImageFormat.Jpeg)
                Return MS.GetBuffer
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
    Function fcnBytesImagen(ByVal Imagen() As Byte) As Image
        Try
            If Not Imagen Is Nothing Then
                Dim MS As New MemoryStream(Imagen)
                ' The MemoryStream is left open because an Image created from a stream needs that
                ' stream for as long as the image is used.
                Return Image.FromStream(MS)
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function
End Class
