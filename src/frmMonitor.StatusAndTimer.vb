' Reads a device's registers and shows them on the monitor form. Each Update method reads
' registers through ReadRegister, masks out bit fields and writes text and a colour to labels. The
' methods are grouped under UpdateSetting and UpdateReading, and each group opens the terminal
' port, runs its methods and closes the port even on error. Timer1_Tick runs both groups based on
' two flags: m_IsUpdateSetting, set by the button or a failed load and cleared after a good read,
' and m_isUpdateReading, toggled by the check box. A failed register read throws, which ends the
' current group and is shown in lblStatus or a message box.
Partial Public Class frmMonitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decodes register 57, where bit 0 is the on/off flag and bits 3 to 7 hold a five-bit step
    ''' that is scaled to a value from 0 to 4095.
    ''' </summary>
    Private Sub UpdateFreqSetting()
        Dim freq As Integer
        Dim fre_funcOnOff As Byte = ReadRegister(57) And &H1
        Dim dac As Byte
        Select Case fre_funcOnOff
            Case 0 'OFF
                lblFreqFunction.Text = "OFF"
                lblFreqFunction.ForeColor = Color.Blue
            Case 1 'ON
                lblFreqFunction.Text = "ON"
                lblFreqFunction.ForeColor = Color.Red
            Case Else
                lblFreqFunction.Text = "??"
                lblFreqFunction.ForeColor = Color.Black
        End Select
        ' Masking with &HF8 leaves a multiple of 8, so the division is exact and gives 0 to 31; a
        ' register value of &H50 gives step 10, and freq becomes 1320.
        dac = (ReadRegister(57) And &HF8) / 8
        Select Case dac
            Case 0 '最小
                freq = 0
            ' Step 31 is pinned to 4095 instead of 31 * 132 = 4092.
            Case 31 '最大
                freq = 4095
            Case Else
                freq = dac * 132
        End Select
        ' Width 3 right-aligns shorter values, and four-digit values such as 1320 simply print
        ' wider.
        lblFreqF.Text = String.Format("{0,3}", freq)
    End Sub


    ''' <summary>
    ''' Bits 0 and 1 of register 57 pick one of four labels; bit 0 is the same bit that
    ''' UpdateFreqSetting shows as on/off.
    ''' </summary>
    Private Sub UpdateFreq()
        Dim freq As Byte
        Dim strFreq As String = ""
        freq = ReadRegister(57)
        Select Case freq And 3
            Case 0 '120Hz
                strFreq = "120Hz"
            Case 1 '240Hz
                strFreq = "240Hz"
            Case 2 '360Hz
                strFreq = "360Hz"
            Case 3 '480Hz
                strFreq = "480Hz"
        End Select
        lblBlFreq.Text = strFreq
    End Sub
    ''' <summary>
    ''' Bits 4, 5 and 6 of register 1 each drive one label, with a set bit shown as OFF and a clear
    ''' bit shown as ON.
    ''' </summary>
    Private Sub UpdateAdjustSetting()
        Dim adj As Byte
        adj = ReadRegister(1)
        If (adj And 16) Then 'bit4
            lblAdjWhite.Text = "OFF"
            lblAdjWhite.ForeColor = Color.Blue
        Else
            lblAdjWhite.Text = "ON"
            lblAdjWhite.ForeColor = Color.Red
        End If
        If (adj And 32) Then 'bit5
            lblAdjTemp.Text = "OFF"
            lblAdjTemp.ForeColor = Color.Blue
        Else
            lblAdjTemp.Text = "ON"
            lblAdjTemp.ForeColor = Color.Red
        End If
        If (adj And 64) Then 'bit6
            lblAdjLumi.Text = "OFF"
            lblAdjLumi.ForeColor = Color.Blue
        Else
            lblAdjLumi.Text = "ON"
            lblAdjLumi.ForeColor = Color.Red
        End If

    End Sub

    Private Sub UpdateBsfSetting()
        Dim ctrlByPat As Byte
        Dim pat As Byte
        Dim patX As Byte
        Dim patY As Byte

        ' Register 60 is read four times, once per field, and the fields are left unshifted, so
        ' the cases below compare against masked values: 0 to 3 for bits 0-1, multiples of 4 for
        ' bits 2-3, multiples of 16 for bits 4-5 and multiples of 64 for bits 6-7.
        ctrlByPat = (ReadRegister(60) And &H3)
        pat = (ReadRegister(60) And &HC)
        patY = (ReadRegister(60) And &H30)
        patX = (ReadRegister(60) And &HC0)

        ' BSF パターンx
        Select Case ctrlByPat
            Case 0
                lblBsfPatX.Text = "OFF"
                lblBsfPatX.ForeColor = Color.Blue
            Case 1
                lblBsfPatX.Text = "A"
                lblBsfPatX.ForeColor = Color.Red
            Case 2
                lblBsfPatX.Text = "B"
                lblBsfPatX.ForeColor = Color.Red
            Case 3
                lblBsfPatX.Text = "C"
                lblBsfPatX.ForeColor = Color.Red
            Case Else
                lblBsfPatX.Text = "??"
                lblBsfPatX.ForeColor = Color.Black
        End Select

        ' BSF パターンy
        Select Case pat
            Case 0
                lblBsfPatY.Text = "OFF"
                lblBsfPatY.ForeColor = Color.Blue
            Case 4
                lblBsfPatY.Text = "A"
                lblBsfPatY.ForeColor = Color.Red
            Case 8
                lblBsfPatY.Text = "B"
                lblBsfPatY.ForeColor = Color.Red
            Case 12
                lblBsfPatY.Text = "C"
                lblBsfPatY.ForeColor = Color.Red
            Case Else
                lblBsfPatY.Text = "??"
                lblBsfPatY.ForeColor = Color.Black
        End Select

        ' BSF ラインステップ数
        Select Case patY
            Case 0 '1
                lblBSFStep.Text = "1"
                lblBSFStep.ForeColor = Color.Blue
            Case 16 '4
                lblBSFStep.Text = "4"
                lblBSFStep.ForeColor = Color.Red
            Case 32 '16
                lblBSFStep.Text = "16"
                lblBSFStep.ForeColor = Color.Red
            Case 48 '255
                lblBSFStep.Text = "255"
                lblBSFStep.ForeColor = Color.Red
            Case Else
                lblBSFStep.Text = "??"
                lblBSFStep.ForeColor = Color.Black
        End Select

        ' BSF ライン間隔
        Select Case patX
            Case 0 '1
                lblBSFItvl.Text = "1"
                lblBSFItvl.ForeColor = Color.Blue
            Case 64 '2
                lblBSFItvl.Text = "2"
                lblBSFItvl.ForeColor = Color.Red
            Case 128 '8
                lblBSFItvl.Text = "8"
                lblBSFItvl.ForeColor = Color.Red
            Case 192 '16
                lblBSFItvl.Text = "16"
                lblBSFItvl.ForeColor = Color.Red
            Case Else
                lblBSFItvl.Text = "??"
                lblBSFItvl.ForeColor = Color.Black
        End Select

    End Sub
    ''' <summary>
    ''' Register 15 holds one error bit per label, bits 1 to 5 and bit 7, and bits 0 and 6 are not
    ''' shown; a nonzero And result converts to True.
    ''' </summary>
    Private Sub UpdateErrStatus()
        Dim errStatus As Byte
        errStatus = ReadRegister(15)
        If errStatus And 2 Then 'bit1=1(Error)
            lblErrLEDOpen.Text = "Error"
            lblErrLEDOpen.ForeColor = Color.Red
        Else 'bit1=0(OK)
            lblErrLEDOpen.Text = "OK"
            lblErrLEDOpen.ForeColor = Color.Green
        End If
        If errStatus And 4 Then 'bit2=1(Error)
            lblErrTHInit.Text = "Error"
            lblErrTHInit.ForeColor = Color.Red
        Else 'bit2=0(OK)
            lblErrTHInit.Text = "OK"
            lblErrTHInit.ForeColor = Color.Green
        End If
        If errStatus And 8 Then 'bit3=1(Error)
            lblErrSPI.Text = "Error"
            lblErrSPI.ForeColor = Color.Red
        Else 'bit3=0(OK)
            lblErrSPI.Text = "OK"
            lblErrSPI.ForeColor = Color.Green
        End If
        If errStatus And 16 Then 'bit4=1(Error)
            lblErrTHSD.Text = "Error"
            lblErrTHSD.ForeColor = Color.Red
        Else 'bit4=0(OK)
            lblErrTHSD.Text = "OK"
            lblErrTHSD.ForeColor = Color.Green
        End If
        If errStatus And 32 Then 'bit5=1(Error)
            lblErrV033.Text = "Error"
            lblErrV033.ForeColor = Color.Red
        Else 'bit5=0(OK)
            lblErrV033.Text = "OK"
            lblErrV033.ForeColor = Color.Green
        End If
        If errStatus And 128 Then 'bit7=1(Error)
            lblErrVLED.Text = "Error"
            lblErrVLED.ForeColor = Color.Red
        Else 'bit7=0(OK)
            lblErrVLED.Text = "OK"
            lblErrVLED.ForeColor = Color.Green
        End If
    End Sub
    Private Sub UpdateSpiStatus()
        Dim y As Byte
        Dim z As Byte
        Dim x As Byte
        Dim area As Byte
        Dim masterStatus As Byte

        ' The two counts come from the low bits of registers 61 and 62 and are shown plus one, so
        ' a field value of 0 displays as 1 and the five-bit maximum 31 displays as 32.
        y = (ReadRegister(61) And &H1F)
        z = ReadRegister(62) And &HF
        ' area and masterStatus keep the whole bytes for the flag tests below; bit 6 of register
        ' 61 is inverted, so a set bit shows OFF.
        area = ReadRegister(61)
        masterStatus = ReadRegister(62)
        x = ReadRegister(47)

        ' With implicit conversion the number itself becomes the format string, and since it has
        ' no braces it prints as plain decimal.
        lblLEDx.Text = String.Format(y + 1)
        lblLEDx.ForeColor = Color.Black

        lblLEDy.Text = String.Format(z + 1)
        lblLEDy.ForeColor = Color.Black

        If area And 64 Then
            lblAreaFunc.Text = "OFF"
            lblAreaFunc.ForeColor = Color.Blue
        Else
            lblAreaFunc.Text = "ON"
            lblAreaFunc.ForeColor = Color.Red
        End If

        ' Bits 5, 6 and 7 of register 62 drive three labels: bit 5 set means Error, and bits 6 and
        ' 7 set mean Reverse.
        If masterStatus And 32 Then
            lblErrSPIMaster.Text = "Error"
            lblErrSPIMaster.ForeColor = Color.Red
        Else
            lblErrSPIMaster.Text = "OK"
            lblErrSPIMaster.ForeColor = Color.Green
        End If

        If masterStatus And 64 Then
            lblLR.Text = "Reverse"
            lblLR.ForeColor = Color.Red
        Else
            lblLR.Text = "Nomal"
            lblLR.ForeColor = Color.Blue
        End If

        If masterStatus And 128 Then
            lblUD.Text = "Reverse"
            lblUD.ForeColor = Color.Red
        Else
            lblUD.Text = "Nomal"
            lblUD.ForeColor = Color.Blue
        End If

        ' Register 47 is shown as its raw byte value.
        lblMtoLT.Text = String.Format(x)
        lblMtoLT.ForeColor = Color.Black
    End Sub
    Private Sub UpdateVersion()
        ' Register 63 packs three fields in bits 6-7, bits 2-5 and bits 0-1; for &H5B the masks
        ' give 64/64 = 1, 24/4 = 6 and 3, which is shown as ver.1.6.3.
        Dim mar As Byte
        Dim mir As Byte
        Dim rel As Byte
        ' The second version uses registers 64, 65 and 66 as whole bytes, one per field.
        Dim mar_smc As Byte
        Dim mir_smc As Byte
        Dim rel_smc As Byte

        ' Get FPGAi ver.
        mar = (ReadRegister(63) And &HC0) / 64
        mir = (ReadRegister(63) And &H3C) / 4
        rel = (ReadRegister(63) And &H3)

        'Get SMC ver.
        mar_smc = ReadRegister(64)
        mir_smc = ReadRegister(65)
        rel_smc = ReadRegister(66)

        'FPGA ver.
        lblverFPGA.Text = String.Format("ver.{0}.{1}.{2}", mar, mir, rel)
        lblverFPGA.ForeColor = Color.Brown

        'SMC ver.
        lblverSMC.Text = String.Format("ver.{0}.{1}.{2}", mar_smc, mir_smc, rel_smc)
        lblverSMC.ForeColor = Color.Brown

    End Sub
    ''' <summary>
    ''' Bit 6 of register 0 selects which of the two fixed type names is shown.
    ''' </summary>
    Private Sub UpdateLedType()
        Dim uType As Byte
        uType = ReadRegister(0)
        If uType And 64 Then
            lblLEDType.Text = "OSRAM"
            lblLEDType.ForeColor = Color.Blue
        Else
            lblLEDType.Text = "CITIZEN"
            lblLEDType.ForeColor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' Estimates total LED power. For each colour, a duty from registers 8 to 10 times a shared
    ''' on-ratio from registers 51 and 54 gives the on fraction, and a piecewise-linear map of the
    ''' DC registers gives a current in mA. These are then weighted by the voltages and LED counts
    ''' the user enters.
    ''' </summary>
    Private Sub UpdatePower()
        Dim vdacR As Byte
        Dim vdacG As Byte
        Dim vdacB As Byte
        Dim iveR As Byte
        Dim iveG As Byte
        Dim iveB As Byte
        Dim dutyR As Double
        Dim dutyG As Double
        Dim dutyB As Double
        Dim iLedR As Double
        Dim iLedG As Double
        Dim iLedB As Double
        Dim pwmTdMax As Byte
        Dim pwmTd As Byte
        Dim onRatio As Double
        Dim onRatioR As Double
        Dim onRatioG As Double
        Dim onRatioB As Double

        vdacR = ReadRegister(8)
        vdacG = ReadRegister(9)
        vdacB = ReadRegister(10)
        iveR = ReadRegister(clsRegister.Addr_DC_R)
        iveG = ReadRegister(clsRegister.Addr_DC_G)
        iveB = ReadRegister(clsRegister.Addr_DC_B)

        ' Each 8-bit value is widened to 12 bits by appending 15, so 255 gives 4095/4095 = 1.0 and
        ' 128 gives 2063/4095 ≈ 0.504.
        dutyR = ((vdacR * 16 + 15) / 4095)
        dutyG = ((vdacG * 16 + 15) / 4095)
        dutyB = ((vdacB * 16 + 15) / 4095)

        ' Without this, a register value of 0 would still give 15/4095 ≈ 0.0037 instead of zero.
        If vdacR = 0 Then
            dutyR = 0
        End If
        If vdacG = 0 Then
            dutyG = 0
        End If
        If vdacB = 0 Then
            dutyB = 0
        End If

        ' The two straight lines meet near 128: 127 gives 0.1067*127 + 4.536 ≈ 18.09 mA and 128
        ' gives 0.4267*128 - 36.457 ≈ 18.16 mA, while 0 gives 4.536 mA and 255 about 72.35 mA.
        If iveR >= 128 Then
            iLedR = 0.4267 * iveR - 36.457
        Else
            iLedR = 0.1067 * iveR + 4.536
        End If

        If iveG >= 128 Then
            iLedG = 0.4267 * iveG - 36.457
        Else
            iLedG = 0.1067 * iveG + 4.536
        End If

        If iveB >= 128 Then
            iLedB = 0.4267 * iveB - 36.457
        Else
            iLedB = 0.1067 * iveB + 4.536
        End If

        lblIledR.Text = String.Format("{0:F2}(mA)", iLedR)
        lblIledG.Text = String.Format("{0:F2}(mA)", iLedG)
        lblIledB.Text = String.Format("{0:F2}(mA)", iLedB)

        pwmTdMax = ReadRegister(51)
        pwmTd = ReadRegister(54)
        ' Both registers get the same 15 appended, so the denominator is at least 15 and never
        ' zero, and equal register values give 1.
        onRatio = (pwmTd * 16 + 15) / (pwmTdMax * 16 + 15)

        ' A value in register 54 above the one in register 51 would give more than 100%, so the
        ' ratio is capped.
        If onRatio > 1 Then
            onRatio = 1
        End If
        onRatioR = dutyR * onRatio
        onRatioG = dutyG * onRatio
        onRatioB = dutyB * onRatio
        lblOnRatioR.Text = String.Format("{0:F2}%", onRatioR * 100)
        lblOnRatioG.Text = String.Format("{0:F2}%", onRatioG * 100)
        lblOnRatioB.Text = String.Format("{0:F2}%", onRatioB * 100)

        ' Each term is volts times on fraction times mA over 1000, which is watts per LED; the
        ' terms are summed over the colours and multiplied by the LED grid size, so 3 V at 0.5 and
        ' 20 mA adds 0.03 W per LED.
        lblPower.Text = String.Format("{0:F3}(W)", ((nudVR.Value * onRatioR * iLedR / 1000) + (nudVG.Value * onRatioG * iLedG / 1000) + (nudVB.Value * onRatioB * iLedB / 1000)) * nudLEDx.Value * nudLEDy.Value)

    End Sub
    ''' <summary>
    ''' Opens the port once so that every read in the group runs while it is open; the first read
    ''' that fails skips the remaining methods.
    ''' </summary>
    Private Sub UpdateSetting()
        Try
            frmTerminal.PortOpen()

            UpdateDacSetting()
            UpdateLimitSetting()
            UpdateFreqSetting()
            UpdateAdjustSetting()
            UpdateBsfSetting()
            UpdateVersion()
            UpdateLedType()

        Catch ex As Exception
            Throw ex
        Finally
            ' Errors from closing are swallowed so they cannot replace the exception that ended
            ' the group.
            Try
                frmTerminal.PortClose()
            Catch ex As Exception
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same open, run and close pattern as UpdateSetting, used for the values polled on each tick
    ''' while reading is on.
    ''' </summary>
    Private Sub UpdateReading()
        Try
            frmTerminal.PortOpen()

            UpdateTemperature()
            UpdateDac()
            UpdateLimit()
            UpdateFreq()
            UpdateErrStatus()
            UpdateSpiStatus()
            UpdatePower()
        Catch ex As Exception
            Throw ex
        Finally
            Try
                frmTerminal.PortClose()
            Catch ex As Exception

            End Try
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' A refresh takes longer than the interval and lets messages run while it waits, so the
        ' timer is held until it ends; otherwise a nested tick closes the port under it.
        Timer1.Enabled = False
        Try
            lblStatus.Text = ""
            ' The flag is cleared only after UpdateSetting returns, so a failed read leaves it set
            ' and the settings are retried on the next tick.
            If m_IsUpdateSetting Then
                UpdateSetting()
                m_IsUpdateSetting = False
            End If
            If m_isUpdateReading Then
                UpdateReading()
            End If
        Catch ex As Exception
            ' The message, such as the one ReadRegister throws, stays visible until the next tick
            ' clears it.
            lblStatus.Text = ex.Message
        End Try
        ' Re-enabled after the catch so that a failing device does not stop polling.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Sends the two-byte register command with the address in the second byte and returns the
    ''' first byte of the reply; when SendCommandAndCheckSize reports failure it throws instead,
    ''' which ends whichever Update group is running.
    ''' </summary>
    Private Function ReadRegister(ByVal address As Byte) As Byte
        '通信コマンドの準備
        Dim txData() As Byte = {clsCommand.COM_REGISTER, 0}
        Dim rxData As Object = Nothing
        txData(1) = address
        If m_Command.SendCommandAndCheckSize(txData, rxData, 1, 200, 3) Then
            ReadRegister = rxData(0)
        Else
            Throw New Exception("通信ができません")
        End If
    End Function

    ''' <summary>
    ''' Only the polling flag and the caption change here, and the next Timer1 tick picks up the
    ''' flag.
    ''' </summary>
    Private Sub chkStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStart.CheckedChanged
        Dim chk As CheckBox = DirectCast(sender, CheckBox)
        If chk.Checked Then
            m_isUpdateReading = True
            chk.Text = "停止"
        Else
            m_isUpdateReading = False
            chk.Text = "開始"
        End If
    End Sub

    ''' <summary>
    ''' Requests a settings refresh on the next tick instead of reading here; if polling is on too,
    ''' the settings are read first in that tick.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        m_IsUpdateSetting = True
    End Sub

    ''' <summary>
    ''' Settings are read before the timer is enabled. If this read throws, the timer still starts
    ''' and retries it on the next tick.
    ''' </summary>
    Private Sub frmMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            UpdateSetting()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            m_IsUpdateSetting = True
        End Try
        ' This is where the timer is first started, and from then on Timer1_Tick turns it off and
        ' back on around each refresh.
        Me.Timer1.Enabled = True
    End Sub
End Class
