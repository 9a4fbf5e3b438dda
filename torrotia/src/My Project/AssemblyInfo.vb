' The version attributes are generated from torrotia.vbproj (GenerateAssemblyInfo). The test
' project reaches the Friend modules (tblTablasInternas, mdlInicio) and the forms' controls.
<Assembly: Global.System.Runtime.CompilerServices.InternalsVisibleTo("Tests")>
