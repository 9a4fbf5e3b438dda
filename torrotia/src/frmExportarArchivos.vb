Option Compare Text

''' <summary>
''' All controls come from InitializeComponent; this class adds nothing beyond frmVALVONIABase.
''' </summary>
Public Class frmExportarArchivos
    Inherits frmVALVONIABase
End Class
