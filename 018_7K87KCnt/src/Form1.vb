' Windows form that opens a PACNET UART port, then reads or clears a counter channel, or reads its
' overflow value, on a remote I/O module picked by address and channel text. Every action passes
' the shared hPort, so Open must succeed before the counter buttons reach a device. Each library
' failure is shown as its ErrCode name plus the hex code from ErrHandling.GetLastError.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports PACNET
Imports System.IO.Ports

Partial Public Class Form1
	Inherits Form
	''' <summary>
	''' Handle from UART.Open, shared by every button until UART.Close releases it and it is
	''' cleared.
	''' </summary>
	Dim hPort As IntPtr
	
	''' <summary>
	''' Close starts disabled, so only Open is usable until a port is open.
	''' </summary>
	Public Sub New()
		'
		' The InitializeComponent() call is required for Windows Forms designer support.
		'
		InitializeComponent()
		
		'
		' Initialize
		'
		LoadComPort
		btnClose.Enabled = false
        
	End Sub
	
	''' <summary>
	''' Port names are sorted as strings, so "COM10" comes before "COM2". COM1 is skipped. The first
	''' entry is selected only when at least one port remains.
	''' </summary>
	Private Sub LoadComPort()
		Dim portName As String
		Dim PortNames As String()
        
		PortNames = SerialPort.GetPortNames()
		Array.Sort(PortNames)
        	
		For Each portName In PortNames
			If portName <> "COM1"
				cmbPort.Items.Add(portName)
			End If
		Next portName
		
		If cmbPort.Items.Count > 0 Then
			cmbPort.SelectedIndex = 0
		End If
		
	End Sub
	
	Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
		' The open string joins port and baud text with a comma, for example "COM3,9600". A handle
		' of -1 means failure, and the buttons then stay unchanged.
		hPort = UART.Open(cmbPort.Text + "," + txtBuadRate.Text)
		If hPort = New IntPtr(-1) Then
			Dim uErr As UInteger = ErrHandling.GetLastError()
			MessageBox.Show(CType(uErr, ErrCode).ToString() + ControlChars.Lf + "Error Code: 0x" + uErr.ToString("X"))
			Exit Sub
		End If
		btnOpen.Enabled = False
		btnClose.Enabled = True
	End Sub
	
	Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
		' The handle is zeroed after release so the field no longer holds a closed handle.
		UART.Close(hPort)
		hPort = IntPtr.Zero
		btnOpen.Enabled = True
		btnClose.Enabled = False
	End Sub
	
	Private Sub btnReadCnt_Click(sender As Object, e As EventArgs) Handles btnReadCnt.Click
		Dim bRet As Boolean
		Dim uCount As UInteger = 0
		Dim uErr As UInteger
		Dim i16Addr As Integer
        
		' Text that is not a number from -32768 to 32767 is reported; "01" gives 1.
		Try
			' The channel text is also converted inside the Try, so bad channel text is reported
			' the same way.
			i16Addr = Convert.ToInt16(txtAddress.Text)
        	
			bRet = PAC_IO.ReadCNT(hPort, _
			                      PAC_IO.PAC_REMOTE_IO(i16Addr), _
			                      Convert.ToInt16(txtChannel.Text), _
			                      uCount)
		Catch ex As Exception
			MessageBox.Show(ex.Message)
			Exit Sub
		End Try
		                      
		' On failure the count box keeps its previous text.
		If bRet = False Then
			uErr = ErrHandling.GetLastError()
			MessageBox.Show(CType(uErr, ErrCode).ToString() + _
			                ControlChars.Lf + _
			                "Error Code: 0x" + _
			                uErr.ToString("X"))	
			Exit Sub
		End If
		
		' ReadCNT fills uCount through its ByRef argument.
		txtCntValue.Text = Convert.ToString(uCount)
	End Sub
	
	Private Sub btnClearCnt_Click(sender As Object, e As EventArgs) Handles btnClearCnt.Click
		Dim bRet As Boolean
		Dim uErr As UInteger
		Dim i16Addr As Integer
        
		Try
			i16Addr = Convert.ToInt16(txtAddress.Text)
        	
			bRet = PAC_IO.ClearCNT(hPort, _
			                       PAC_IO.PAC_REMOTE_IO(i16Addr), _
			                       Convert.ToInt16(txtChannel.Text))
		Catch ex As Exception
			MessageBox.Show(ex.Message)
			Exit Sub
		End Try
		                      
		If bRet = False Then
			uErr = ErrHandling.GetLastError()
			MessageBox.Show(CType(uErr, ErrCode).ToString() + _
			                ControlChars.Lf + _
			                "Error Code: 0x" + _
			                uErr.ToString("X"))	
			Exit Sub
		End If
		
		' This message appears only after ClearCNT returns True.
		MessageBox.Show("Clear Success")
		
	End Sub
	
	
	''' <summary>
	''' Reads the channel's overflow value instead of its count, with the same parsing and error
	''' handling.
	''' </summary>
	Private Sub button3_Click(sender As Object, e As EventArgs) Handles button3.Click
		Dim bRet As Boolean
		Dim iOverflow As Integer = 0
		Dim uErr As UInteger
		Dim i16Addr As Integer
        
		Try
			i16Addr = Convert.ToInt16(txtAddress.Text)
        	
			bRet = PAC_IO.ReadCNTOverflow(hPort, _
			                      PAC_IO.PAC_REMOTE_IO(i16Addr), _
			                      Convert.ToInt16(txtChannel.Text), _
			                      iOverflow)
		Catch ex As Exception
			MessageBox.Show(ex.Message)
			Exit Sub
		End Try
		                      
		If bRet = False Then
			uErr = ErrHandling.GetLastError()
			MessageBox.Show(CType(uErr, ErrCode).ToString() + _
			                ControlChars.Lf + _
			                "Error Code: 0x" + _
			                uErr.ToString("X"))	
		Else
			' The overflow value replaces whatever count the box showed.
			txtCntValue.Text = Convert.ToString(iOverflow)
		End If
	End Sub

	
End Class
