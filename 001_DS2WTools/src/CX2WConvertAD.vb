''' <summary>
''' Converts the printer's raw 10-bit AD counts (0-1023) into the units the tool shows: °C from
''' the 10 kΩ NTC thermistors (B 3435, 10 kΩ pull-up), volts from the 5 V and 3.3 V sensor lines
''' and the head supply (1:6 divider), and %RH from the humidity sensor, corrected for temperature.
''' A count of 512 reads 25 °C or 2.50 V; 818 on the head line reads 24 V.
''' </summary>
Module CX2WConvertAD
    Private Const AD_FULL As Double = 1023
    Private Const THERMISTOR_B As Double = 3435
    Private Const KELVIN As Double = 273.15
    Private Const HEAD_DIVIDER As Double = 6

    Public Function ConvTemperature(ByVal ad As Integer) As Single
        Dim count As Double = Math.Min(Math.Max(ad, 1), AD_FULL - 1)
        ' Thermistor against the pull-up: R / R25 = count / (full - count).
        Dim ratio As Double = count / (AD_FULL - count)
        Return CSng(1 / (1 / (25 + KELVIN) + Math.Log(ratio) / THERMISTOR_B) - KELVIN)
    End Function

    Public Function ConvVoltage50(ByVal ad As Integer) As Single
        Return CSng(ad * 5.0 / AD_FULL)
    End Function

    Public Function ConvVoltage33(ByVal ad As Integer) As Single
        Return CSng(ad * 3.3 / AD_FULL)
    End Function

    Public Function ConvHeadVoltage(ByVal ad As Integer) As Single
        Return CSng(ad * 5.0 / AD_FULL * HEAD_DIVIDER)
    End Function

    ''' <summary>The head voltage from its count given as a number or as the sensor reply's digits.</summary>
    Public Function ConvHeadVoltageCV(ByVal ad As Object) As Single
        Return ConvHeadVoltage(CInt(Val(CStr(ad))))
    End Function

    ''' <summary>
    ''' %RH (0-100, whole) from the humidity count and the temperature count beside the sensor:
    ''' the sensor gives 0.16 + 0.0062 x RH of its 5 V supply, less 0.216 % per °C above 0.
    ''' </summary>
    Public Function ConvHumidity(ByVal humidityAd As Integer, ByVal temperatureAd As Integer) As Single
        Dim sensorRH As Double = (humidityAd / AD_FULL - 0.16) / 0.0062
        Dim rh As Double = sensorRH / (1.0546 - 0.00216 * ConvTemperature(temperatureAd))
        Return CSng(Math.Round(Math.Min(Math.Max(rh, 0), 100)))
    End Function

    Public Function CW_ConvHumidity(ByVal humidityAd As Integer, ByVal temperatureAd As Integer) As Single
        Return ConvHumidity(humidityAd, temperatureAd)
    End Function
End Module
