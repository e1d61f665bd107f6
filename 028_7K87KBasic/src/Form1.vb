' Lists serial ports, opens the chosen one through the XPac uart functions, sends the typed
' command and shows the reply. The handle kept in hPort links the buttons, so a port must be
' opened before sending or closing.
Imports XPacNET.XPac

Public Class Form1

    ''' <summary>
    ''' Handle from uart_Open, or -1 when the last open failed.
    ''' </summary>
    Dim hPort As IntPtr

    Public Sub New()
        MyBase.New()

        '此调用是设计器所必需的。
        InitializeComponent()

        '在 InitializeComponent() 调用之后添加任何初始化。

        '获得存在的所有端口
        Dim portnames() As String = IO.Ports.SerialPort.GetPortNames()
        Array.Sort(portnames)
        Dim itm As String
        For Each itm In portnames
            ' COM1 is left out of the choices.
            If Not itm = "COM1" Then
                cmbPort.Items.Add(itm)
            End If
        Next
        If cmbPort.Items.Count > 0 Then
            cmbPort.SelectedIndex = 0
        End If
    End Sub


    Private Sub btnOpenPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenPort.Click

        ' Port and baud rate are joined with a comma, so COM3 and 9600 give "COM3,9600".
        hPort = uart_Open(cmbPort.Text + "," + txtBaurdRate.Text)
        If hPort = -1 Then
            MessageBox.Show("open com error,error code " + CStr(pac_GetLastError()))
            Exit Sub
        End If
        btnOpenPort.Enabled = False
        btnClosePort.Enabled = True

    End Sub

    Private Sub btnClosePort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClosePort.Click
        uart_Close(hPort)
        btnOpenPort.Enabled = True
        btnClosePort.Enabled = False
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click

        Dim res As Boolean
        ' Twenty-byte reply buffer, indexes 0 to 19.
        Dim resPonse(19) As Byte

        res = uart_SendCmd(hPort, AnsiString(txtSendValue.Text), resPonse)
        If res = False Then
            MessageBox.Show("send error")
            Exit Sub
        End If
        txtResponseValue.Text = WideString(resPonse)

    End Sub

End Class
