<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mdiPrincipal
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so the managed container
            ' is left alone. The container can also be Nothing if the form created no components
            ' that needed it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs last, after the container is released, so the form's controls are disposed
            ' after the components they may depend on.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents mnuActualizar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tabs As System.Windows.Forms.TabControl

    ''' <summary>
    ''' The fields below are plain Private fields without WithEvents, so no Handles clause can bind
    ''' to their events. Any handler for them must be added with AddHandler. objFunciones and
    ''' objCalendario are created here because Load and Shown use them and Activated, which also
    ''' creates them, may come later or (without a window manager) not at all.
    ''' </summary>
    Private objFunciones As New NetComponentes.NetFunciones
    Private objCalendario As New cseCalendario
    Private objNotas As cseNotas
    ''' <summary>
    ''' With no initializer this starts as Nothing, not as an empty string, so code that reads it
    ''' before it is assigned must allow for Nothing.
    ''' </summary>
    Private oExpresion As String
    ''' <summary>
    ''' This holds a single appointment view and starts as Nothing until it is assigned, so code
    ''' that reads it must check for Nothing before use.
    ''' </summary>
    Private oItem As DevComponents.DotNetBar.Schedule.AppointmentView
End Class
