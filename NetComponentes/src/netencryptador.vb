Imports System.IO
Imports System.Security.Cryptography
Imports System.Security.Cryptography.SHA512

Public Class NetEncryptador

  ''' <summary>
  ''' Chains to the parameterless constructor first, then registers the instance with the container
  ''' only when one is supplied, so passing Nothing is allowed.
  ''' </summary>
  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New(ByVal container As System.ComponentModel.IContainer)
    MyClass.New()

    If (container IsNot Nothing) Then
      container.Add(Me)
    End If

  End Sub

  <System.Diagnostics.DebuggerNonUserCode()> _
  Public Sub New()
    MyBase.New()

    InitializeComponent()

  End Sub

  Private Enum CryptoAction
    ActionEncrypt = 1
    ActionDecrypt = 2
  End Enum

  ''' <summary>
  ''' These are fields rather than locals so the Catch block in fcnEncryptOrDecryptFile can close
  ''' whichever stream was already opened.
  ''' </summary>
  Private fsInput As FileStream
  Private fsOutput As FileStream

#Region "Encriptación de cadenas"
  ''' <summary>
  ''' Both pattern strings hold 63 characters and are matched by position. Changing either string
  ''' stops existing encrypted text from decrypting.
  ''' </summary>
  Private patron_busqueda As String = "ABCDEFGHIJKLMNÑOPQRSTVWXYZabcdefghijklmnñopqrstvwxyz1234567890 "
  Private patron_encripta As String = "1234567890abcdefghijklmnñopqrstvwxyzZYXWVTSRQPOÑNMLKJIHGFEDCBA|"
  ''' <summary>
  ''' Each character is shifted by the whole string's length plus its own index, so the same letter
  ''' encrypts differently at each position. For "AB" (length 2), 'A' at index 0 goes to (0+2+0) Mod
  ''' 63 = 2, which is '3', and 'B' at index 1 goes to 4, which is '5', giving "35". An empty string
  ''' returns Nothing.
  ''' </summary>
  Public Function EncriptarCadena(ByVal cadena As String) As String
    Dim indice As Integer
    Dim dato As String = Nothing
    For indice = 0 To cadena.Length - 1
      dato &= EncriptarCaracter(cadena.Substring(indice, 1), cadena.Length, indice)
    Next
    Return dato
  End Function

  Private Function EncriptarCaracter(ByVal caracter As String, _
                                     ByVal variable As Integer, _
                                     ByVal a_indice As Integer) As String
    Dim dato As String = Nothing

    ' Characters outside the search pattern pass through unchanged.
    If patron_busqueda.IndexOf(caracter) <> -1 Then

      Dim lugar As Integer
      ' Mod keeps the shifted position inside 0..62 however long the input is.
      lugar = (patron_busqueda.IndexOf(caracter) + variable + a_indice) Mod patron_busqueda.Length
      dato = patron_encripta.Substring(lugar, 1)

      Return dato
    Else
      Return caracter
    End If

  End Function

  ''' <summary>
  ''' Undoes EncriptarCadena with the same length and index shift. This works because encryption
  ''' keeps the string length, so "35" gives back "AB".
  ''' </summary>
  Public Function DesEncriptarCadena(ByVal cadena As String) As String
    Dim indice As Integer
    Dim dato As String = Nothing
    For indice = 0 To cadena.Length - 1
      dato &= DesEncriptarCaracter(cadena.Substring(indice, 1), cadena.Length, indice)
    Next
    Return dato
  End Function

  Private Function DesEncriptarCaracter(ByVal caracter As String, _
                                        ByVal variable As Integer, _
                                        ByVal a_indice As Integer) As String

    If patron_encripta.IndexOf(caracter) <> -1 Then
      Dim lugar As Integer

      ' A positive difference is already in range. Otherwise Visual Basic's Mod keeps the sign of
      ' a negative dividend, so adding 63 brings it back into range. A zero difference gives 63,
      ' which the next Mod folds to 0, so '3' (index 2, minus 2 minus 0) becomes 'A'.
      If patron_encripta.IndexOf(caracter) - variable - a_indice > 0 Then
        lugar = (patron_encripta.IndexOf(caracter) - variable - a_indice) Mod patron_encripta.Length
      Else
        lugar = (patron_busqueda.Length + ((patron_encripta.IndexOf(caracter) - variable - a_indice) Mod patron_encripta.Length))
      End If

      lugar = lugar Mod patron_encripta.Length

      Return patron_busqueda.Substring(lugar, 1)
    Else
      Return caracter
    End If

  End Function

#End Region


#Region "Encriptación de archivos"
  ''' <summary>
  ''' Converts each password character to one byte with Asc and hashes the bytes with SHA-512. The
  ''' first 32 bytes become a 256-bit Rijndael key, so the same password always yields the same key.
  ''' </summary>
  Private Function fcnCreateKey(ByVal strPassword As String) As Byte()
    Dim byteKey() As Byte = Nothing
    Dim arrPassword As Char() = strPassword.ToCharArray
    Dim bytePassword(arrPassword.GetUpperBound(0)) As Byte
    Dim shaHashPassword As SHA512Managed
    Dim tmpHash() As Byte
    Dim indice As Integer
    For indice = 0 To arrPassword.GetUpperBound(0)
      bytePassword(indice) = CByte(Asc(arrPassword(indice)))
    Next
    shaHashPassword = New SHA512Managed()
    tmpHash = shaHashPassword.ComputeHash(bytePassword)
    ReDim byteKey(31)
    For indice = 0 To 31
      byteKey(indice) = tmpHash(indice)
    Next
    Return byteKey
  End Function

  ''' <summary>
  ''' Repeats the same hash and takes bytes 32 to 47 as the 16-byte IV, matching Rijndael's default
  ''' 128-bit block. Key and IV therefore come from different parts of one digest.
  ''' </summary>
  Private Function fcnCreateIV(ByVal strPassword As String) As Byte()
    Dim arrPassword As Char() = strPassword.ToCharArray
    Dim bytePassword(arrPassword.GetUpperBound(0)) As Byte
    Dim shaHashPassword As SHA512Managed
    Dim tmpHash() As Byte
    Dim indice As Integer
    For indice = 0 To arrPassword.GetUpperBound(0)
      bytePassword(indice) = CByte(Asc(arrPassword(indice)))
    Next
    shaHashPassword = New SHA512Managed()
    tmpHash = shaHashPassword.ComputeHash(bytePassword)
    Dim byteIV(15) As Byte

    For indice = 32 To 47
      byteIV(indice - 32) = tmpHash(indice)
    Next
    Return byteIV
  End Function

  Private Function fcnEncryptOrDecryptFile(ByVal strInputFile As String, _
                                           ByVal strOutputFile As String, _
                                           ByVal bytKey() As Byte, _
                                           ByVal bytIV() As Byte, _
                                           ByVal Direction As CryptoAction) As Boolean
    Dim bReturn As Boolean = False
    Try
      Me.fsInput = New FileStream(strInputFile, FileMode.Open, FileAccess.Read)
      ' SetLength(0) discards any earlier contents of an existing output file.
      Me.fsOutput = New FileStream(strOutputFile, FileMode.OpenOrCreate, FileAccess.Write)
      Me.fsOutput.SetLength(0)
      Dim bytBuffer(4096) As Byte
      Dim lngBytesProcessed As Long = 0
      Dim lngFileLength As Long = Me.fsInput.Length
      Dim intBytesInCurrentBlock As Integer
      Dim csCryptoStream As CryptoStream = Nothing
      Dim cspRijndael As New RijndaelManaged
      Select Case Direction
        Case CryptoAction.ActionEncrypt
          ' Both directions wrap the output stream in write mode, so data is transformed as it is
          ' written rather than as it is read.
          csCryptoStream = New CryptoStream(Me.fsOutput, _
             cspRijndael.CreateEncryptor(bytKey, bytIV), _
             CryptoStreamMode.Write)
        Case CryptoAction.ActionDecrypt
          csCryptoStream = New CryptoStream(Me.fsOutput, _
             cspRijndael.CreateDecryptor(bytKey, bytIV), _
             CryptoStreamMode.Write)
      End Select
      ' The loop ends when the processed count reaches the input length captured before it
      ' started.
      Do While lngBytesProcessed < lngFileLength
        intBytesInCurrentBlock = Me.fsInput.Read(bytBuffer, 0, 4096)
        csCryptoStream.Write(bytBuffer, 0, intBytesInCurrentBlock)
        lngBytesProcessed = lngBytesProcessed + CLng(intBytesInCurrentBlock)
      Loop
      csCryptoStream.Flush()
      ' Closing the crypto stream writes the final block. On decryption this is where a wrong key
      ' usually fails and control drops into the general Catch.
      csCryptoStream.Close()
      Me.fsInput.Close()
      Me.fsOutput.Close()
      ' A successful encryption deletes the input file, leaving only the output.
      If Direction = CryptoAction.ActionEncrypt Then
        Dim fiArchivo As System.IO.FileInfo
        fiArchivo = New System.IO.FileInfo(strInputFile)
        fiArchivo.Delete()
      End If

      If Direction = CryptoAction.ActionDecrypt Then
        Dim fiArchivoD As System.IO.FileInfo
        fiArchivoD = New System.IO.FileInfo(strOutputFile)
      End If

      If Direction = CryptoAction.ActionEncrypt Then
        bReturn = True
      Else
        bReturn = True
      End If

      Return bReturn
    Catch ex As Exception When Err.Number = 53
      Throw New Exception("No se encuentra el archivo.")

    Catch ex As Exception
      ' Any other failure closes the open streams and deletes the partial output file. During
      ' decryption the failure is reported as a wrong password.
      If Me.fsInput IsNot Nothing Then
        Me.fsInput.Close()
      End If
      If Me.fsOutput IsNot Nothing Then
        Me.fsOutput.Close()
      End If
      If Direction = CryptoAction.ActionDecrypt Then
        Dim fiArchivoD As System.IO.FileInfo
        fiArchivoD = New System.IO.FileInfo(strOutputFile)
        fiArchivoD.Delete()
        Throw New Exception("Password incorrecto.")
      Else
        Dim fiArchivoD As System.IO.FileInfo
        fiArchivoD = New System.IO.FileInfo(strOutputFile)
        fiArchivoD.Delete()
        Throw New Exception("Error en el archivo encriptado.")
      End If

    End Try

  End Function

  ''' <summary>
  ''' Derives the key and IV from the password before encrypting. Errors surface as exceptions, and
  ''' the input file is deleted on success.
  ''' </summary>
  Public Function fcnEncryptFile(ByVal strInputFile As String, _
                         ByVal strOutputFile As String, _
                         ByVal password As String) As Boolean
    Dim bytKey() As Byte
    Dim bytIV() As Byte
    bytKey = Me.fcnCreateKey(password)
    bytIV = Me.fcnCreateIV(password)
    If Me.fcnEncryptOrDecryptFile(strInputFile, strOutputFile, bytKey, bytIV, CryptoAction.ActionEncrypt) Then
      Return True
    Else
      Return False
    End If
  End Function

  ''' <summary>
  ''' Needs the same password given to fcnEncryptFile, since the key and IV depend only on it. The
  ''' encrypted input file is kept.
  ''' </summary>
  Public Function fcnDecryptFile(ByVal strInputFile As String, _
                         ByVal strOutputFile As String, _
                         ByVal password As String) As Boolean
    Dim bytKey() As Byte
    Dim bytIV() As Byte
    bytKey = Me.fcnCreateKey(password)
    bytIV = Me.fcnCreateIV(password)
    If Me.fcnEncryptOrDecryptFile(strInputFile, strOutputFile, bytKey, bytIV, CryptoAction.ActionDecrypt) Then
      Return True
    Else
      Return False
    End If
  End Function

#End Region


End Class
