''' <summary>
''' Contract an implementing class fulfils: three sender/EventArgs event handlers plus the
''' parameterless pdmDetalle, pdmCargarDatos, pdmGuardar and pdmEliminar procedures.
''' </summary>
Public Interface IAbm

    Sub tabResultado_SelectedIndex(ByVal sender As Object, ByVal e As System.EventArgs)

    Sub odgBase_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    Sub oButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    Sub pdmDetalle()
    Sub pdmCargarDatos()
    Sub pdmGuardar()
    Sub pdmEliminar()

End Interface
