''' <summary>
''' Runs a color sensor adjustment on the printer and shows its results. The adjust button clears
''' the result labels, sends the adjust command and starts a polling timer. Each timer tick calls
''' GetAdjustResult, which reads the gain result, parses it and fills the labels. Polling goes on
''' while the printer reports status 2, until a retry limit is reached. A timeout or an error fills
''' every value with "---". The manual status handler uses the same reader for a single read with no
''' polling.
''' </summary>
Public Class frmColorSensorAdjustmentC

	Private Const BUFFER_SIZE As Integer = 256
	Private Const BEGIN_STR As String = ""
	Private Const ERROR_STR As String = "---"
	''' <summary>
	''' Counts ticks that returned "not finished"; it is reset each time an adjustment starts.
	''' </summary>
	Private sPollCount As Integer
	Private Sub Button_AdjColorSens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AdjColorSens.Click
		Button_AdjColorSens.Enabled = False
		' Init Status & Result
		Label_AdjColorSensStatus.Text = BEGIN_STR
		Label_AdjColorSensStatus.Text = BEGIN_STR
		Label_AdjColorSensGate.Text = BEGIN_STR
		Label_RawR.Text = BEGIN_STR
		Label_RawG.Text = BEGIN_STR
		Label_RawB.Text = BEGIN_STR
		Label_AjdR.Text = BEGIN_STR
		Label_AjdG.Text = BEGIN_STR
		Label_AjdB.Text = BEGIN_STR
		Label_GainOffsetR.Text = BEGIN_STR
		Label_GainOffsetG.Text = BEGIN_STR
		Label_GainOffsetB.Text = BEGIN_STR
		Label_GainCoefR.Text = BEGIN_STR
		Label_GainCoefG.Text = BEGIN_STR
		Label_GainCoefB.Text = BEGIN_STR

		' Send adjust command to printer
		If PRINTER_CNTRL_AjustColorSensor() = False Then
			' If the command fails, the timer is never started, so the button is re-enabled here
			' to allow a retry.
			Label_AdjColorSensStatus.Text = "Error"
			Button_AdjColorSens.Enabled = True
			Exit Sub
		Else
			' Init Status & Result ON
			Label_AdjColorSensStatus.Text = "WRK"

			Label_AdjColorSensGate.Text = BEGIN_STR
			Label_RawR.Text = BEGIN_STR
			Label_RawG.Text = BEGIN_STR
			Label_RawB.Text = BEGIN_STR
			Label_AjdR.Text = BEGIN_STR
			Label_AjdG.Text = BEGIN_STR
			Label_AjdB.Text = BEGIN_STR
			Label_GainOffsetR.Text = BEGIN_STR
			Label_GainOffsetG.Text = BEGIN_STR
			Label_GainOffsetB.Text = BEGIN_STR
			Label_GainCoefR.Text = BEGIN_STR
			Label_GainCoefG.Text = BEGIN_STR
			Label_GainCoefB.Text = BEGIN_STR

			' Enable Polling Timer
			Timer_PolColorSensResult.Enabled = True
			sPollCount = 0

		End If
	End Sub


	Private Sub Button_GetAdjustStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		' A single read with no polling; a status-2 result still shows its interim values.
		GetAdjustResult(False)
	End Sub

	Private Sub Timer_PolColorSensResult_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_PolColorSensResult.Tick
		' The result is 1 when parsed and final, 0 while the printer is still adjusting, and -1 on
		' a read or parse error. GetAdjustResult disables the timer, so polling continues only if
		' it is re-armed below.
		Dim result As Integer = GetAdjustResult(True)
		' A positive result means parse success -> finish
		If result <= 0 Then
			If result = 0 Then			' Not Finished
				sPollCount += 1
				' Example: the first zero result makes the count 1 and re-arms the timer, and so
				' on through a count of 30; a 31st zero result makes 31, which falls through to
				' "Timeout".
				If sPollCount <= 30 Then
					Timer_PolColorSensResult.Enabled = True
					Exit Sub
				End If
				Label_AdjColorSensStatus.Text = "Timeout"
			ElseIf result < 0 Then			' Error
				Label_AdjColorSensStatus.Text = "Error"
			End If
			' The timeout and error paths both replace every value with "---".
			Label_AdjColorSensGate.Text = ERROR_STR
			Label_RawR.Text = ERROR_STR
			Label_RawG.Text = ERROR_STR
			Label_RawB.Text = ERROR_STR
			Label_AjdR.Text = ERROR_STR
			Label_AjdG.Text = ERROR_STR
			Label_AjdB.Text = ERROR_STR
			Label_GainOffsetR.Text = ERROR_STR
			Label_GainOffsetG.Text = ERROR_STR
			Label_GainOffsetB.Text = ERROR_STR
			Label_GainCoefR.Text = ERROR_STR
			Label_GainCoefG.Text = ERROR_STR
			Label_GainCoefB.Text = ERROR_STR
		End If

		' Reached on success, timeout or error; the timer stays off and the button is enabled
		' again.
		Timer_PolColorSensResult.Enabled = False
		Button_AdjColorSens.Enabled = True
	End Sub

	Private Function GetAdjustResult(ByVal bWithAdjust As Boolean) As Integer
		' The buffer is filled with BUFFER_SIZE null characters and passed with that size to the
		' read call.
		Dim bufAdjColorSens As String = New String(Chr(0), BUFFER_SIZE)
		Dim parsedAdjColorSens As CX2WProtocol.AdjustColoSensorResult
		Dim colorBack As Color

		' Polling stops on every read; only the tick handler turns it back on, and only for a 0
		' result.
		Timer_PolColorSensResult.Enabled = False

		' Send finish confirm command
		If (PRINTER_MNT_RD_ColorSensGain(bufAdjColorSens, BUFFER_SIZE) < 0) Then
			Label_AdjColorSensStatus.Text = "Error"
			MsgBox("Error occurred in sending the result request command.")
			Return (-1)
		End If
		' Recieved string parse
		If parsedAdjColorSens.Parse(bufAdjColorSens) = False Then
			Label_AdjColorSensStatus.Text = "Error"
			MsgBox("Error occurred in parse message.")
			Return (-1)
		End If
		bufAdjColorSens = Nothing

		' White marks values that came from polling and gray marks a manual read.
		If bWithAdjust Then colorBack = Color.White Else colorBack = Color.Gray

		Label_RawR.BackColor = colorBack
		Label_RawG.BackColor = colorBack
		Label_RawB.BackColor = colorBack
		Label_AjdR.BackColor = colorBack
		Label_AjdG.BackColor = colorBack
		Label_AjdB.BackColor = colorBack
		Label_AdjColorSensStatus.BackColor = colorBack

		' Set OK/Failed/Adjust status
		Select Case parsedAdjColorSens.m_status
			' Status 2 returns 0 during polling before any values are written. Any status other
			' than 0, 1 or 2 leaves the status text unchanged, but the values are still filled and
			' 1 is returned.
			Case 0
				Label_AdjColorSensStatus.Text = "OK"
			Case 1
				Label_AdjColorSensStatus.Text = "Failed"
			Case 2
				Label_AdjColorSensStatus.Text = "Adjust"
				If bWithAdjust Then Return (0)
		End Select
		' Set Values
		Label_AdjColorSensGate.Text = parsedAdjColorSens.m_gateTime.ToString()
		Label_RawR.Text = parsedAdjColorSens.m_colorSensR.m_rawValue.ToString()
		Label_RawG.Text = parsedAdjColorSens.m_colorSensG.m_rawValue.ToString()
		Label_RawB.Text = parsedAdjColorSens.m_colorSensB.m_rawValue.ToString()
		Label_AjdR.Text = parsedAdjColorSens.m_colorSensR.m_adjValue.ToString()
		Label_AjdG.Text = parsedAdjColorSens.m_colorSensG.m_adjValue.ToString()
		Label_AjdB.Text = parsedAdjColorSens.m_colorSensB.m_adjValue.ToString()
		Label_GainOffsetR.Text = parsedAdjColorSens.m_colorSensR.m_gainOffset.ToString()
		Label_GainOffsetG.Text = parsedAdjColorSens.m_colorSensG.m_gainOffset.ToString()
		Label_GainOffsetB.Text = parsedAdjColorSens.m_colorSensB.m_gainOffset.ToString()
		Label_GainCoefR.Text = parsedAdjColorSens.m_colorSensR.m_gainCoef.ToString()
		Label_GainCoefG.Text = parsedAdjColorSens.m_colorSensG.m_gainCoef.ToString()
		Label_GainCoefB.Text = parsedAdjColorSens.m_colorSensB.m_gainCoef.ToString()

		' A return of 1 tells the tick handler to stop polling and keep the shown values.
		Return (1)
	End Function

	Private Sub frmColorSensorAdjustmentC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

	End Sub
End Class
