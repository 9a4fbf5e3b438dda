' Blocks closing while any required NetTextBox is empty, if pVerificaRequeridos is set, and on
' load shows the user name in the status bar and passes the form to objParametros for navigator
' setup. FormClosing runs RecorrerControl on each top-level control, and it walks child controls
' recursively, sharing its result through oFormCancel.
Option Compare Text
#Region "Declaraciones del Sistema"
Imports NetComponentes
#End Region

Public Class frmBase
    Public pVerificaRequeridos As Boolean
    Dim oFormCancel As Boolean = False
    Dim objParametrosGenerales As New cseParametrosGenerales
    Dim objParametros As New cseParametros

#Region "Eventos Form"

    Private Sub frmBase_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If pVerificaRequeridos Then
            ' Once any call sets oFormCancel, every later call in this loop returns True, so the
            ' final e.Cancel is True if any control failed.
            For Each oVControls As Control In Me.Controls
                If Me.RecorrerControl(oVControls) Then
                    e.Cancel = True
                Else
                    e.Cancel = False
                End If
            Next
            ' Clears the flag so the next close attempt is checked from scratch.
            oFormCancel = False
        End If
    End Sub

#End Region

    Private Sub frmBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '*** Barra de estado:
        nombrepc.Text = My.User.Name
        Try
            objParametros.fcnBindingNavigator(Me)
        Catch ex As Exception
            frmDialogo.Mostrar("Error", "Error", ex)
        End Try
    End Sub


#Region "Metodos"

    Public Function RecorrerControl(ByRef oVControls As Control) As Boolean
        Dim poControlRQ As New NetTextBox
        Try
            If TypeOf oVControls Is NetTextBox Then
                poControlRQ = CType(oVControls, NetTextBox)
                ' Under Visual Basic string comparison, an empty Text equals Nothing, so blank
                ' boxes count as missing.
                If poControlRQ.EsRequerido And poControlRQ.Text = Nothing Then
                    poControlRQ.Focus()
                    oFormCancel = True
                End If
            End If
            For Each poChildControl As Control In oVControls.Controls
                If TypeOf poChildControl Is NetTextBox Then
                    poControlRQ = CType(poChildControl, NetTextBox)
                    If poControlRQ.EsRequerido And poControlRQ.Text = Nothing Then
                        poControlRQ.Focus()
                        oFormCancel = True
                        ' Stops at the first empty required child, so focus stays on it.
                        Exit For
                    End If
                End If

                If TypeOf poChildControl Is NetComboBox Then

                End If
                ' The return value is ignored here because the shared flag carries the result.
                RecorrerControl(poChildControl)
            Next
            Return oFormCancel
        Catch ex As Exception
            Return oFormCancel
        End Try
    End Function

#End Region

End Class
