' Reads and resets a printer's print counters through the DS820Stat functions, each call passing
' GetCvPort.CvPort as the port. Read buttons show each non-negative result in its label and write
' "Error" for a negative return. Clear buttons reset one counter and, only if the reset succeeds,
' read that counter again so its label shows the value after the reset. A failed reset shows a
' message box and leaves the label as it was. Each click queries the printer afresh, and no
' counter values are kept between clicks.
#Region "Imports"
Imports DS2WTools.DS820Stat
#End Region

#Region "frmPrintSheetsCounter"
Friend Class frmPrintSheetsCounter
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Caption text, applied when the form loads.
    ''' </summary>
    Const Title As String = "Print Sheets Counter"

    Private Sub frmPrintSheetsCounter_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
    End Sub

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        ' Counters L, A and B are read in turn. A negative return fails only its own label, and
        ' the remaining reads still run.
        Dim ret As Integer = CvGetCounterL(GetCvPort.CvPort)

        If ret >= 0 Then
            labCounterL.Text = ret.ToString()
        Else
            labCounterL.Text = "Error"
        End If

        ret = CvGetCounterA(GetCvPort.CvPort)

        If ret >= 0 Then
            labCounterA.Text = ret.ToString()
        Else
            labCounterA.Text = "Error"
        End If


        ret = CvGetCounterB(GetCvPort.CvPort)

        If ret >= 0 Then
            labCounterB.Text = ret.ToString()
        Else
            labCounterB.Text = "Error"
        End If
    End Sub

    Private Sub cmdClearA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearA.Click
        ' The re-read can still return a negative value, and then the label shows "Error" even
        ' though the reset succeeded.
        If CvSetClearCounterA(GetCvPort.CvPort) Then
            Dim ret As Integer = CvGetCounterA(GetCvPort.CvPort)
            labCounterA.Text = If(ret >= 0, ret.ToString(), "Error")
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    
    Private Sub cmdClearB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClearB.Click

        If CvSetClearCounterB(GetCvPort.CvPort) Then
            Dim ret As Integer = CvGetCounterB(GetCvPort.CvPort)
            labCounterB.Text = If(ret >= 0, ret.ToString(), "Error")
        Else
            MsgBox("Printer not responding")
        End If
        
    End Sub

    Private Sub cmdClearM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearM.Click
        ' Same reset-then-reread pattern as counters A and B, through the M-counter functions.
        If SetClearCounterM(GetCvPort.CvPort) Then
            Dim ret As Integer = GetCounterM(GetCvPort.CvPort)
            labCounterM.Text = If(ret >= 0, ret.ToString(), "Error")
        Else
            MsgBox("Printer not responding")

        End If
    End Sub

    Private Sub cmdGetMatte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetMatte.Click
        Dim ret As Integer = GetCounterMatte(GetCvPort.CvPort)

        If ret >= 0 Then
            labCounterMatte.Text = ret.ToString()
        Else
            labCounterMatte.Text = "Error"
        End If

        ' The matte button also refreshes the M label, so both counters are read in one click.
        ret = GetCounterM(GetCvPort.CvPort)

        If ret >= 0 Then
            labCounterM.Text = ret.ToString()
        Else
            labCounterM.Text = "Error"
        End If
    End Sub

    Private Sub cmdGetHeadCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetHeadCount.Click
        ' An empty string counts as failure. CInt turns the returned text into a number, so
        ' "00123" is shown as "123".
        Dim B As String = PRINTER_MNTR_HeadCounter()
        If B.Length > 0 Then
            labHeadCounter.Text = CInt(B).ToString()
        Else
            labHeadCounter.Text = "Error"
        End If
    End Sub

End Class
#End Region
