Friend Class frmPrinterStatus
	Inherits System.Windows.Forms.Form
	
	'**********************************************************************************
	'   Description:  Check Printer Status
	'**********************************************************************************

    Const Title As String = "Printer Status"

	
	''' <summary>
	''' Reads once per click; only &amp;H80000000 is treated as a failed read.
	''' </summary>
	Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
		'Get the current status from Card Stacker
		Dim CurStatus As Integer = CvGetStatus(CvPort)
		
		'Invalid status
		If CurStatus = &H80000000 Then
            ' ForeColor is not reset here or when no bit matches, so it keeps the previous read's
            ' colour.
            txtPrinterStatus.Text = "Error"
        Else
            ' Machine working in Stacker Transfer Mode
            If CBool(CurStatus And &H10000) Then
                ' Only the first set bit picks the colour, so transfer mode outranks jams.
                ' &H80000012 is an OLE system colour, not RGB.
                txtPrinterStatus.ForeColor = ColorTranslator.FromOle(&H80000012)
                ' Transferring to Stacker transfer mode
            ElseIf CBool(CurStatus And &H20000) Then
                ' OLE colours are BGR, so &HFF is red.
                txtPrinterStatus.ForeColor = ColorTranslator.FromOle(&HFF)
                ' Stacker Entrance Jam
            ElseIf CBool(CurStatus And &H40000) Then
                txtPrinterStatus.ForeColor = ColorTranslator.FromOle(&HFF)
                ' Stacker Ready Jam
            ElseIf CBool(CurStatus And &H80000) Then
                txtPrinterStatus.ForeColor = ColorTranslator.FromOle(&HFF)
                ' Stacker Flap operation
            ElseIf CBool(CurStatus And &H100000) Then
                txtPrinterStatus.ForeColor = ColorTranslator.FromOle(&H80000012)
            End If

            'Convert the hex/numeric status to a error string and show it on txtPrinterStatus
            txtPrinterStatus.Text = Convert_APIStatusToStr(CurStatus)
        End If
	End Sub
End Class
