' Reads text files in which each line holds fields separated by "¦" and turns them into lists of
' cseActualizacionPropiedades, one object per line, for holidays or for templates. Each line first
' has its accents replaced through objFunciones, and then its fields are assigned by position.
' Both methods use the same reader in objArchivos and the same fields (list, current object,
' current line, count), so calls on one instance must not overlap. oTotalLineas holds the number
' of lines read by the latest call. Any failure closes the reader and is thrown again as a new
' Exception that carries the full text of the original.
Option Compare Text
Imports NetComponentes
Public Class cseActualizacionLeerNovedades

#Region "Declaraciones"
    Private objArchivos As New NetManejodeArchivos()
    Private objFunciones As New NetFunciones
    Private objListaPropiedades As List(Of cseActualizacionPropiedades)
    Private objPropiedades As cseActualizacionPropiedades
    Private objLeerNovedades As cseActualizacionLeerNovedades
    Private fLinea As String
    Protected Friend oTotalLineas As Integer
    Private oSeparador As String = "¦"
#End Region

    Protected Friend Function fcnCargarDiasFeriados(ByVal oArchivoOrigen As String) As List(Of cseActualizacionPropiedades)
        objListaPropiedades = New List(Of cseActualizacionPropiedades)
        Try
            ' Reset before reading, so the count covers only this file; after a failure it holds
            ' the lines read before the error.
            oTotalLineas = 0
            objArchivos.pdmCargarArchivo(oArchivoOrigen)
            ' Expects three fields per line: id, a date written as yyyyMMdd, and a description.
            ' The Fecha setter turns the date into yyyy/MM/dd.
            Do Until objArchivos.oArchivoAleer.EndOfStream
                objPropiedades = New cseActualizacionPropiedades
                fLinea = objFunciones.fcnReemplazarAcentos((objArchivos.oArchivoAleer.ReadLine))
                ' The line is split again for each field. A line with fewer fields throws an index
                ' error, and a non-numeric id fails its conversion to Integer; both end in the
                ' Catch.
                objPropiedades.ID_DiaFeriado = Split(fLinea, oSeparador)(0)
                objPropiedades.Fecha = Split(fLinea, oSeparador)(1)
                objPropiedades.Descripcion = Split(fLinea, oSeparador)(2)
                objListaPropiedades.Add(objPropiedades)
                oTotalLineas = oTotalLineas + 1
            Loop
            objArchivos.oArchivoAleer.Close()
            Return objListaPropiedades
        Catch ex As Exception
            ' The check covers a failure raised before the reader was assigned.
            If objArchivos.oArchivoAleer IsNot Nothing Then objArchivos.oArchivoAleer.Close()
            Throw New Exception(ex.ToString)
        End Try
    End Function

    Protected Friend Function fcnCargarPlantillas(ByVal oArchivoOrigen As String) As List(Of cseActualizacionPropiedades)
        objListaPropiedades = New List(Of cseActualizacionPropiedades)
        Try
            oTotalLineas = 0
            objArchivos.pdmCargarArchivo(oArchivoOrigen)
            ' Each line needs ten fields, in this order: id, name, description, file, page
            ' setting, active, update, template code, template type and blob.
            Do Until objArchivos.oArchivoAleer.EndOfStream
                objPropiedades = New cseActualizacionPropiedades
                fLinea = objFunciones.fcnReemplazarAcentos((objArchivos.oArchivoAleer.ReadLine))
                objPropiedades.ID_Plantilla = Split(fLinea, oSeparador)(0)
                objPropiedades.Nombre = Split(fLinea, oSeparador)(1)
                objPropiedades.Descripcion = Split(fLinea, oSeparador)(2)
                objPropiedades.Archivo = Split(fLinea, oSeparador)(3)
                objPropiedades.PageSetting = Split(fLinea, oSeparador)(4)
                objPropiedades.Activo = Split(fLinea, oSeparador)(5)
                objPropiedades.Actualizar = Split(fLinea, oSeparador)(6)
                objPropiedades.CodigoPlantilla = Split(fLinea, oSeparador)(7)
                objPropiedades.TipoPlantilla = Split(fLinea, oSeparador)(8)
                objPropiedades.ArchivoBlob = Split(fLinea, oSeparador)(9)
                objListaPropiedades.Add(objPropiedades)
                oTotalLineas = oTotalLineas + 1
            Loop
            objArchivos.oArchivoAleer.Close()
            Return objListaPropiedades
        Catch ex As Exception
            If objArchivos.oArchivoAleer IsNot Nothing Then objArchivos.oArchivoAleer.Close()
            Throw New Exception(ex.ToString)
        End Try
    End Function

End Class
