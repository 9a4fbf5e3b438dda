' Lets the user pick a puesto from a combo filled from the database, then passes the choice to the
' issued-vouchers form or to the billing form. Which one depends on oEs_ComprobantesEmitidos,
' which must be set before the button is clicked. The constructor sets the connection settings
' that Load relies on.
Option Compare Text
Imports NetComponentes
Public Class frmFacturadorInicio

    Private objFacturador As New cseFacturador
    Private objParametros As New cseParametros
    Private NetBDAdaptador As New NetComponentes.NetBDAdaptador

    'indica si el form será utilizada para comprobantes emitidos
    Protected Friend oEs_ComprobantesEmitidos As Boolean = False

    Private Sub frmFacturadorInicio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Facturador Inicio / "

        Me.TabVALVONIA.TabPages.Remove(tabFicha2)

        Me.NetBDAdaptador.pdmConectar()
        ' SelectedValue holds the id_puesto column, which the click handler passes on as
        ' oId_Puesto.
        Me.objParametros.pdmCargarCombo(Me.boxPuestos, Me.objFacturador.fcnCargarPuestos(Me.NetBDAdaptador).Tables("PUESTOS_BSQ"), "descripcion", "id_puesto")


        ' The connection is only needed while the combo is being filled.
        Me.NetBDAdaptador.BDAdaptador.pdmCerrar()

    End Sub

    Private Sub btnIniciarSesion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnIniciarSesion.Click
        'si es "comprobantes emitidos"
        If oEs_ComprobantesEmitidos = True Then
            frmComprobantesEmitidos.oId_Puesto = Me.boxPuestos.SelectedValue
            frmComprobantesEmitidos.pdmEliminar()

        Else
            'si es facturador
            frmFacturador.oPuesto = Me.boxPuestos.Text
            frmFacturador.oId_Puesto = Me.boxPuestos.SelectedValue
            mdiPrincipal.pdmAgregarTab(frmFacturador)


        End If

        'cerrar form 
        Me.Close()
    End Sub

    Public Sub New()

        InitializeComponent()

        ' This must run before Load, which connects using these settings.
        Me.NetBDAdaptador.StringConexion = tblTablasInternas.oConexionString
        Me.NetBDAdaptador.TipoBD = NetComponentes.NetBDAdaptador.Identificador.SQL

    End Sub

    Private Sub frmFacturadorInicio_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' With no tab pages, SelectedTab would be Nothing.
        If mdiPrincipal.Tabs.TabPages.Count = 0 Then Exit Sub

        ' Only the selected tab is removed, and only when its name matches this form's name.
        If Me.Name = mdiPrincipal.Tabs.SelectedTab.Name Then
            mdiPrincipal.Tabs.TabPages.Remove(mdiPrincipal.Tabs.SelectedTab)
        End If

    End Sub
End Class
