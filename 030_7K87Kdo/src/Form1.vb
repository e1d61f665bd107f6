' Opens a serial port through the XPac UART calls, keeps the returned handle in hPort, and writes
' a hex-entered value to an output channel at a remote I/O address. The constructor lists the
' ports, Open must succeed before Close uses hPort, and the two buttons swap enabled state to keep
' that order.
Option Strict Off
Option Explicit On 

Imports XPacNET

Public Class Form1
    Inherits System.Windows.Forms.Form

    Private hPort As IntPtr

    Sub New()
        MyBase.New()

        '    This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim Str As String
        Dim SerPortNames() As String

        '    อ๓ออภycom portฺ
        SerPortNames = System.IO.Ports.SerialPort.GetPortNames
        ' The default string sort is not numeric, so "COM10" is listed before "COM2".
        System.Array.Sort(SerPortNames)

        For Each Str In SerPortNames
            If Str <> "COM1" Then
                cmbPort.Items.Add(Str)
            End If
        Next

        ' This throws if COM1 is the only port, because the list is then empty.
        cmbPort.SelectedIndex = 0

        btnClose.Enabled = False
    End Sub


    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        Dim portName As String = cmbPort.Text
        ' A bare number is accepted, so "3" becomes "COM3".
        If Not portName.StartsWith("COM", StringComparison.OrdinalIgnoreCase) Then
            portName = "COM" & portName
        End If
        ' The open string joins the port and the baud rate, for example "COM3,9600".
        hPort = XPac.uart_Open(portName & "," & _
                               txtBuadRate.Text)

        ' A handle of -1 means the open failed, and the buttons are left unchanged.
        If hPort = -1 Then
            MessageBox.Show("open com error,error code " & _
                            XPac.pac_GetLastError)
        Else
            btnOpen.Enabled = False
            btnClose.Enabled = True
        End If
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        XPac.uart_Close(hPort)

        btnOpen.Enabled = True
        btnClose.Enabled = False
    End Sub


    Private Sub btnWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWrite.Click
        Dim nAddr, nChannel As Integer
        Dim nValue As UInt32
        Dim bRst As Boolean

        nAddr = CInt(txtAddress.Text)
        nChannel = CInt(txtChannel.Text)
        ' The text is parsed as hexadecimal, so "1A" gives 26.
        nValue = Convert.ToUInt32(txtWriteData.Text, 16)
        bRst = XPac.pac_WriteDO(hPort, XPac.PAC_REMOTE_IO(nAddr), nChannel, nValue)
    End Sub

End Class
