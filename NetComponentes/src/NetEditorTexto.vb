' A user control that wraps a rich text box with toolbar formatting, file open and save, spell
' checking, find, printing with preview and printing to a PDF printer. Most toolbar handlers act
' directly on richDocumento's selection. The generic toolstrips instead pass the clicked item's
' name to a cseEditorTexto instance, which carries out the command. Selection changes flow the
' other way: the style buttons, alignment buttons and font combos are synced to the caret's font,
' and setting those combos fires their TextChanged handlers, which write the font back to the
' selection. Printing shares oCheckPrint and oNextPage across BeginPrint, QueryPageSettings and
' PrintPage, and find keeps foundWord and foundIndex between searches.
Option Strict Off
Imports DevComponents.DotNetBar
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports NetSpell.SpellChecker
Imports System.Drawing.Printing
Imports System

<ToolboxBitmap("C:\DesarrolloPuntoNet\Iconos\x16\page-white-word-icon.png")> Partial Public Class NetEditorTexto
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Step in pixels, the unit of SelectionIndent, used by both indent buttons; e.g. an indent of
    ''' 20 becomes 30 on indent and 10 on outdent.
    ''' </summary>
    Dim oIdent As Integer = 10 'Valor que identar
    ''' <summary>
    ''' Runs toolbar commands by item name against the rich text box; shared by the tsTipoFuente and
    ''' tsAccion toolstrips.
    ''' </summary>
    Dim objEditorTexto As New cseEditorTexto
    ''' <summary>
    ''' Character index where the next printed page starts; reset to 0 in BeginPrint and advanced by
    ''' each PrintPage.
    ''' </summary>
    Dim oCheckPrint As Integer
    ''' <summary>
    ''' Path picked in the open dialog, or an empty string when the dialog is cancelled, which skips
    ''' loading.
    ''' </summary>
    Private oArchivo As String
    ''' <summary>
    ''' Where a repeated search for foundWord resumes: one past the match end when searching
    ''' forward, the match start when searching in reverse.
    ''' </summary>
    Private foundIndex As Integer
    ''' <summary>
    ''' Last text that was found; a search for any other text ignores foundIndex and starts over.
    ''' </summary>
    Private foundWord As String
    ''' <summary>
    ''' Page number used only to choose mirrored margins: set to 1 before preview or print and
    ''' incremented after every printed page, so its parity tells odd pages from even.
    ''' </summary>
    Private oNextPage As Integer
    ''' <summary>
    ''' Helper whose fcnExtensionArchivo gives the extension of the opened file, which decides
    ''' between plain text and RTF loading.
    ''' </summary>
    Private objArchivos As New NetManejodeArchivos

    Private Sub NetEditorTexto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        tsFuncionesBasicas.Visible = True
        tsTipoFuente.Visible = True

        ' directorio donde estan los .dic
        Dim strFolder As String = My.Application.Info.DirectoryPath & "\Diccionarios\"

        ' seteamos los directorios
        WordDictionary.DictionaryFolder = strFolder

        Try

            ' Fills the font list with every installed family name, so the font combo handlers can
            ' build a FontFamily from any item chosen.
            For Each _font As System.Drawing.FontFamily In System.Drawing.FontFamily.Families
                tscmbFont.Items.Add(_font.Name)
            Next

            'seleccionamos el tipo de letra por defecto
            tscmbFont.SelectedItem = "Microsoft Sans Serif"
            ' Selecting these items raises the combos' TextChanged handlers, which apply the
            ' default family and size 9 to the current selection when it has a single font; the
            ' size is selected only if the list already holds "9".
            tscmbFontSize.SelectedItem = "9"

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub tsbColorFuente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbColorFuente.Click
        Try
            ' The dialog opens on the selection's current color, and the color is applied only on
            ' OK, so cancelling leaves the text unchanged.
            dlgColor.Color = richDocumento.SelectionColor
            If dlgColor.ShowDialog = Windows.Forms.DialogResult.OK Then
                richDocumento.SelectionColor = dlgColor.Color
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub tsbBullets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBullets.Click
        ' The selected paragraphs get bullets exactly when the button shows as checked.
        If tsbBullets.Checked = True Then
            richDocumento.SelectionBullet = True
        Else
            richDocumento.SelectionBullet = False
        End If
    End Sub

    Private Sub tsbIndent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbIndent.Click
        richDocumento.SelectionIndent += oIdent
    End Sub

    Private Sub tsbOutIndent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbOutIndent.Click
        richDocumento.SelectionIndent -= oIdent
    End Sub

    Private Sub tsbPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPicture.Click
        ' The picture is inserted through the clipboard: the file is loaded as an image, put on
        ' the clipboard and pasted as a bitmap, which replaces whatever the clipboard held before.
        Using InsertPictureDlg As New OpenFileDialog
            With InsertPictureDlg
                .Title = "Insert picture"
                .DefaultExt = "jpg"
                .Filter = "Archivos Bitmap|*.bmp|Archivos JPEG|*.jpg|Archivos GIF|*.gif|Todos los Archivos|*.*"
                .FilterIndex = 1
                If .ShowDialog() = DialogResult.OK Then
                    Try
                        Dim strFileName As String = InsertPictureDlg.FileName
                        Dim objImage As Image = Image.FromFile(strFileName)
                        Clipboard.SetDataObject(objImage)
                        Dim df As DataFormats.Format = _
                            DataFormats.GetFormat(DataFormats.Bitmap)
                        ' When the box cannot accept a bitmap paste, nothing is inserted and no
                        ' message is shown.
                        If richDocumento.CanPaste(df) Then
                            richDocumento.Paste(df)
                        End If
                    Catch exc As Exception
                        Throw New Exception(exc.Message)


                    End Try
                End If
            End With
        End Using
    End Sub

    Private Sub tsbZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbZoomIn.Click
        ' RichTextBox accepts zoom factors only between 1/64 and 64, so stepping up stops below
        ' 63.8; e.g. 1.0 becomes 1.2 and the zoom box shows "120".
        If richDocumento.ZoomFactor < 63.8F Then
            richDocumento.ZoomFactor = richDocumento.ZoomFactor + 0.2F
            tstxtZoomFactor.Text = String.Format("{0:F0}", richDocumento.ZoomFactor * 100)
        End If
    End Sub

    Private Sub tsbZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbZoomOut.Click
        ' The 0.36 floor keeps the result above 1/64 after the 0.2 step; e.g. 0.4 becomes 0.2 and
        ' the box shows "20", while 0.3 is not reduced.
        If richDocumento.ZoomFactor > 0.36F Then
            richDocumento.ZoomFactor = richDocumento.ZoomFactor - 0.2F
            tstxtZoomFactor.Text = String.Format("{0:F0}", richDocumento.ZoomFactor * 100)
        End If
    End Sub

    Private Sub tsTipoFuente_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tsTipoFuente.ItemClicked
       ' The clicked item's Name is the command key, so renaming a toolbar item in the designer
       ' changes which command runs; the third argument is passed as Nothing.
       objEditorTexto.pdmExecuteCommand(e.ClickedItem.Name, richDocumento, Nothing)
    End Sub

    Private Sub tsbTipoFuente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTipoFuente.Click
        Dim _fontDlg As New FontDialog

        Try
            ' With no non-blank selection the dialog edits the control's whole Font, otherwise
            ' only the selection; the same test decides where the chosen font is written back, so
            ' a selection of only spaces changes the font of the whole control.
            If richDocumento.SelectedText.Trim = "" Then
                _fontDlg.Font = richDocumento.Font
            Else
                _fontDlg.Font = richDocumento.SelectionFont
            End If

            If _fontDlg.ShowDialog = DialogResult.OK Then
                If richDocumento.SelectedText.Trim = "" Then
                    richDocumento.Font = _fontDlg.Font
                Else
                    richDocumento.SelectionFont = _fontDlg.Font
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

    Private Sub tsAccion_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tsAccion.ItemClicked
        ' Same dispatch as the font toolstrip: the item's Name is handed to pdmExecuteCommand
        ' together with the document box.
        objEditorTexto.pdmExecuteCommand(e.ClickedItem.Name, richDocumento, Nothing)
    End Sub

    Private Sub tsbCorrectorOrtografico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCorrectorOrtografico.Click
        ' The spell checker works on a copy of the document text, and the word positions it
        ' reports in DeletedWord and ReplacedWord are applied back to richDocumento, so the two
        ' texts must stay aligned while checking.
        spellPrincipal.Text = richDocumento.Text
        spellPrincipal.SpellCheck()
    End Sub

    Private Sub spellPrincipal_DeletedWord(ByVal sender As Object, ByVal e As NetSpell.SpellChecker.SpellingEventArgs) Handles spellPrincipal.DeletedWord

        ' Obtenemos los datos del punto de insercion
        Dim _selectionStart As Integer = richDocumento.SelectionStart
        Dim _selectionLength As Integer = richDocumento.SelectionLength

        Try

            ' Removing the word at the reported index moves the caret, so the caret and selection
            ' saved above are restored afterwards.
            richDocumento.Select(e.TextIndex, e.Word.Length)
            richDocumento.SelectedText = ""

            ' colocamos el punto de insercion en nuestro texto
            ' si el punto de insercion es mas largo que el fuente del editor
            If _selectionStart > richDocumento.Text.Length Then
                ' Saved positions are only clamped, not shifted by the removal; e.g. with a
                ' 100-character text, a caret at 98 and a 5-character word deleted, the text is 95
                ' long and the caret goes to 95.
                _selectionStart = richDocumento.Text.Length
            End If

            ' la selectionLength es mas larga que lo que tenemos entonces lo seteamos a 0
            If (_selectionStart + _selectionLength) > richDocumento.Text.Length Then
                ' Continuing the example, a saved selection from 90 of length 8 would end at 98,
                ' past 95, so it collapses to a bare caret.
                _selectionLength = 0
            End If

            ' Seleccionamos
            richDocumento.Select(_selectionStart, _selectionLength)
        Catch ex As Exception
            Throw New Exception(ex.Message)

        End Try
    End Sub

    Private Sub spellPrincipal_ReplacedWord(ByVal sender As Object, ByVal e As NetSpell.SpellChecker.ReplaceWordEventArgs) Handles spellPrincipal.ReplacedWord
        ' Obtenemos los datos del punto de insercion
        Dim _selectionStart As Integer = richDocumento.SelectionStart
        Dim _selectionLength As Integer = richDocumento.SelectionLength

        Try
            ' Seleccionamos y re-emplazamos la palabra
            richDocumento.Select(e.TextIndex, e.Word.Length)
            ' The replacement may be longer or shorter than the word, so the text after it shifts
            ' while the saved caret keeps its old absolute index.
            richDocumento.SelectedText = e.ReplacementWord

            ' Si selectionstart es mas largo que el tamaño fuente, lo seteamos al tamaño max
            If _selectionStart > richDocumento.Text.Length Then
                _selectionStart = richDocumento.Text.Length
            End If

            ' si el selectionStart + selectionLegth es mas grande que el texto original, lo seteamos a 0
            If (_selectionStart + _selectionLength) > richDocumento.Text.Length Then
                _selectionLength = 0
            End If

            richDocumento.Select(_selectionStart, _selectionLength)

        Catch ex As Exception
            Throw New Exception(ex.Message)

        End Try
    End Sub

    Private Sub tsbPageSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPageSetting.Click
        ' The margins chosen here are the base that QueryPageSettings mirrors on even pages.
        Me.pgSetting.ShowDialog()
    End Sub

    Private Sub tsbPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPreview.Click
        ' Resets the page counter before the preview renders, so the first previewed page counts
        ' as odd.
        oNextPage = 1
        Me.PrintPreviewDialog.ShowDialog()
    End Sub



    Private Sub tsbImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbImprimir.Click
        Try
            ' Reset before the print dialog, so a job that follows a preview starts counting at
            ' page 1 again.
            oNextPage = 1
            If Me.PrintDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Me.PrintDocument.Print()
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub PrintDocument_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument.BeginPrint
        ' Runs at the start of every print job, preview included, so each job prints from the
        ' first character.
        oCheckPrint = 0
    End Sub

    Private Sub PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage
        ' Print takes the start index and the text length and returns where it stopped, which
        ' becomes the next page's start; e.g. on a 5000-character text, a first page ending at
        ' 1800 sets HasMorePages and the second call starts at 1800.
        Try
            ' Print the content of the RichTextBox. Store the last character printed.
            oCheckPrint = richDocumento.Print(oCheckPrint, richDocumento.TextLength, e)
            ' Check for more pages.
            If oCheckPrint < richDocumento.TextLength Then
                ' More pages to print.
                e.HasMorePages = True
            Else
                ' No more pages to print.
                e.HasMorePages = False
            End If
            ' Counted after each page, so QueryPageSettings, raised before the next page, sees
            ' that page's number.
            oNextPage += 1
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

    Private Sub MyPrintQueryPageSettingsEvent(ByVal sender As Object, _
                                            ByVal e As System.Drawing.Printing. _
                                            QueryPageSettingsEventArgs) _
                                              Handles PrintDocument.QueryPageSettings
      ' With the button unchecked, each page keeps the document's own margins.
      If tsbMargenesSimetricos.Checked = True Then
         ' Even pages swap the left and right margins of the page setup; e.g. left 100 and right
         ' 50 give page 2 a left of 50 and a right of 100, while pages 1 and 3 keep 100 and 50;
         ' top and bottom are copied unchanged.
         If oNextPage Mod 2 = 0 Then
            'cuando la pagina a imprimir es par cambiamos los margenes
            Dim myMargins As New Printing.Margins(pgSetting.PageSettings.Margins.Right, _
                                                  pgSetting.PageSettings.Margins.Left, _
                                                  pgSetting.PageSettings.Margins.Top, _
                                                  pgSetting.PageSettings.Margins.Bottom)
            e.PageSettings.Margins = myMargins
         Else
            ' Odd pages are set explicitly from the setup margins rather than left as they arrive.
            Dim myMargins As New Printing.Margins(pgSetting.PageSettings.Margins.Left, _
                                                  pgSetting.PageSettings.Margins.Right, _
                                                  pgSetting.PageSettings.Margins.Top, _
                                                  pgSetting.PageSettings.Margins.Bottom)
            e.PageSettings.Margins = myMargins
         End If
      End If
      End Sub

    ' estado de las fuentes

    Private Sub richDocumento_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles richDocumento.SelectionChanged
        ' SelectionFont is Nothing when the selection mixes fonts, and the toolbar is then left as
        ' it was. So it is when Mono's RichTextBox cannot read the selection's font or alignment
        ' (NullReferenceException while the caret is in a wrapped paragraph or on the empty last line).
        Try
            If Not richDocumento.SelectionFont Is Nothing Then
                ' cambiamos el estado de las fuentes
                tsbNegrita.Checked = richDocumento.SelectionFont.Bold
                tsbItalica.Checked = richDocumento.SelectionFont.Italic
                tsbSubrayado.Checked = richDocumento.SelectionFont.Underline
                tsbTachado.Checked = richDocumento.SelectionFont.Strikeout

                ' Seleccionamos la alineacion
                Select Case richDocumento.SelectionAlignment
                    ' Exactly one alignment button is checked for each of the four alignments; any
                    ' other value leaves the buttons as they were.
                    Case NetRichTextBox.RichTextAlign.Left
                        tsbAlinearIzquierda.Checked = True
                        tsbCentrar.Checked = False
                        tsbAlinearDerecha.Checked = False
                        tsbJustificar.Checked = False
                    Case NetRichTextBox.RichTextAlign.Center
                        tsbAlinearIzquierda.Checked = False
                        tsbCentrar.Checked = True
                        tsbAlinearDerecha.Checked = False
                        tsbJustificar.Checked = False
                    Case NetRichTextBox.RichTextAlign.Right
                        tsbAlinearIzquierda.Checked = False
                        tsbCentrar.Checked = False
                        tsbAlinearDerecha.Checked = True
                        tsbJustificar.Checked = False
                    Case NetRichTextBox.RichTextAlign.Justify
                        tsbCentrar.Checked = False
                        tsbAlinearDerecha.Checked = False
                        tsbAlinearIzquierda.Checked = False
                        tsbJustificar.Checked = True
                End Select

                ' Setting the item raises tscmbFont_TextChanged, which rebuilds the selection font
                ' with the same family, size and style.
                tscmbFont.SelectedItem = richDocumento.SelectionFont.FontFamily.Name
                ' The size item is chosen by its text, e.g. 9 becomes "9". Sizes whose text matches no
                ' list entry ("8,25") leave the box as it is, where Mono would empty it.
                If tscmbFontSize.Items.Contains(richDocumento.SelectionFont.Size.ToString) Then tscmbFontSize.SelectedItem = richDocumento.SelectionFont.Size.ToString
            End If
        Catch ex As NullReferenceException
        End Try
    End Sub

    Private Sub tscmbFontSize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscmbFontSize.Click
        ' Applies the box's text as the new size, keeping family and style; e.g. "12" gives a
        ' 12-point font, while "abc", "0" or "-3" change nothing. Parsing follows the current
        ' culture.
        If Not richDocumento.SelectionFont Is Nothing Then
            Dim _font As System.Drawing.Font = richDocumento.SelectionFont
            Dim _newSize As System.Single
            If Single.TryParse(tscmbFontSize.Text, _newSize) AndAlso _newSize > 0 Then
                richDocumento.SelectionFont = New Font(_font.FontFamily, _newSize, _font.Style)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This also fires when SelectionChanged sets the size item, so the selection font is rebuilt
    ''' on caret moves. Text that is empty, not a number or not above 0 leaves the font as it is.
    ''' </summary>
    Private Sub tscmbFontSize_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscmbFontSize.TextChanged
        If Not richDocumento.SelectionFont Is Nothing Then
            Dim _font As System.Drawing.Font = richDocumento.SelectionFont
            Dim _newSize As System.Single
            If Single.TryParse(tscmbFontSize.Text, _newSize) AndAlso _newSize > 0 Then
                richDocumento.SelectionFont = New Font(_font.FontFamily, _newSize, _font.Style)
            End If
        End If
    End Sub

    Private Sub tscmbFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscmbFont.Click
        ' Acts only on a single-font selection with an item chosen; the family comes from the
        ' installed list filled at load, and size and style are kept.
        If Not richDocumento.SelectionFont Is Nothing Then
            If Not tscmbFont.SelectedItem Is Nothing Then
                ' cambiamos la fuente de la seleccion
                Dim oFont As System.Drawing.Font = richDocumento.SelectionFont
                Dim _newFont As New FontFamily(tscmbFont.SelectedItem.ToString)
                richDocumento.SelectionFont = New Font(_newFont, oFont.Size, oFont.Style)
            End If
        End If
    End Sub

    Private Sub tscmbFont_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tscmbFont.TextChanged
        If Not richDocumento.SelectionFont Is Nothing Then
            If Not tscmbFont.SelectedItem Is Nothing Then
                ' cambiamos la fuente de la seleccion
                Dim oFont As System.Drawing.Font = richDocumento.SelectionFont
                Dim _newFont As New FontFamily(tscmbFont.SelectedItem.ToString)
                richDocumento.SelectionFont = New Font(_newFont, oFont.Size, oFont.Style)
            End If
        End If
    End Sub

    Private Sub tsbAbrir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAbrir.Click
        ' The filter offers Word formats, but the loading below goes by extension alone.
        OpenFileDialog.Filter = "Txt (*.txt)|*.txt|Word doc (*.doc)|*.doc|Word docx (*.docx)|*.docx|Rtf (*.rtf)|*.rtf|All files (*.*)|*.*"
        If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            oArchivo = OpenFileDialog.InitialDirectory & OpenFileDialog.FileName
        Else
            oArchivo = ""
        End If
        Try
            If oArchivo <> "" Then
                ' A .txt extension, in any case, loads as plain text. Every other type is read as
                ' RTF: a .doc is what tsbGuardar writes, RTF under that name; a Word .docx is a zip
                ' archive, not RTF, and does not load.
                If LCase(objArchivos.fcnExtensionArchivo(oArchivo)) = ".txt" Then
                    richDocumento.Clear()
                    richDocumento.LoadFile(oArchivo, RichTextBoxStreamType.PlainText)
                Else
                    richDocumento.Clear()
                    richDocumento.LoadFile(oArchivo, RichTextBoxStreamType.RichText)
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    Private Sub tsbGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGuardar.Click
        ' FilterIndex is 1-based, so the dialog opens on the .doc entry; whatever name is chosen,
        ' the content is written as RTF.
        SaveFileDialog.Filter = "Archivo richtext (*.rtf)|*.rtf|Archivo doc (*.doc)|*.doc| All files (*.*)|*.*"
        SaveFileDialog.FilterIndex = 2
        SaveFileDialog.RestoreDirectory = True
        Try
            If SaveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK And _
                    SaveFileDialog.FileName.Length > 0 Then
                richDocumento.SaveFile(SaveFileDialog.FileName, RichTextBoxStreamType.RichText)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    '''     Constructor </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

      ' Add any initialization after the InitializeComponent() call.

   End Sub
    'FIND
    Private WithEvents findDialog As frmBuscar

    Public Event Find(ByVal findWhat As String, ByVal findOption As RichTextBoxFinds)

    Private Sub richDocumento_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles richDocumento.TextChanged

    End Sub

    ''' <summary>
    ''' RichTextBox.Find selects each match. On a miss foundWord and foundIndex stay as they were,
    ''' so repeating the same search keeps failing from there; e.g. in "abc abc" a forward search
    ''' for "abc" finds 0 and stores 3, the next finds 4 and stores 7, and the third returns -1.
    ''' </summary>
    Private Sub findDialog_Find(ByVal findWhat As String, ByVal findOption As RichTextBoxFinds) Handles findDialog.Find

        Dim searchIndex As Integer = 0

        Try

            ' Repeating the same search word resumes from the stored position. A different word
            ' starts again from 0, or from the end of the text when searching upwards.
            If findWhat.Equals(foundWord) Then
                searchIndex = foundIndex
            ElseIf (findOption And RichTextBoxFinds.Reverse) = RichTextBoxFinds.Reverse Then
                searchIndex = richDocumento.TextLength
            End If

            If (findOption And RichTextBoxFinds.Reverse) = RichTextBoxFinds.Reverse Then
                ' A reverse search looks in the range from 0 to searchIndex, so the stored match
                ' start makes the next search find the match before it.
                searchIndex = richDocumento.Find(findWhat, 0, searchIndex, findOption)
            Else
                searchIndex = richDocumento.Find(findWhat, searchIndex, findOption)
            End If

            If searchIndex >= 0 Then

                foundWord = findWhat

                If (findOption And RichTextBoxFinds.Reverse) = RichTextBoxFinds.Reverse Then
                    foundIndex = searchIndex

                Else
                    foundIndex = searchIndex + findWhat.Length
                End If
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message)

        End Try

    End Sub

    Private Sub tsbBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBuscar.Click
        Try
            ' The dialog is created on first use and then reused, and its Find event stays wired
            ' through WithEvents.
            If findDialog Is Nothing Then
                findDialog = New frmBuscar
            End If

            ' Keeps the match highlighted while the modal find dialog has focus.
            richDocumento.HideSelection = False

            findDialog.ShowDialog()

        Catch ex As Exception
            Throw New Exception(ex.Message)

        End Try
    End Sub

    Private Sub tsbPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPDF.Click
      Try
            ' When the PDF printer is installed, the document is sent to it with PrintToFile set;
            ' otherwise the user is told the machine is not set up for PDF.
            If fcnBuscarImpresoraPDF() = True Then
                PrintDocument.PrinterSettings.PrinterName = "Solid PDF Creator"
                PrintDocument.PrinterSettings.PrintToFile = True
                PrintDocument.DocumentName = ""
                PrintDocument.Print()
            Else
                MsgBox("La PC no esta configurada para poder imprimir archivos PDF. Consulte a Soporte Técnico.", MsgBoxStyle.Information)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

   ''' <summary>
   ''' Returns True when any installed printer's name equals the fixed PDF printer name exactly; the
   ''' loop checks every printer even after a match.
   ''' </summary>
   Public Function fcnBuscarImpresoraPDF() As Boolean
      fcnBuscarImpresoraPDF = False
      For Each Impresoras As Object In Printing.PrinterSettings.InstalledPrinters
         If Impresoras.ToString = "Solid PDF Creator" Then
            fcnBuscarImpresoraPDF = True
         End If
      Next
   End Function

   ''' <summary>
   ''' Keeps the four alignment buttons acting as a radio group; the paragraph alignment itself is
   ''' not changed in this handler.
   ''' </summary>
   Private Sub tsbAlinearIzquierda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAlinearIzquierda.Click
      tsbAlinearIzquierda.Checked = True
      tsbCentrar.Checked = False
      tsbAlinearDerecha.Checked = False
      tsbJustificar.Checked = False
   End Sub

   Private Sub tsbCentrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCentrar.Click
      tsbAlinearIzquierda.Checked = False
      tsbCentrar.Checked = True
      tsbAlinearDerecha.Checked = False
      tsbJustificar.Checked = False
   End Sub

   Private Sub tsbAlinearDerecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAlinearDerecha.Click
      tsbAlinearIzquierda.Checked = False
      tsbCentrar.Checked = False
      tsbAlinearDerecha.Checked = True
      tsbJustificar.Checked = False
   End Sub

   Private Sub tsbJustificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbJustificar.Click
      tsbCentrar.Checked = False
      tsbAlinearDerecha.Checked = False
      tsbAlinearIzquierda.Checked = False
      tsbJustificar.Checked = True
   End Sub

   Private Sub tsbParrafo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbParrafo.Click
      ' The paragraph form gets a reference to this editor's box, through which it can act on the
      ' document, plus a plain-text copy of the selection in its own box; the call waits until the
      ' form closes.
      Dim oParrafo As New frmParrafo
      oParrafo.oNetRichTextbox = richDocumento
      oParrafo.richDocumento.Text = richDocumento.SelectedText
      oParrafo.ShowDialog()
   End Sub

   Private Sub tsbCopiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopiar.Click

    End Sub
End Class
