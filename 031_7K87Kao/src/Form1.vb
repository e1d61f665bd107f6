Imports System.IO.Ports
Imports XPacNET.XPac
Imports System.Runtime.InteropServices

Public Class Form1

    Private hPort As IntPtr

#Region " Constructor & Destructor Codes "
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        Dim sPort() As String = SerialPort.GetPortNames()
        Array.Sort(sPort)
        Dim sPortName As String
        For Each sPortName In sPort
            ' COM1 is never offered in the list.
            If sPortName <> "COM1" Then
                cmbComPort.Items.Add(sPortName)
            End If
        Next sPortName
        If cmbComPort.Items.Count > 0 Then
            cmbComPort.SelectedIndex = 0
        End If

    End Sub

#End Region

    Private Sub btnOpenCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenCom.Click

        ' The argument is the port name and baud rate joined by a comma, for example
        ' "COM3,115200".
        hPort = uart_Open(cmbComPort.Text & "," & txtBaudRate.Text)
        ' -1 marks failure, and the buttons are left unchanged.
        If hPort = -1 Then
            MessageBox.Show("open com error,error code " & pac_GetLastError())
            Exit Sub
        End If

        btnCloseCom.Enabled = True
        btnOpenCom.Enabled = False

    End Sub

    Private Sub btnCloseCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseCom.Click

        uart_Close(hPort)
        hPort = IntPtr.Zero

        btnCloseCom.Enabled = False
        btnOpenCom.Enabled = True

    End Sub

    Private Sub btnWriteData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteData.Click
        Dim bRes As Boolean
        ' The write channel is passed before the total channel here. Empty or non-numeric text is
        ' reported, and hPort is still zero if no port has been opened yet.
        Try
            bRes = pac_WriteAO(hPort, PAC_REMOTE_IO(Convert.ToInt32(txtAddress.Text)), Convert.ToInt32(txtWriteChannel.Text), Convert.ToInt32(txtChannel.Text), Convert.ToSingle(txtWriteData.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try
        If Not bRes Then
            MessageBox.Show("Write data error")
        End If
    End Sub
End Class
