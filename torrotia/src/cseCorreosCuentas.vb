' Stores and reads mail account settings, with the password encrypted and decrypted by MySQL
' itself. The constructor prepares a MySQL adapter from the shared connection string.
' fcnBuscarCorreosCuentas uses that adapter to read accounts with the password decrypted in the
' query, while fcnGuardarClaveEncriptada opens its own connection to write a new encrypted
' password. The key literal in both SQL texts must be the same for stored passwords to read back.
Imports NetComponentes.NetBDAdaptador
Imports NetComponentes
Imports MySql.Data.MySqlClient

Public Class cseCorreosCuentas
  Private oConexion As MySqlConnection
  Private NetBDStr As NetBDStr
  Private dsetCorreosCuentas As dsCorreosCuentas
  Private oNetBDAdaptador As NetBDAdaptador

  ''' <summary>
  ''' Hides the server, port, login, password, signature and SSL columns so that account credentials
  ''' are not shown in the list.
  ''' </summary>
  Protected Friend Overloads Sub pdmColumnas(ByVal oDataGridView As DataGridView)
    With oDataGridView
      .Columns("SMTP").Visible = False
      .Columns("PUERTO").Visible = False
      .Columns("USUARIO").Visible = False
      .Columns("PASSWORD").Visible = False
      .Columns("FIRMA").Visible = False
      .Columns("SSL_ACTIVO").Visible = False
      .Columns("ACTIVO").Visible = False
      .Columns("ID_USUARIO").Visible = False
      .Columns("AUD_FEC_MODIF").Visible = False

      .Columns("ID_CORREOCUENTA").HeaderText = "ID"
      .Columns("DESCRIPCION").HeaderText = "Descripción"
      .Columns("DIRECCION").HeaderText = "Dirección"
    End With
  End Sub

  ''' <summary>
  ''' Updates one account's password inside a transaction and commits only when at least one row
  ''' changed. Returns the affected row count, so an unknown id yields 0 and nothing is written. On
  ''' error the transaction is rolled back and the message rethrown, and the connection, command and
  ''' transaction are disposed in every case.
  ''' </summary>
  Protected Friend Function fcnGuardarClaveEncriptada(ByVal oId_CorreoCuenta As Integer, oClave As String) As Long
    oConexion = New MySqlConnection(tblTablasInternas.oConexionString)
    Dim ocmm As MySqlCommand = oConexion.CreateCommand
    Dim otran As MySqlTransaction = Nothing
    Dim oCant As Long = 0
    Dim oParamClave As New MySqlParameter("@clave", MySqlDbType.String)
    oParamClave.Value = oClave
    Try
      oConexion.Open()
      ocmm.Connection = oConexion
      otran = oConexion.BeginTransaction
      ocmm.Parameters.Add(oParamClave)
      ocmm.Parameters.AddWithValue("@id", oId_CorreoCuenta)
      ocmm.Transaction = otran
      Dim sql As String = "UPDATE correoscuentas SET " & vbCrLf
      sql &= "password = AES_ENCRYPT(@clave,'AES_KEY_PLACEHOLDER') " & vbCrLf
      sql &= "WHERE id_correocuenta  = @id"
      ocmm.CommandText = sql
      oCant = ocmm.ExecuteNonQuery
      If oCant > 0 Then
        otran.Commit()
      Else
        otran.Rollback()
      End If

      Return oCant

    Catch ex As Exception
      If otran IsNot Nothing Then
        otran.Rollback()
      End If
      Throw New Exception(ex.Message)
    Finally
      If otran IsNot Nothing Then
        otran.Dispose()
      End If
      ocmm.Dispose()
      oConexion.Dispose()
    End Try
  End Function

  Public Function fcnBuscarCorreosCuentas(Optional oId_Usuario As Integer = 0, Optional oTodasLasCuentas As Boolean = True) As DataTable

    dsetCorreosCuentas = New dsCorreosCuentas
    Try
      oNetBDAdaptador.pdmConectar()
      NetBDStr = New NetBDStr
      NetBDStr.fcnLimpiarListas()
      NetBDStr.pdmBDSetValue("ID_CORREOCUENTA")
      NetBDStr.pdmBDSetValue("ID_USUARIO")
      NetBDStr.pdmBDSetValue("DESCRIPCION")
      NetBDStr.pdmBDSetValue("DIRECCION")
      NetBDStr.pdmBDSetValue("SMTP")
      NetBDStr.pdmBDSetValue("PUERTO")
      NetBDStr.pdmBDSetValue("USUARIO")
      ' AES_DECRYPT returns binary, so the CAST turns it into text of up to 45 characters under
      ' the PASSWORD alias the table expects.
      NetBDStr.pdmBDSetValue("CAST(AES_DECRYPT(PASSWORD,'AES_KEY_PLACEHOLDER') AS CHAR(45)) AS PASSWORD")
      NetBDStr.pdmBDSetValue("FIRMA")
      NetBDStr.pdmBDSetValue("SSL_ACTIVO")
      NetBDStr.pdmBDSetValue("AUD_FEC_MODIF")
      ' Zero, the default, applies no user filter.
      If oId_Usuario > 0 Then
        NetBDStr.pdmBDSetWhere("ID_USUARIO", "=", oId_Usuario)
      End If
      ' Passing False keeps only accounts whose ID is above 500000.
      If oTodasLasCuentas = False Then
        NetBDStr.pdmBDSetWhere("ID_CORREOCUENTA", ">", 500000)
      End If

      dsetCorreosCuentas.Tables("CORREOSCUENTAS").Clear()
      oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("CORREOSCUENTAS"), NetBDStr, dsetCorreosCuentas.Tables("CORREOSCUENTAS"))
      Return dsetCorreosCuentas.Tables("CORREOSCUENTAS")

    Catch ex As Exception
      Throw New Exception(ex.Message)
    Finally
      ' Closes the adapter's connection whether the select succeeds or fails.
      oNetBDAdaptador.BDAdaptador.pdmCerrar()
    End Try
  End Function

  Public Sub New()
    oNetBDAdaptador = New NetComponentes.NetBDAdaptador
    oNetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
    oNetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.MySql
  End Sub

End Class
