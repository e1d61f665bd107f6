' Drives one analog input module through the pac8014W library in three steps taken by the user.
' Choosing a slot initializes the module and records slotIndex. Set copies the channel, gain,
' rate, mode and trigger choices into the form's fields and sends them with ConfigMagicScan. Start
' then runs one scan that reads up to TargetCnt raw samples into hexData. ConfigFlag links Set to
' Start, and ShowAI and SaveAI both calibrate samples by matching each one to its channel through
' its position in the channel list.
Imports System.Text
Imports System.Runtime.InteropServices
Imports System.IO
Imports pac8014WNet

Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	Public Sub New()
		InitializeComponent()
	End Sub

#Region "Initial Form"
	Public Shared Sub Main()
		' Runs the form's default instance as the main window.
		Application.Run(My.Forms.Form1)
	End Sub

#End Region

#Region "Declare Variable and API and Function for Application"
	<DllImport("kernel32.dll")> _
	Private Shared Function GetTickCount() As UInteger
	End Function
	<DllImport("kernel32.dll")> _
	Private Shared Function GetModuleFileName(ByVal hModule As IntPtr, ByVal lpFileName As StringBuilder, ByVal nSize As Integer) As UInteger
	End Function
	''' <summary>
	''' Sixteen entries, one per channel combo; Set fills only the first scanChCount, and only those
	''' are used by the scan, display and save code.
	''' </summary>
	Private chArr() As Short = New Short(15) {}
	Private gainArr() As Short = New Short(15) {}
	Private scanChCount As Short
	Private T1, T2 As UInteger
	Private sampleRate As Single
	Private realsampleRate As Single = 0.0F
	Private scanMode As Short
	Private triggerSource As Short
	Private triggerState As Short
	''' <summary>
	''' Holds the raw samples of the last scan; its length of 8192 is the upper bound Set enforces
	''' on TargetCnt.
	''' </summary>
	Private hexData() As Short = New Short(8191) {}
	''' <summary>
	''' Number of valid samples in hexData; ShowAI and SaveAI read only this many.
	''' </summary>
	Private totalScanned As Short = 0
	Private GainStr() As String = New String() {"+/-10V", "+/-5V", "+/-2.5V", "+/-1.25V", "+/-20mA"}
	Private ModeStr() As String = New String() {"M1:Standard ", "M2:Sample and Hold "}
	Private SourceStr() As String = New String() {"Software Command", "Internal Interrupt Signal", "External Trigger Signal"}
	Private StateStr() As String = New String() {"High", "Low"}

#End Region

#Region "Show and Save Scan Data"
	''' <summary>
	''' Sample i belongs to list position i Mod scanChCount, so with three channels sample 4 is
	''' calibrated with gainArr(1) and labelled with chArr(1). Start calls this only after a
	''' successful Set, so scanChCount is at least 1 here.
	''' </summary>
	Private Sub ShowAI()
		Dim tmpAI As Single = 0.0F
		lstData.Items.Clear()
		For i As Integer = 0 To (totalScanned) - 1
			pac8014W.CalibrateData(slotIndex, gainArr(i Mod scanChCount), hexData(i), tmpAI)
			lstData.Items.Add([String].Format("CH[{0}]= {1}", chArr(i Mod scanChCount), tmpAI))
		Next
	End Sub

	''' <summary>
	''' Writes one CSV line per pass through the channel list: each line starts with the index of
	''' its first sample, then one calibrated value per channel, so with two channels the lines
	''' begin 0, 2, 4. A trailing partial pass gets a shorter line, and with no scan the file holds
	''' a single empty line.
	''' </summary>
	Private Sub SaveAI()
		' Month, day, hour, minute and second, each two digits, keep file names from one run
		' distinct down to the second.
		Dim fmt As String = "{0:00}_{1:00}_{2:00}_{3:00}_{4:00}"
		Dim tmpAI As Single
		Dim timeStamp As String = [String].Format(fmt, System.DateTime.Now.Month, _
		 System.DateTime.Now.Day, System.DateTime.Now.Hour, System.DateTime.Now.Minute, System.DateTime.Now.[Second])
		Dim fname As String = GetAppPath() + "\SampleData" + timeStamp + ".csv"
		Dim row As String = String.Empty
		Dim sw As New StreamWriter(fname, False, System.Text.Encoding.Default)
		tmpAI = 0.0F
		Dim i As Integer = 0
		While i < totalScanned
			pac8014W.CalibrateData(slotIndex, gainArr(i Mod scanChCount), hexData(i), tmpAI)
			If i Mod scanChCount = 0 Then
				If i <> 0 Then
					sw.WriteLine(row)
				End If
				row = i.ToString() + "," + tmpAI.ToString()
			Else
				row = row + "," + tmpAI.ToString()
			End If
			i += 1
		End While
		' The loop writes a line only when the next pass begins, so the last line is written here.
		sw.WriteLine(row)
		sw.Flush()
		sw.Close()
	End Sub

#End Region

#Region "Configure Magic Scan Parameters"
	''' <summary>
	''' Puts every option list on its first entry, so an untouched Set means one channel, standard
	''' mode and software trigger. The slot list is left alone, so Init runs only once the user
	''' picks a slot.
	''' </summary>
	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	 Handles MyBase.Load
		Dim TypeArr As ComboBox() = New ComboBox() {cboType0, cboType1, cboType2, cboType3, cboType4, cboType5, _
		 cboType6, cboType7, cboType8, cboType9, cboType10, cboType11, cboType12, cboType13, cboType14, cboType15}
		Dim ChCombos As ComboBox() = New ComboBox() {cboChArr0, cboChArr1, cboChArr2, cboChArr3, cboChArr4, cboChArr5, _
		 cboChArr6, cboChArr7, cboChArr8, cboChArr9, cboChArr10, cboChArr11, cboChArr12, cboChArr13, cboChArr14, cboChArr15}
		Me.cboChCnt.SelectedIndex = 0
		Me.cboScanMode.SelectedIndex = 0
		Me.cboTrigSrc.SelectedIndex = 0
		Me.cboTrigState.SelectedIndex = 0
		Dim i As Integer
		i = 0
		While i <= 15
			TypeArr(i).SelectedIndex = 0
			ChCombos(i).SelectedIndex = 0
			i += 1
		End While
	End Sub

	Private Sub cboSlot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	 Handles cboSlot.SelectedIndexChanged
		Dim retVal As Integer = -1
		Dim SEStr(1) As String
		SEStr(0) = "Differential"
		SEStr(1) = "Single Ended"
		' Init returns 0 when the module answers at that slot; slotIndex changes only then, so a
		' failed pick keeps the previous slot.
		retVal = pac8014W.Init(CShort(cboSlot.SelectedIndex))
		If retVal = 0 Then
			slotIndex = CShort(cboSlot.SelectedIndex)
			jumper = pac8014W.SingleEndJumper(slotIndex)
			' The jumper reading indexes SEStr, 0 for differential and 1 for single ended.
			lbJumper.Text = SEStr(jumper)
		Else
			MessageBox.Show("I-8014W is not at slot " + cboSlot.SelectedIndex.ToString())
		End If
	End Sub

#End Region

#Region "Magic Scan"
	Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	 Handles btnStart.Click
		Dim retVal As Short
		Dim scannedCnt As Long = 0L
		Dim buffer() As Short = New Short(MAX_FIFO - 1) {}
		' ConfigFlag becomes true only after a Set that passed every parse and check.
		If ConfigFlag = False Then
			MessageBox.Show("Please Configure the Magic Scan Parameters first", "Error")
			Return
		End If
		If triggerSource = 2 Then
			lstMsg.Items.Add([String].Format("Wait for external trigger signal source to {0} .....", StateStr(triggerState)))
		End If
		totalScanned = 0
		' Start, block read and stop run in this order on the same slot; ReadFIFO_BlockMode fills
		' hexData and reports in scannedCnt how many samples it stored, and StopMagicScan follows
		' whatever the result.
		pac8014W.StartMagicScan(slotIndex)
		T1 = GetTickCount()
		retVal = pac8014W.ReadFIFO_BlockMode(slotIndex, hexData, TargetCnt, scannedCnt)
		pac8014W.StopMagicScan(slotIndex)

		txtDataCnt.Text = scannedCnt.ToString()
		' Return code -6 or a count short of TargetCnt brings up the lower-rate warning; the
		' samples that did arrive are still shown.
		If retVal = -6 OrElse scannedCnt <> TargetCnt Then
			T2 = GetTickCount() - T1
			MessageBox.Show("Please try to use lower sample rate and try again", "FIFO Latched")
		End If
		If scannedCnt > 0 Then
			' Set caps TargetCnt at 8192, so the count fits in a Short.
			totalScanned = CType(scannedCnt, Short)
			' T2 is the elapsed milliseconds from just after the scan started to the end of the
			' read.
			T2 = GetTickCount() - T1
		End If
		txtTicks.Text = T2.ToString()
		ShowAI()
	End Sub
	Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	 Handles btnExit.Click
		Application.[Exit]()
	End Sub
	Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	 Handles btnSet.Click
		Dim TypeArr As ComboBox() = New ComboBox() {cboType0, cboType1, cboType2, cboType3, cboType4, cboType5, _
		 cboType6, cboType7, cboType8, cboType9, cboType10, cboType11, cboType12, cboType13, cboType14, cboType15}
		Dim ChCombos As ComboBox() = New ComboBox() {cboChArr0, cboChArr1, cboChArr2, cboChArr3, cboChArr4, cboChArr5, _
		 cboChArr6, cboChArr7, cboChArr8, cboChArr9, cboChArr10, cboChArr11, cboChArr12, cboChArr13, cboChArr14, cboChArr15}

		Dim i As Short
		lstMsg.Items.Clear()
		Dim SEStr As String() = New String(1) {}
		' The count list is zero-based, so index 0 means one channel.
		scanChCount = CType(cboChCnt.SelectedIndex + 1, Short)
		i = 0
		While i < scanChCount
			chArr(i) = CType(ChCombos(i).SelectedIndex, Short)
			gainArr(i) = CType(TypeArr(i).SelectedIndex, Short)
			lstMsg.Items.Add([String].Format("Selected Magic Scan Channel Gain Array[{0}] C = {1}  G ={2}", i, _
			 chArr(i), gainArr(i)))
			i += 1
		End While
		Try
			sampleRate = Convert.ToSingle(txtSampleRate.Text)
		Catch ex As Exception
			ConfigFlag = False
			MessageBox.Show(ex.Message, "Error")
			Return
		End Try
		scanMode = CType(cboScanMode.SelectedIndex + 1, Short)
		' Only two sources come from this form: the first entry maps to 0 (software) and every
		' other entry to 2 (external), so SourceStr(1) is never shown.
		If cboTrigSrc.SelectedIndex = 0 Then
			triggerSource = CType(cboTrigSrc.SelectedIndex, Short)
		Else
			triggerSource = 2
		End If
		triggerState = CType(cboTrigState.SelectedIndex, Short)
		' The module is configured here, before TargetCnt is checked, so a refused count still
		' leaves this configuration on the module; realsampleRate is passed last and is shown
		' below as the real rate.
		pac8014W.ConfigMagicScan(slotIndex, chArr, gainArr, scanChCount, sampleRate, scanMode, _
		 triggerSource, triggerState, realsampleRate)
		lstMsg.Items.Add([String].Format("The Magic Scan Configurations of I-8014W are:"))
		' Non-numeric text, a value above 32767 or a count that hexData cannot hold is refused, and
		' Start then asks for the configuration again.
		Try
			TargetCnt = Convert.ToInt16(txtTargetCnt.Text)
		Catch ex As Exception
			ConfigFlag = False
			MessageBox.Show(ex.Message, "Error")
			Return
		End Try
		If TargetCnt > hexData.Length Then
			ConfigFlag = False
			MessageBox.Show("The total sample count can be at most " & hexData.Length, "Error")
			Return
		End If
		lstMsg.Items.Add([String].Format("Scan channel count = {0}, Total sample count ={1}", scanChCount, TargetCnt))
		i = 0
		While i < scanChCount
			lstMsg.Items.Add([String].Format("CH[{0}]= {1} Gain[{2}]= {3} ( {4} )", i, chArr(i), i, gainArr(i), GainStr(gainArr(i))))
			i += 1
		End While
		' scanMode runs from 1 to 2, hence the minus one when indexing ModeStr.
		lstMsg.Items.Add([String].Format("Scan Mode = {0} ( {1} )", scanMode, ModeStr(scanMode - 1)))
		lstMsg.Items.Add([String].Format("Trigger Source = {0} ( {1} )", triggerSource, SourceStr(triggerSource)))
		If triggerSource = 2 Then
			lstMsg.Items.Add([String].Format("Trigger State = {0} ( {1} )", triggerState, StateStr(triggerState)))
		Else
			lstMsg.Items.Add([String].Format("Trigger State = {0} ( No need for External Trigger Signal )", triggerState))
		End If
		lstMsg.Items.Add([String].Format("Set Sample Rate = {0}  Real Sample Rate = {1}", sampleRate, realsampleRate))
		' This is set only after every parse and call above succeeds.
		ConfigFlag = True
	End Sub
	Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	 Handles btnSave.Click
		SaveAI()
	End Sub

#End Region
#Region "Declare Variable and API and Function for Application"
	Private Shared MAX_FIFO As Short = 4096
	Private Shared slotIndex As Short = 0
	Private Shared jumper As Short = 0
	Private Shared maxCh As Short = 8
	Private Shared runCnt As Integer = 0

	''' <summary>
	''' Asks Windows for the full path of the running executable, a null module handle meaning the
	''' current process, then drops characters from the end until the path ends in a backslash,
	''' leaving its folder. A failed call yields an empty string.
	''' </summary>
	Private Function GetAppPath() As String
		Dim appPath As String = ""
		Dim lastIndex As Integer
		Dim sb As New StringBuilder(256)
		If GetModuleFileName(IntPtr.Zero, sb, sb.Capacity) > 0 Then
			appPath = sb.ToString()
		Else
			Return String.Empty
		End If
		lastIndex = 0
		While Not appPath.EndsWith("\")
			lastIndex = appPath.Length - 1
			appPath = appPath.Remove(lastIndex, 1)
		End While
		Return appPath
	End Function
#End Region
	''' <summary>
	''' False until Set succeeds; each failed Set clears it again.
	''' </summary>
	Private ConfigFlag As Boolean = False
	Private TargetCnt As Short
	Private startTime As System.DateTime = DateTime.Now
End Class
