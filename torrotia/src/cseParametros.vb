' Shared helpers for the application's Windows Forms screens and support tasks. They bind
' DataTables to combo boxes, read IDs from grids, draw status icons in grid cells, and walk a
' form's control tree to restyle, enable or validate controls. They also build per-record document
' folders and PDF names, log errors, and email error or registration archives on a separate
' thread. Several walkers use class-level fields as accumulators, so each public entry point
' resets its field before it recurses. Option Compare Text makes every = comparison on strings
' here case-insensitive, so flags like "S" or "A" also match "s" and "a".
Option Compare Text

Imports NetComponentes.NetFunciones
Imports NetComponentes.NetManejodeArchivos
Imports NetComponentes.NetMail
Imports NetComponentes.NetLog
Imports System.IO
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Threading

Public Class cseParametros
    Dim objMail As New NetComponentes.NetMail
    Dim objLog As New NetComponentes.NetLog
    Dim objFunciones As New NetComponentes.NetFunciones
    Dim objArchivos As New NetComponentes.NetManejodeArchivos

    Dim oNombreArchivo As String
    ''' <summary>
    ''' Supplies the mail account rows that subEnviarMailError reads to configure objMail before
    ''' sending.
    ''' </summary>
    Dim objCorreosCuentas As New cseCorreosCuentas

    ''' <summary>
    ''' Binds the table as-is. Column Caption falls back to ColumnName when no caption is set, so
    ''' the members usually resolve to the given column names. Callers receive a plain Exception
    ''' that carries only the original message.
    ''' </summary>
    Protected Friend Sub pdmCargarCombo(ByVal oNombreCombo As NetComponentes.NetComboBox, ByVal oDataTable As DataTable, ByVal oDisplayMember As String, ByVal oValueMember As String)
        Try
            oNombreCombo.DataSource = oDataTable
            oNombreCombo.DisplayMember = oDataTable.Columns(oDisplayMember).Caption.ToString
            oNombreCombo.ValueMember = oDataTable.Columns(oValueMember).Caption
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Inserts an extra row at index 0 of the caller's own table before binding, so the first item
    ''' shows oDisplayTodosNinguno with value 0. The table is changed in place, so calling this
    ''' twice on the same table adds two such rows. Any other column that rejects nulls makes
    ''' InsertAt fail.
    ''' </summary>
    Protected Friend Sub pdmCargarCombo(ByVal oNombreCombo As NetComponentes.NetComboBox, ByVal oDataTable As DataTable, ByVal oDisplayMember As String, ByVal oValueMember As String, ByVal oDisplayTodosNinguno As String)
        Try
            Dim oDataRowZero As DataRow = oDataTable.NewRow
            oDataRowZero(oDisplayMember) = oDisplayTodosNinguno
            oDataRowZero(oValueMember) = 0
            oDataTable.Rows.InsertAt(oDataRowZero, 0)

            oNombreCombo.DataSource = oDataTable
            oNombreCombo.DisplayMember = oDataTable.Columns(oDisplayMember).Caption.ToString
            oNombreCombo.ValueMember = oDataTable.Columns(oValueMember).Caption
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The grouping column is what builds the tree levels. Collapsing after binding makes the
    ''' dropdown open with all groups closed, and the dropdown height is fixed at 200.
    ''' </summary>
    Protected Friend Sub pdmCargarComboTree(ByVal oNombreCombo As DevComponents.DotNetBar.Controls.ComboTree, ByVal oDataTable As DataTable, ByVal oDisplayMember As String, ByVal oValueMember As String, ByVal oGgroup As String)
        Try
            oNombreCombo.DataSource = oDataTable
            oNombreCombo.DisplayMembers = oDisplayMember
            oNombreCombo.ValueMember = oValueMember
            oNombreCombo.GroupingMembers = oGgroup
            oNombreCombo.DropDownHeight = 200
            oNombreCombo.AdvTree.CollapseAll()
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns -1 for an empty grid, so callers can tell "no selection" apart from real IDs.
    ''' Otherwise it reads oCampo from the current row and converts it with CInt.
    ''' </summary>
    Protected Friend Function fcnDevolverID(ByVal oDataGrid As DataGridView, ByVal oCampo As String) As Int32
        If oDataGrid.RowCount > 0 Then
            Return CInt(oDataGrid.CurrentRow.Cells(oCampo).Value)
        Else
            Return -1
        End If
    End Function

    Protected Friend Function fcnConvertirInt32(ByVal oObjeto As Object) As Int32
        Return Convert.ToInt32(oObjeto)
    End Function

    ''' <summary>
    ''' Writes an XML incident using the owner table, the log path and the connected user. On any
    ''' logging failure it returns Nothing instead of throwing, so callers must handle a Nothing
    ''' result.
    ''' </summary>
    Protected Friend Function fcnCrearIncidencia(ByVal ex As Exception, ByVal oEnviarMail As Boolean) As String
        Try
            Return objLog.fcnLogXML(tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ"), ex, VAR_PATH_LOG, tblTablasInternas.oIdUsuarioConectado.ToString, tblTablasInternas.oUsuarioConectado)
        Catch ex2 As Exception
            Return Nothing
        End Try
    End Function

    Public Sub pdmEnviarMail(ByVal oPathArchivoZip As String)
        Try

            ' Sending is skipped, and only a log line written, when no network is detected. It is
            ' also skipped when the global flag is not "S".
            If objFunciones.fcnVerificarConexionRed Then
                If tblTablasInternas.oEnviarMailExcepcion = "S" Then
                    ' The mail goes out on a new thread so the caller does not wait on SMTP. The
                    ' zip path travels as the thread's Object argument, and any errors are logged
                    ' inside subEnviarMailError rather than raised here.
                    Dim oEnviaMail1 As New Thread(AddressOf subEnviarMailError)
                    oEnviaMail1.Start(oPathArchivoZip)
                End If
            Else
                objLog.pdmLog(VAR_PATH_LOG, "No se detecto conexión de red, no se pudo enviar el mail.", False)
            End If
        Catch ex As Exception
            objLog.pdmLog(VAR_PATH_LOG, ex.Message, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread started by pdmEnviarMail. It takes SMTP settings from mail account
    ''' 1, sends the report to that account's own address, and attaches the given file. The body
    ''' holds the owner's name, tax ID, phone and email from the first PROPIETARIO_BSQ row.
    ''' </summary>
    Public Sub subEnviarMailError(ByVal oArchivoAAdjuntar As Object)
        Dim oCuerpoMail(4) As String
        Dim ListaErroresMail As New List(Of String)
        Dim ListaAdjuntosMail As New List(Of String)
        Dim oDrUsuario As DataRow = tblTablasInternas.dsetParametros.Tables("PROPIETARIO_BSQ")(0)


        Try
            ListaAdjuntosMail.Add(oArchivoAAdjuntar.ToString)

            ' FirstOrDefault yields Nothing when account 1 does not exist. The next field access
            ' then throws, and the general Catch below logs that error.
            Dim oDataRowCuentaMail As DataRow = objCorreosCuentas.fcnBuscarCorreosCuentas(0, True).Select("ID_CORREOCUENTA = 1").FirstOrDefault

            objMail.Smtp = oDataRowCuentaMail("SMTP").ToString
            objMail.Puerto = CInt(oDataRowCuentaMail("PUERTO"))
            objMail.MailUsuario = oDataRowCuentaMail("USUARIO").ToString
            objMail.MailPasword = oDataRowCuentaMail("PASSWORD").ToString
            objMail.From = oDataRowCuentaMail("DIRECCION").ToString

            ' SSL is on only when SSL_ACTIVO equals "S", compared case-insensitively.
            Dim oSSL As Boolean = If(oDataRowCuentaMail("SSL_ACTIVO").ToString = "S", True, False)
            ListaErroresMail.Add(oDataRowCuentaMail("DIRECCION").ToString)

            oCuerpoMail(0) = "Propietario: " + oDrUsuario("NOMBRE").ToString
            oCuerpoMail(1) = "Cuit: " + oDrUsuario("CUIT").ToString
            oCuerpoMail(2) = "Telefono: " + oDrUsuario("TELEFONO").ToString
            oCuerpoMail(3) = "Mail: " + oDrUsuario("MAIL").ToString
            oCuerpoMail(4) = "Mail generado por el asistente."

            objMail.RegistraLogDeEnvio = True
            objMail.fcnEnviarMail(ListaErroresMail, "[ASISTENTE] " + oDrUsuario("NOMBRE").ToString, oCuerpoMail, ListaAdjuntosMail, VAR_PATH_LOG, oSSL, Nothing)

        Catch ex As Threading.ThreadAbortException
            objLog.pdmLog(VAR_PATH_LOG, "No se detecto conexión de red, no se pudo enviar el mail. : " + ex.Message, False)
        Catch ex As Exception
            objLog.pdmLog(VAR_PATH_LOG, ex.Message, False)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the attached file to a fixed support mailbox with a fixed account, no SSL, and the
    ''' subject "[ASISTENTE REGISTRO]". Errors are logged, not raised, the same way as in
    ''' subEnviarMailError.
    ''' </summary>
    Public Sub subEnviarMailRegistro(ByVal oArchivoAAdjuntar As Object)
        Dim oCuerpoMail(0) As String
        Dim ListaErroresMail As New List(Of String)
        Dim ListaAdjuntosMail As New List(Of String)

        Try
            ListaAdjuntosMail.Add(oArchivoAAdjuntar.ToString)

            objMail.Smtp = "mail.soporte-legal.example"
            objMail.Puerto = 587
            objMail.MailUsuario = "soporte@soporte-legal.example"
            objMail.MailPasword = "<SMTP_PASSWORD>"
            objMail.From = "soporte@soporte-legal.example"

            Dim oSSL As Boolean = False
            ListaErroresMail.Add("soporte@soporte-legal.example")

            oCuerpoMail(0) = "Mail generado por el asistente."

            objMail.RegistraLogDeEnvio = True
            objMail.fcnEnviarMail(ListaErroresMail, "[ASISTENTE REGISTRO]", oCuerpoMail, ListaAdjuntosMail, VAR_PATH_LOG, oSSL, Nothing)

        Catch ex As Threading.ThreadAbortException
            objLog.pdmLog(VAR_PATH_LOG, "No se detecto conexión de red, no se pudo enviar el mail. : " + ex.Message, False)
        Catch ex As Exception
            objLog.pdmLog(VAR_PATH_LOG, ex.Message, False)
        End Try
    End Sub

    ''' <summary>
    ''' Any input other than "A" gives "M", so both "B" and unknown or Nothing inputs map to "M".
    ''' </summary>
    Protected Friend Function fcnDevolverLetraABM(ByVal oLetraEntrada As String) As String
        Dim oABM As String = Nothing
        Try

            If oLetraEntrada = "A" Then
                oABM = "A"
            ElseIf oLetraEntrada = "B" Then
                oABM = "M"
            Else
                oABM = "M"
            End If
            Return oABM
        Catch ex As Exception
            Return oABM
        End Try
    End Function

    ''' <summary>
    ''' Meant to be called from a grid's CellFormatting handler. For the image column it swaps
    ''' e.Value by the row's ABM cell: "A" uses image 1, "B" image 0 and "M" image 3. Other values,
    ''' a missing ABM column or a Nothing cell leave the value untouched. A new Bitmap is created on
    ''' every formatting pass.
    ''' </summary>
    Protected Friend Sub pdmImagenEnGrillaABM(ByVal odg As DataGridView, ByVal oColumnaImagen As String, ByVal oImagenList As ImageList, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ' Esto funciona para imagenes para grillas con seleccion de fila completa.
        Try
            With odg
                If .Columns(e.ColumnIndex).Name = oColumnaImagen Then
                    If odg.Columns.Contains("ABM") Then
                        If .Rows(e.RowIndex).Cells("ABM").Value IsNot Nothing Then

                            If .Rows(e.RowIndex).Cells("ABM").Value.ToString() = "A" Then
                                e.Value = New Bitmap(oImagenList.Images(1))
                            ElseIf .Rows(e.RowIndex).Cells("ABM").Value.ToString() = "B" Then
                                e.Value = New Bitmap(oImagenList.Images(0))
                            ElseIf .Rows(e.RowIndex).Cells("ABM").Value.ToString() = "M" Then
                                e.Value = New Bitmap(oImagenList.Images(3))
                            End If
                        End If
                    End If

                End If
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Appends one "nombre_campo|titulo" entry for each DEFTABLASCAMPOS row of the given table. The
    ''' list is never cleared first, so calling this again duplicates entries.
    ''' </summary>
    Protected Friend Sub pdmCargarOpcionesBusqueda(ByVal oNetTextBoxSearch As NetComponentes.NetTextBoxSearch, ByVal oNombreTabla As String)
        Dim dr As DataRow() = Nothing
        dr = tblTablasInternas.dsetParametros.Tables("DEFTABLASCAMPOS").Select("nombre_tabla = '" & oNombreTabla & "'")
        For Each dfrw As DataRow In dr
            oNetTextBoxSearch.StringList.Add(dfrw("nombre_campo").ToString & "|" & dfrw("titulo").ToString)
        Next dfrw
    End Sub

    ''' <summary>
    ''' Same as the text-box overload, but fills the combo box's StringList.
    ''' </summary>
    Protected Friend Sub pdmCargarOpcionesBusqueda(ByVal oNetComboBox As NetComponentes.NetComboBox, ByVal oNombreTabla As String)
        Dim dr As DataRow() = Nothing
        dr = tblTablasInternas.dsetParametros.Tables("DEFTABLASCAMPOS").Select("nombre_tabla = '" & oNombreTabla & "'")
        For Each dfrw As DataRow In dr
            oNetComboBox.StringList.Add(dfrw("nombre_campo").ToString & "|" & dfrw("titulo").ToString)
        Next dfrw
    End Sub

    ''' <summary>
    ''' Builds the folder path VAR_PATH_DOCUMENTOS + "EXP" + the number passed through
    ''' fcnCompletarCadenaIzq with width 8 and fill '0', ending in a backslash. It returns Nothing
    ''' after showing a dialog when the folder cannot be created. On an exception it shows the error
    ''' and returns the path built up to that point, which may be Nothing.
    ''' </summary>
    Protected Friend Function fcnCarpetaExpediente(ByVal oNroExpediente As Int64) As String

        Dim oPathExp As String = Nothing
        Try

            oPathExp = VAR_PATH_DOCUMENTOS + "EXP" + objFunciones.fcnCompletarCadenaIzq(oNroExpediente.ToString, 8, "0"c) + "\"

            If objArchivos.fcnCrearCarpeta(oPathExp) Then

            Else
                frmDialogo.Mostrar("Error", "Error", "No se pudo crear carpeta del Expediente", "No se pudo crear carpeta del Expediente", frmDialogo.Identificador.iError)
                oPathExp = Nothing
            End If

            Return oPathExp
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
            Return oPathExp

        End Try
    End Function

    ''' <summary>
    ''' Same scheme as fcnCarpetaExpediente, but with the "PER" prefix for people.
    ''' </summary>
    Protected Friend Function fcnCarpetaPersona(ByVal oNroPersona As Int64) As String

        Dim oPathPer As String = Nothing
        Try

            oPathPer = VAR_PATH_DOCUMENTOS + "PER" + objFunciones.fcnCompletarCadenaIzq(oNroPersona.ToString, 8, "0"c) + "\"
            If objArchivos.fcnCrearCarpeta(oPathPer) Then

            Else
                frmDialogo.Mostrar("Error", "Error", "No se pudo crear carpeta de la persona.", "No se pudo crear carpeta de la persona.", frmDialogo.Identificador.iError)
                oPathPer = Nothing
            End If

            Return oPathPer
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
            Return oPathPer

        End Try
    End Function

    ''' <summary>
    ''' Uses the VAR_PATH_FUENTES root with no prefix, so only the formatted ID names the folder.
    ''' </summary>
    Protected Friend Function fcnCarpetaFuente(ByVal oId_Fuente As Integer) As String

        Dim oPathPFuente As String = Nothing
        Try
            oPathPFuente = VAR_PATH_FUENTES + objFunciones.fcnCompletarCadenaIzq(oId_Fuente.ToString, 8, "0"c) + "\"
            If objArchivos.fcnCrearCarpeta(oPathPFuente) Then

            Else
                frmDialogo.Mostrar("Error", "Error", "No se pudo crear carpeta en Fuentes.", "No se pudo crear carpeta en Fuentes.", frmDialogo.Identificador.iError)
                oPathPFuente = Nothing
            End If

            Return oPathPFuente
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
            Return oPathPFuente

        End Try
    End Function

    ''' <summary>
    ''' The user folder sits directly under VAR_PATH_DOCUMENTOS with no prefix. It is the same
    ''' folder that fcnNombreArchivoPDF and fcnEliminarCarpetaUsuario work with.
    ''' </summary>
    Protected Friend Function fcnCarpetaUsuario(ByVal oIdUsuario As Int64) As String

        Dim oPathPUsuario As String = Nothing
        Try
            oPathPUsuario = VAR_PATH_DOCUMENTOS + objFunciones.fcnCompletarCadenaIzq(oIdUsuario.ToString, 8, "0"c) + "\"
            If objArchivos.fcnCrearCarpeta(oPathPUsuario) Then

            Else
                frmDialogo.Mostrar("Error", "Error", "No se pudo crear carpeta de usuario.", "No se pudo crear carpeta de usuario.", frmDialogo.Identificador.iError)
                oPathPUsuario = Nothing
            End If

            Return oPathPUsuario
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
            Return oPathPUsuario

        End Try
    End Function

    ''' <summary>
    ''' Returns True whenever fcnEliminarDirectorio does not throw; that call's return value is
    ''' ignored. Exceptions are shown in a dialog and give False.
    ''' </summary>
    Protected Friend Function fcnEliminarCarpetaUsuario(ByVal oIdUsuario As Int64) As Boolean

        Dim oPathPUsuario As String = Nothing
        Try
            oPathPUsuario = VAR_PATH_DOCUMENTOS + objFunciones.fcnCompletarCadenaIzq(oIdUsuario.ToString, 8, "0"c) + "\"
            objArchivos.fcnEliminarDirectorio(oPathPUsuario)
            Return True
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
            Return False

        End Try
    End Function

    Public Sub subEjecutarReporte(ByVal oPathNombreReporte As String, ByVal oDataSet As DataSet)

    End Sub

    ''' <summary>
    ''' Result is the connected user's folder + a yyyyMMddHHmmss timestamp + "_" + oNombre + ".PDF".
    ''' The folder is created first when it is missing. Two calls within the same second with the
    ''' same oNombre produce the same name.
    ''' </summary>
    Protected Friend Function fcnNombreArchivoPDF(ByVal oNombre As String) As String
        Dim oPathNombre As String = VAR_PATH_DOCUMENTOS + objFunciones.fcnCompletarCadenaIzq(tblTablasInternas.oIdUsuarioConectado.ToString, 8, "0"c) + "\"
        Try
            If Directory.Exists(oPathNombre) Then

            Else
                objArchivos.fcnCrearCarpeta(oPathNombre)
            End If

            ' The timestamp is already 14 characters, so passing it through fcnCompletarCadenaIzq
            ' with width 14 matches its length.
            Return oPathNombre + objFunciones.fcnCompletarCadenaIzq(fcnDevolverNombredeArchivo, 14, "0"c) + "_" + oNombre + ".PDF"

        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Uses the current local time to one-second precision, and also stores it in the class field
    ''' oNombreArchivo.
    ''' </summary>
    Private Function fcnDevolverNombredeArchivo() As String
        oNombreArchivo = Nothing
        oNombreArchivo = Format(Now, "yyyyMMddHHmmss")

        Return oNombreArchivo
    End Function

    ''' <summary>
    ''' The outer loops give fcnIntercalarColor each grandchild of the form. Only controls nested
    ''' inside those grandchildren are checked as grids. The alternating White and AliceBlue row
    ''' colors apply only at that depth or deeper.
    ''' </summary>
    Public Sub fcnIntercalarColorDatagridView(ByVal oForm As Form)
        Dim bandera As Boolean = False
        For Each padre As Control In oForm.Controls
            For Each hijos As Control In padre.Controls
                fcnIntercalarColor(hijos)
            Next hijos
        Next padre
    End Sub

    Dim NetDataGridView As NetComponentes.NetDataGridView
    ''' <summary>
    ''' The loop reuses the parameter co as its variable. The Controls collection is read once when
    ''' the loop starts, so reassigning co does not change what is iterated. Grids are styled but
    ''' not searched further; every other control is searched recursively.
    ''' </summary>
    Private Sub fcnIntercalarColor(ByVal co As Control)
        For Each co In co.Controls
            If TypeOf co Is NetComponentes.NetDataGridView Then
                NetDataGridView = CType(co, NetComponentes.NetDataGridView)
                With NetDataGridView
                    .RowsDefaultCellStyle.BackColor = Color.White
                    .AlternatingRowsDefaultCellStyle.BackColor = Color.AliceBlue
                End With
            Else
                fcnIntercalarColor(co)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recurses through every descendant of oVControls and sets Enabled on each TextBox, including
    ''' subclasses, because TypeOf matches derived types. It returns oEnabled unchanged whether or
    ''' not an error occurs.
    ''' </summary>
    Public Function fcnHabilitarDeshabilitarCommonControls(ByVal oVControls As System.Windows.Forms.Control, ByVal oEnabled As Boolean) As Boolean
        Dim oTextBox As New TextBox
        Try

            For Each oControlHijo As Control In oVControls.Controls

                If TypeOf oControlHijo Is TextBox Then
                    oTextBox = CType(oControlHijo, TextBox)
                    oTextBox.Enabled = oEnabled

                End If
                'Pregunto si el control tiene controles dentro
                fcnHabilitarDeshabilitarCommonControls(oControlHijo, oEnabled)
            Next
            Return oEnabled
        Catch ex As Exception
            Return oEnabled
        End Try
    End Function

    ''' <summary>
    ''' Paints both boxes red when fcnCompararDosCadenas reports a mismatch and white when it
    ''' reports a match, so one call both validates and resets the highlight.
    ''' </summary>
    Protected Friend Function fcnCompararDosCadenas(ByVal oStrA As NetComponentes.NetTextBox, ByVal oStrB As NetComponentes.NetTextBox) As Boolean
        If objFunciones.fcnCompararDosCadenas(oStrA.Text, oStrB.Text) = True Then
            oStrA.BackColor = Color.White
            oStrB.BackColor = Color.White
            Return True
        Else
            oStrA.BackColor = Color.Red
            oStrB.BackColor = Color.Red
            Return False
        End If
    End Function

    ''' <summary>
    ''' Shared accumulator for fcnBuscarRequeridoYVacio. Once set to True it stays True until
    ''' fcnRequeridoYVacio resets it, so every later recursive call also returns True.
    ''' </summary>
    Dim oRequeridoYVacio As Boolean = False

    ''' <summary>
    ''' Because the field is sticky, the value of bandera after the last call is True if any empty
    ''' required control was found. A form with no grandchild controls returns False. Controls
    ''' directly on the form, and their direct children, are walked but not checked themselves.
    ''' </summary>
    Public Function fcnRequeridoYVacio(ByVal oForm As Form) As Boolean
        oRequeridoYVacio = False
        Dim bandera As Boolean = False
        For Each padre As Control In oForm.Controls
            For Each hijos As Control In padre.Controls
                bandera = fcnBuscarRequeridoYVacio(hijos)
            Next hijos
        Next padre
        Return bandera
    End Function

    ''' <summary>
    ''' Flags a grid named "dgBase" with no rows, and NetTextBox or NetComboBox controls marked
    ''' EsRequerido whose text is empty. Flagged controls get a Wheat background. Matched grids,
    ''' text boxes and combos are not searched further, and other controls are searched recursively.
    ''' </summary>
    Private Function fcnBuscarRequeridoYVacio(ByVal co As Control) As Boolean
        For Each co In co.Controls
            If TypeOf co Is NetComponentes.NetDataGridView Then
                Dim oNDV As NetComponentes.NetDataGridView = CType(co, NetComponentes.NetDataGridView)
                If oNDV.Name = "dgBase" And oNDV.Rows.Count <= 0 Then
                    oRequeridoYVacio = True
                    oNDV.BackgroundColor = Color.Wheat
                End If
            ElseIf TypeOf co Is NetComponentes.NetTextBox Then
                Dim oNetTextBox As NetComponentes.NetTextBox = CType(co, NetComponentes.NetTextBox)
                If oNetTextBox.EsRequerido = True And oNetTextBox.Text = Trim(vbNullString) Then
                    oRequeridoYVacio = True
                    oNetTextBox.BackColor = Color.Wheat
                End If
            ElseIf TypeOf co Is NetComponentes.NetComboBox Then
                Dim oNetComboBox As NetComponentes.NetComboBox = CType(co, NetComponentes.NetComboBox)
                If oNetComboBox.EsRequerido = True And oNetComboBox.Text = Trim(vbNullString) Then
                    oRequeridoYVacio = True
                    oNetComboBox.BackColor = Color.Wheat
                End If
            Else
                fcnBuscarRequeridoYVacio(co)
            End If
        Next

        Return oRequeridoYVacio
    End Function

    ''' <summary>
    ''' The result is capped at 100 when the done count meets or exceeds the assigned count, which
    ''' also covers oAsignado = 0 when oRealizado &gt;= 0. For example, 3 of 4 gives 75 and 2 of 3
    ''' gives 66.67, rounded to 67.
    ''' </summary>
    Public Function fcnCalcularPorcentajeTarea(ByVal oRealizado As Integer, ByVal oAsignado As Integer) As Integer
        Dim oPorcentaje As Integer = 0
        If oRealizado >= oAsignado Then
            oPorcentaje = 100
        Else
            ' CInt rounds to even, so 1 of 8 (12.5) gives 12. A negative oRealizado with oAsignado
            ' = 0 divides to -Infinity, and CInt then throws OverflowException.
            oPorcentaje = CInt((oRealizado / oAsignado) * 100)
        End If

        Return oPorcentaje
    End Function

    Dim oBindingNavigator As Boolean = False

    ''' <summary>
    ''' Uses the same grandchild-first walk as fcnIntercalarColorDatagridView. It only reaches
    ''' BindingNavigators nested inside the form's grandchildren.
    ''' </summary>
    Public Function fcnBindingNavigator(ByVal oForm As Form) As Boolean
        oBindingNavigator = False
        Dim bandera As Boolean = False
        For Each padre As Control In oForm.Controls
            For Each hijos As Control In padre.Controls
                bandera = fcnBuscarBindingNavigator(hijos)
            Next hijos
        Next padre
        Return bandera
    End Function

    ''' <summary>
    ''' Switches every ToolStripButton in each navigator it finds to show both image and text.
    ''' Navigators are not searched further, and other controls are searched recursively.
    ''' </summary>
    Private Function fcnBuscarBindingNavigator(ByVal co As Control) As Boolean
        For Each co In co.Controls
            If TypeOf co Is System.Windows.Forms.BindingNavigator Then
                Dim oNavegador As System.Windows.Forms.BindingNavigator = CType(co, System.Windows.Forms.BindingNavigator)
                For Each tsb_item As System.Windows.Forms.ToolStripItem In oNavegador.Items
                    If TypeOf tsb_item Is System.Windows.Forms.ToolStripButton Then
                        tsb_item.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.ImageAndText
                    End If
                Next
            Else
                fcnBuscarBindingNavigator(co)
            End If
        Next

        Return oBindingNavigator
    End Function

End Class
