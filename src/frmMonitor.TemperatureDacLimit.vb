' Reads device registers through ReadRegister and writes their values into this form's labels:
' three temperatures converted by m_TemperatureTh, the three ADJ DAC settings as voltages, the DAC
' on/off bits and slopes, and the limit mode and PWM levels. Each Update method reads its
' registers fresh and sets only its own labels, so they can be called in any order.
' UpdateLimitSetting and UpdateLimit both read register &H36.
Partial Public Class frmMonitor
    Inherits System.Windows.Forms.Form

#Region "Update"
    Private Sub UpdateTemperature()
        Dim data As Byte

        data = ReadRegister(&HD)                                ' Max Temperature
        lblMaxTempAdc.Text = String.Format("( ADC値: {0,3} )", data)
        ' The raw ADC byte is shown next to the converted temperature, right-aligned to width 6
        ' with one decimal.
        lblMaxTemp.Text = String.Format("{0,6:F1}℃", m_TemperatureTh.TemperatureFromTh(data))

        data = ReadRegister(&HC)                                ' Min Temperature
        lblMinTempAdc.Text = String.Format("( ADC値: {0,3} )", data)
        lblMinTemp.Text = String.Format("{0,6:F1}℃", m_TemperatureTh.TemperatureFromTh(data))

        data = ReadRegister(&HB)                                ' Average Temperature
        lblAveTempAdc.Text = String.Format("( ADC値: {0,3} )", data)
        lblAveTemp.Text = String.Format("{0,6:F1}℃", m_TemperatureTh.TemperatureFromTh(data))
    End Sub

    Private Sub UpdateDac()
        Dim data As Byte

        data = ReadRegister(&H44)                               ' ADJ_R
        lblAdjADC_R.Text = String.Format("( 設定値: {0,3} )", data)
        ' The byte is scaled linearly onto 0–3.3 V, so 128 gives 128/255*3.3 = 1.6565, shown as
        ' "1.66V".
        lblAdjVolt_R.Text = String.Format("{0,4:F2}V", data / 255 * 3.3)

        data = ReadRegister(&H45)                               ' ADJ_G
        lblAdjADC_G.Text = String.Format("( 設定値: {0,3} )", data)
        lblAdjVolt_G.Text = String.Format("{0,4:F2}V", data / 255 * 3.3)

        data = ReadRegister(&H46)                               ' ADJ_B
        lblAdjADC_B.Text = String.Format("( 設定値: {0,3} )", data)
        lblAdjVolt_B.Text = String.Format("{0,4:F2}V", data / 255 * 3.3)
    End Sub

    Private Sub UpdateDacSetting()
        Dim data As Byte

        ' DAC ON/OFF
        data = CByte(ReadRegister(&H4A) And &H7)
        ' Colors are set again on every call, before the ON/OFF text, so each label keeps its
        ' channel color.
        lblDacAdjust_R.ForeColor = Color.Red
        lblDacAdjust_G.ForeColor = Color.Green
        lblDacAdjust_B.ForeColor = Color.Blue
        lblDacSlope_R.ForeColor = Color.Red
        lblDacSlope_G.ForeColor = Color.Green
        lblDacSlope_B.ForeColor = Color.Blue

        ' Only bits 0–2 survive the &H7 mask, one bit per channel; for example, 5 sets R and B to
        ' ON and G to OFF.
        If (data And &H1) <> 0 Then                             ' DAC_ADJ_R
            lblDacAdjust_R.Text = "ON"
        Else
            lblDacAdjust_R.Text = "OFF"
        End If
        If (data And &H2) <> 0 Then                             ' DAC_ADJ_G
            lblDacAdjust_G.Text = "ON"
        Else
            lblDacAdjust_G.Text = "OFF"
        End If
        If (data And &H4) <> 0 Then                             ' DAC_ADJ_B
            lblDacAdjust_B.Text = "ON"
        Else
            lblDacAdjust_B.Text = "OFF"
        End If

        ' DAC傾き
        data = ReadRegister(&H4B)                               ' DAC_ADJ_SLOPE_R
        ' The slope byte is shown negated, so 10 displays as "-10"; the product is an Integer, so
        ' 255 gives "-255" without overflow.
        lblDacSlope_R.Text = CStr(-1 * data)
        data = ReadRegister(&H4C)                               ' DAC_ADJ_SLOPE_G
        lblDacSlope_G.Text = CStr(-1 * data)
        data = ReadRegister(&H4D)                               ' DAC_ADJ_SLOPE_B
        lblDacSlope_B.Text = CStr(-1 * data)
    End Sub

    Private Sub UpdateLimitSetting()
        Dim data As Byte

        data = ReadRegister(&H35)                               ' LMT_OPERATION
        ' Bit 7 only changes the ON label text; both 0 and &H80 show OFF, and any other value
        ' shows "??" in black.
        Select Case data
            Case 0
                lblLimitFunction.Text = "OFF"
                lblLimitFunction.ForeColor = Color.Blue
            Case 1
                lblLimitFunction.Text = "ON (輝度優先)"
                lblLimitFunction.ForeColor = Color.Red
            Case &H80
                lblLimitFunction.Text = "OFF"
                lblLimitFunction.ForeColor = Color.Blue
            Case &H81
                lblLimitFunction.Text = "ON (電力優先)"
                lblLimitFunction.ForeColor = Color.Red
            Case Else
                lblLimitFunction.Text = "??"
                lblLimitFunction.ForeColor = Color.Black
        End Select

        data = ReadRegister(&H36)                               ' LMT_PWM
        ' Byte*16 is evaluated as Integer, so the level spans 15 to 4095; a byte of 0 gives 15, or
        ' 15/4095 = 0.37%.
        lblLimitL.Text = String.Format("{0,3}", data * 16 + 15)
        lblLimitLPercent.Text = String.Format("{0:F2}%", (data * 16 + 15) / 4095 * 100)
    End Sub

    Private Sub UpdateLimit()
        Dim ratio As Double
        Dim data As Byte
        Dim pre As Byte

        pre = ReadRegister(&H33)                                ' LMT_PRE
        lblLimitBefore.Text = String.Format("{0,3}", pre * 16 + 15)

        data = ReadRegister(&H36)                               ' LMT_PWM
        ' The denominator is at least 15, so it is never zero; for example, pre=100 (1615) and
        ' data=50 (815) give 50.46%. Ratios above 1 are capped at 100%.
        ratio = (data * 16 + 15) / (pre * 16 + 15)
        If ratio > 1 Then ratio = 1
        lblLimitAfterPercent.Text = String.Format("{0:F2}%", ratio * 100)

        data = ReadRegister(&H34)                               ' LMT_FP
        lblLimitAfter.Text = String.Format("{0,3}", data * 16 + 15)
        ' The LMT_FP level is shown as a share of the 4095 full scale, in the same way as the
        ' LMT_PWM setting.
        lblOnRatio.Text = String.Format("{0:F2}%", (data * 16 + 15) / 4095 * 100)

    End Sub


#End Region

End Class
