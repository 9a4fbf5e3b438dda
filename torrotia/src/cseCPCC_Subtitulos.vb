Imports System.Windows.Forms
Imports NetComponentes.NetBDAdaptador
Imports NetComponentes
Public Class cseCPCC_Subtitulos

 Private NetBDStr As NetBDStr
 Private dsetCPCC As dsCPCC

  ''' <summary>
  ''' Every column named here must exist in the grid, or indexing by name throws, so call this only
  ''' after the grid is bound.
  ''' </summary>
  Protected Friend Overloads Sub pdmColumnas(ByVal oDataGridView As DataGridView)
    With oDataGridView
      .Columns("AUD_FEC_MODIF").Visible = False
      .Columns("ID_CPCC_TITULO").Visible = False

      .Columns("ID_CPCC_SUBTITULO").HeaderText = "ID"
      .Columns("DESCRIPCION").HeaderText = "Descripción"
      .Columns("TITULO").HeaderText = "Titulo"
    End With
  End Sub

  ''' <summary>
  ''' Each call builds a new dataset and query builder in the fields, so a dataset returned earlier
  ''' is not refilled by later calls.
  ''' </summary>
  Public Function fcnCargarTitulos(oNetBDAdaptador As NetBDAdaptador) As DataSet
    Try
      NetBDStr = New NetBDStr
      dsetCPCC = New dsCPCC
      NetBDStr.fcnLimpiarListas()
      NetBDStr.pdmBDSetValue("ID_CPCC_TITULO")
      NetBDStr.pdmBDSetValue("DESCRIPCION")
      ' No filter is added, so every title is loaded into the CPCC_TITULOS_BSQ table.
      oNetBDAdaptador.BDAdaptador.fcnBDSelectTable(NetBDStr.fcnBDCrearSelectSql("CPCC_TITULOS"), NetBDStr, dsetCPCC.Tables("CPCC_TITULOS_BSQ"))
      Return dsetCPCC
    Catch ex As Exception
      ' As in the other loaders, errors are passed on to the caller.
      Throw
    End Try
  End Function

End Class
