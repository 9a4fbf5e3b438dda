''' <summary>
''' Window messages compared with Message.Msg in the controls' WndProc (NetComboBox).
''' </summary>
Public Class Avisos
    Public Const WM_LBUTTONDOWN As Integer = &H201
    Public Const WM_LBUTTONDBLCLK As Integer = &H203
End Class
