''' <summary>
''' Lets the user read the PC clock, as UTC or local time, into six numeric fields, edit them, and
''' pass them to PRINTER_CNTRL_SET_SYS_TIME as one digit string. Loading and both buttons disable
''' every input and button while they work, then re-enable them.
''' </summary>
Public Class frmSetupSystemTime

    Private Sub frmSetupSystemTime_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        rbSelUTC.Checked = True
        controlEnableChange(False)
        Call getSystemTimeData()
        controlEnableChange(True)
    End Sub

    Private Sub btnGetSytemTime_Click(sender As Object, e As EventArgs) Handles btnGetSytemTime.Click
        controlEnableChange(False)
        Call getSystemTimeData()
        controlEnableChange(True)
    End Sub

    Private Sub btnSetSystemTime_Click(sender As Object, e As EventArgs) Handles btnSetSystemTime.Click
        Dim s As String

        ' Rejects a day past the month's end before anything is disabled; for example, day 30 in
        ' month 2 of 2024 fails because that month has 29 days.
        If numDay.Value > Date.DaysInMonth(CInt(numYear.Value), CInt(numMonth.Value)) Then
            MessageBox.Show("The selected day does not exist in the selected month.")
            Exit Sub
        End If

        controlEnableChange(False)

        ' Builds a 14-digit year-month-day-hour-minute-second string, so 2024-03-05 07:08:09
        ' becomes "20240305070809".
        s = String.Format("{0:0000}{1:00}{2:00}{3:00}{4:00}{5:00}", numYear.Value, numMonth.Value, numDay.Value, numHour.Value, numMinute.Value, numSecond.Value)
        Call PRINTER_CNTRL_SET_SYS_TIME(s)

        controlEnableChange(True)
    End Sub

    Private Sub getSystemTimeData()
        Dim tempDateTime As DateTime

        ' The zone choice only affects this read; the set path sends the fields without
        ' conversion.
        If rbSelUTC.Checked = True Then
            tempDateTime = Date.UtcNow
        Else
            tempDateTime = Date.Now
        End If

        numYear.Value = tempDateTime.Year
        numMonth.Value = tempDateTime.Month
        numDay.Value = tempDateTime.Day
        numHour.Value = tempDateTime.Hour
        numMinute.Value = tempDateTime.Minute
        numSecond.Value = tempDateTime.Second
    End Sub

    Private Sub controlEnableChange(booleanValue As Boolean)
        btnGetSytemTime.Enabled = booleanValue
        btnSetSystemTime.Enabled = booleanValue
        rbSelUTC.Enabled = booleanValue
        rbSelLocalTime.Enabled = booleanValue
        numYear.Enabled = booleanValue
        numMonth.Enabled = booleanValue
        numDay.Enabled = booleanValue
        numHour.Enabled = booleanValue
        numMinute.Enabled = booleanValue
        numSecond.Enabled = booleanValue
    End Sub
End Class
