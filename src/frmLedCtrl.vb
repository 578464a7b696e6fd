''' <summary>
''' Windows form that turns its checkboxes, radio buttons, text boxes and numeric controls into
''' single-byte register writes for an LED driver, all sent through one shared clsCommand instance.
''' Each write is a three-byte command (COM_REGISTER, register address, value), and the helper
''' methods pack several controls into one value byte with bit masks. Both buttons bracket their
''' writes with frmTerminal.PortOpen and PortClose and disable themselves while they run. The update
''' button first converts the current-control values into IledR/G/B through CalDCValue, then writes
''' those fields, the gray-scale values and the feature registers in a fixed order that ends with
''' the test pattern. A failure inside a helper is shown in a message box there and does not stop
''' the sequence, while a conversion error raised in the handler itself aborts the remaining writes.
''' </summary>
Public Class frmLedCtrl
    ''' <summary>
    ''' Every send in this form, helpers and ReadRegister alike, goes through this single instance.
    ''' </summary>
    Private m_Command As clsCommand = New clsCommand()

    ''' <summary>
    ''' Default gray-scale values put into the GS text boxes on load; btnLEDUpdate_Click later
    ''' multiplies them by 8, so 4096 becomes 0x8000.
    ''' </summary>
    Private Const DEFAULT_GS_R As Integer = 4096
    Private Const DEFAULT_GS_G As Integer = 4096
    Private Const DEFAULT_GS_B As Integer = 4096

    ''' <summary>
    ''' Current register bytes filled by CalDCValue and read only by btnLEDUpdate_Click, so
    ''' CalDCValue must run before they are sent.
    ''' </summary>
    Private IledR As Byte = 0
    Private IledG As Byte = 0
    Private IledB As Byte = 0

    ''' <summary>
    ''' FormLoad時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmLedCtrl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' RGB点灯
        cbxR.Checked = True
        cbxG.Checked = True
        cbxB.Checked = True
        cbxPwmFFF.Checked = False
        cbxBlueCorr.Checked = False
        cbxFreqSw.Checked = False
        cbxBSFmode.Checked = True
        cbxPLCM.Checked = True

        ' A3C制御
        rbnA3C.Checked = True

        ' 輝度傾斜 OFF
        rbnXBsfOff.Checked = True
        rbnYBsfOff.Checked = True

        ' 補正機能 OFF
        rbnWbOff.Checked = True
        rbnThfbOff.Checked = True
        rbnPdfbOff.Checked = True

        ' 屋内/屋外切換 → 屋内
        rbnFreq120Hz.Checked = True

        ' GS 初期値設定
        tbxGsR.Text = String.Format("{0,0}", DEFAULT_GS_R)
        tbxGsG.Text = String.Format("{0,0}", DEFAULT_GS_G)
        tbxGsB.Text = String.Format("{0,0}", DEFAULT_GS_B)

        ' Alignment width 0 adds no padding, so &H80 appears as plain "128". That matters because
        ' the update handler parses these boxes back with CInt and CByte.
        tbxLimitThsd.Text = String.Format("{0,0}", &H80)
        tbxFreqThsd.Text = String.Format("{0,0}", &H0)

        tbxLHDRamp.Text = String.Format("{0,0}", &H0)
        tbxLHDRth.Text = String.Format("{0,0}", &H0)
        tbxBSFItvl.Text = String.Format("{0,0}", &H0)
        tbxBSFStep.Text = String.Format("{0,0}", &H3)

        ' With 70, CalDCValue computes (70 + 47.074) / 0.551 ≈ 212.5, and the byte sent is 212.
        nudDcR.Value = 70
        nudDcG.Value = 70
        nudDcB.Value = 70

        ' Positions are 1-based here; the update handler subtracts 1 before writing registers &H30
        ' and &H31.
        nudPosX.Value = 1
        nudPosY.Value = 1
    End Sub

    ''' <summary>
    ''' 補正機能設定コマンド送信
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SendLedCorCommand()
        Dim readData As Object
        Dim sendData As Byte()
        Try
            ReDim sendData(2)
            readData = Nothing

            sendData(0) = clsCommand.COM_REGISTER
            sendData(1) = &H1
            ' CByte(True) is 255 and CByte(False) is 0, so each And keeps one bit only when its
            ' control is checked. For example, all four checked gives 0x04 Or 0x10 Or 0x20 Or 0x40
            ' = 0x74.
            sendData(2) = (CByte(cbxBlueCorr.Checked) And &H4) _
                Or (CByte(rbnWbOff.Checked) And &H10) _
                Or (CByte(rbnThfbOff.Checked) And &H20) _
                Or (CByte(rbnPdfbOff.Checked) And &H40)


            ' The exception is caught just below and shown, so the caller goes on with its next
            ' write after a failed send.
            If Not m_Command.SendCommandAndCheckSize(sendData, readData, 1, 200, 3) Then
                ' Readデータの取得に失敗した場合
                Throw New Exception("データを取得できません")
            End If

        Catch ex As Exception
            ' エラーメッセージの表示
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' テストパターン設定コマンド送信
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SendLedPatCommand()
        Dim readData As Object
        Dim sendData As Byte()
        Dim TyPatMode As Byte
        Dim TyPatArea As Byte
        Try
            ReDim sendData(2)
            readData = Nothing

            TyPatMode = 0
            TyPatArea = 0
            ' Mode goes in bits 0–1 and area in bits 5–7. rbnAllArea, rbnSetArea, rbnSetUnit and
            ' rbnFSD all use mode 1 and differ only in area; if no button is checked, the byte
            ' falls back to mode 0.
            If rbnA3C.Checked Then
                TyPatMode = &H0
                TyPatArea = &H0
            ElseIf rbnAllArea.Checked Then
                TyPatMode = &H1
                TyPatArea = &H0
            ElseIf rbnOneArea.Checked Then
                TyPatMode = &H2
                TyPatArea = &H0
            ElseIf rbnSetArea.Checked Then
                TyPatMode = &H1
                TyPatArea = &H40
            ElseIf rbnSetUnit.Checked Then
                TyPatMode = &H1
                TyPatArea = &H80
            ElseIf rbnFSD.Checked Then
                TyPatMode = &H1
                TyPatArea = &HA0
            Else
                TyPatMode = &H0
                TyPatArea = &H0
            End If

            sendData(0) = clsCommand.COM_REGISTER
            sendData(1) = &H2
            ' Example: rbnSetUnit with R, G and B checked gives 0x01 Or 0x80 Or 0x04 Or 0x08 Or
            ' 0x10 = 0x9D. With rbnFSD instead it gives 0xBD.
            sendData(2) = (TyPatMode And &H3) _
                Or (TyPatArea And &HE0) _
                Or ((CByte(cbxR.Checked)) And &H4) _
                Or ((CByte(cbxG.Checked)) And &H8) _
                Or ((CByte(cbxB.Checked)) And &H10)


            If Not m_Command.SendCommandAndCheckSize(sendData, readData, 1, 200, 3) Then
                ' Readデータの取得に失敗した場合
                Throw New Exception("データを取得できません")
            End If

        Catch ex As Exception
            ' エラーメッセージの表示
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub


    Private Sub SendFreqSwCommand()
        Dim readData As Object
        Dim sendData As Byte()
        Dim wk As Byte
        Try
            ReDim sendData(2)
            readData = Nothing

            wk = 0
            ' 120 Hz, or no button checked, leaves bits 0–1 at 0; 480 Hz sets both bits.
            If rbnFreq120Hz.Checked Then
                wk = &H0
            ElseIf rbnFreq480Hz.Checked Then
                wk = &H3
            Else
                wk = &H0
            End If

            sendData(0) = clsCommand.COM_REGISTER
            sendData(1) = &H39
            ' The threshold is shifted into bits 3–7, so only its low five bits survive. For
            ' example, 480 Hz, switch checked and threshold 5 give 0x03 Or 0x04 Or 0x28 = 0x2F.
            ' Text that is not a number from 0 to 255 makes CByte throw, and nothing is sent.
            sendData(2) = (wk And &H3) _
                Or ((CByte(cbxFreqSw.Checked)) And &H4) _
                Or (CByte(tbxFreqThsd.Text) * &H8 And &HF8)

            If Not m_Command.SendCommandAndCheckSize(sendData, readData, 1, 200, 3) Then
                ' Readデータの取得に失敗した場合
                Throw New Exception("データを取得できません")
            End If

        Catch ex As Exception
            ' エラーメッセージの表示
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub SendBsfCommand()
        Dim readData As Object
        Dim sendData As Byte()
        Dim wkx, wky, wkstp, wkitvl As Byte
        Try
            ReDim sendData(2)
            readData = Nothing

            wkx = 0
            wky = 0
            wkstp = 0
            wkitvl = 0

            ' The X pattern selects bits 0–1 and the Y pattern bits 2–3, each with values 0 to 3.
            If rbnXBsfOff.Checked Then
                wkx = &H0
            ElseIf rbnXBsfPatA.Checked Then
                wkx = &H1
            ElseIf rbnXBsfPatB.Checked Then
                wkx = &H2
            ElseIf rbnXBsfPatC.Checked Then
                wkx = &H3
            Else
                wkx = &H0
            End If

            If rbnYBsfOff.Checked Then
                wky = &H0
            ElseIf rbnYBsfPatA.Checked Then
                wky = &H4
            ElseIf rbnYBsfPatB.Checked Then
                wky = &H8
            ElseIf rbnYBsfPatC.Checked Then
                wky = &HC
            Else
                wky = &H0
            End If

            ' Byte times Integer gives an Integer, which is then narrowed back into a Byte. A step
            ' of 16 or more, or an interval of 4 or more, overflows and lands in the catch below.
            ' A step from 4 to 15 fits but is cut to its low two bits by the mask.
            wkstp = CByte(tbxBSFStep.Text) * &H10
            wkitvl = CByte(tbxBSFItvl.Text) * &H40

            sendData(0) = clsCommand.COM_REGISTER
            sendData(1) = &H3C
            ' With the load defaults (both patterns off, step 3, interval 0), the byte is 0x30.
            sendData(2) = (wkx And &H3) _
                Or (wky And &HC) _
                Or (wkstp And &H30) _
                Or (wkitvl And &HC0)

            If Not m_Command.SendCommandAndCheckSize(sendData, readData, 1, 200, 3) Then
                ' Readデータの取得に失敗した場合
                Throw New Exception("データを取得できません")
            End If

        Catch ex As Exception
            ' エラーメッセージの表示
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' The parameters have no declared type. Values are converted when they are stored into the
    ''' Byte array, so anything outside 0–255 throws and is only reported; that is why callers mask
    ''' with &amp;HFF.
    ''' </summary>
    Private Sub SendRegCommand(ByVal address, ByVal data)
        Dim readData As Object
        Dim sendData As Byte()
        Try
            ReDim sendData(2)
            readData = Nothing

            sendData(0) = clsCommand.COM_REGISTER
            sendData(1) = address
            sendData(2) = data

            If Not m_Command.SendCommandAndCheckSize(sendData, readData, 1, 200, 3) Then
                ' Readデータの取得に失敗した場合
                Throw New Exception("データを取得できません")
            End If

        Catch ex As Exception
            ' エラーメッセージの表示
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub CalDCValue()
        Dim tmpR, tmpG, tmpB As Double

        ' The conversion is piecewise linear, with the split at 19. At 18 it gives ≈ 88.2 and at
        ' 19 ≈ 119.9, so the byte jumps from 88 to 120.
        If nudDcR.Value >= 19 Then
            tmpR = (Convert.ToDouble(nudDcR.Value) + 47.074) / 0.551
        Else
            tmpR = (Convert.ToDouble(nudDcR.Value) - 5.8569) / 0.1377
        End If
        If nudDcG.Value >= 19 Then
            tmpG = (Convert.ToDouble(nudDcG.Value) + 47.074) / 0.551
        Else
            tmpG = (Convert.ToDouble(nudDcG.Value) - 5.8569) / 0.1377
        End If
        If nudDcB.Value >= 19 Then
            tmpB = (Convert.ToDouble(nudDcB.Value) + 47.074) / 0.551
        Else
            tmpB = (Convert.ToDouble(nudDcB.Value) - 5.8569) / 0.1377
        End If

        ' Storing the Double into a Byte rounds to the nearest value. Inputs of 94 or more (≈
        ' 256.03) or below about 5.86 (negative) overflow, and the exception reaches the update
        ' handler's catch and skips all later writes.
        IledR = tmpR
        IledB = tmpB
        IledG = tmpG
    End Sub


    ''' <summary>
    ''' Reg読み込み関数 
    ''' </summary>
    ''' <param name="address"></param>
    ''' <returns>読みだしたレジスタ値</returns>
    ''' <remarks></remarks>
    Private Function ReadRegister(ByVal address As Byte) As Byte
        ' Unlike the helpers, failure here is not caught, so the caller must handle the exception.
        ' Only the first byte of the response is returned.
        Dim readData As Object
        Dim sendData As Byte() = {clsCommand.COM_REGISTER, &H0}
        Dim ret As Byte

        ' 値の初期化
        readData = Nothing

        ' レスポンス受信フォーマット中の「要求される命令コードのバイト」を送信バイナリに代入
        sendData(1) = address

        ' コマンドを送信し、レスポンスのデータ数をチェックする。また、データ本体を受け取る
        If m_Command.SendCommandAndCheckSize(sendData, readData, 1, 200, 3) Then
            ' 正しい数のデータの受信に成功した場合、レスポンスのバイナリから読み込んだレジスタデータを返す
            ret = readData(0)
        Else
            ' データ取得に失敗した場合、読み込む値は存在しないので、例外を発生
            Throw New Exception("通信ができません")
        End If

        Return ret

    End Function

    Private Sub btnLEDInit_Click(sender As System.Object, e As System.EventArgs) Handles btnLEDInit.Click

        ' ボタンを無効
        btnLEDInit.Enabled = False

        ' SendRegCommand reports its own errors, so all four writes are attempted. This catch sees
        ' only what escapes, such as an exception from PortOpen.
        Try
            frmTerminal.PortOpen()

            SendRegCommand(&H0, &HD)
            SendRegCommand(&H50, &H1)
            SendRegCommand(clsRegister.Addr_DCValueSelect, &H2)
            SendRegCommand(&H35, &H1)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' The port is closed after the Try block, so it is closed on the error path as well.
        frmTerminal.PortClose()

        ' ボタンを有効
        btnLEDInit.Enabled = True

    End Sub

    ''' <summary>
    ''' 　LEDコントロールアップデートボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnLEDUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnLEDUpdate.Click

        ' ボタンを無効
        btnLEDUpdate.Enabled = False
        Try
            frmTerminal.PortOpen()

            ' パターン位置指定
            If (rbnSetArea.Checked Or rbnSetUnit.Checked) Then
                ' パターンx位置設定
                SendRegCommand(&H30, Convert.ToInt64(nudPosX.Value - 1) And &HFF)
                ' パターンy位置設定
                SendRegCommand(&H31, Convert.ToInt64(nudPosY.Value - 1) And &HFF)
            End If

            ' Conversions of text boxes done in this handler, such as CInt on the threshold and GS
            ' fields, throw here rather than in a helper, and skip every remaining write.
            ' Thread.Sleep blocks the form for 30 ms.
            System.Threading.Thread.Sleep(30)

            ' PLCM閾値設定
            SendRegCommand(&H36, CInt(tbxLimitThsd.Text) And &HFF)

            ' PLCMmode、PLCMenable設定
            SendRegCommand(&H35, ((CByte(cbxBSFmode.Checked)) And &H80) _
                          Or ((CByte(cbxPLCM.Checked)) And &H1))

            ' PWMFFF設定
            SendRegCommand(&HE, ((CByte(cbxPwmFFF.Checked)) And &H80))

            ' 定電流値取得
            CalDCValue()

            ' R定電流値設定
            SendRegCommand(clsRegister.Addr_DC_R, IledR And &HFF)
            ' G定電流値設定
            SendRegCommand(clsRegister.Addr_DC_G, IledG And &HFF)
            ' B定電流値設定
            SendRegCommand(clsRegister.Addr_DC_B, IledB And &HFF)

            ' 定電流レジスタアップデート設定
            SendRegCommand(clsRegister.Addr_DCValueSelect, &H2)

            ' R上位GSデータ設定
            SendRegCommand(&H14, (CInt(tbxGsR.Text) * &H8 And &HFF00) \ &H100)
            ' R下位GSデータ設定
            SendRegCommand(&H15, CInt(tbxGsR.Text) * &H8 And &HFF)

            ' G上位GSデータ設定
            SendRegCommand(&H1C, (CInt(tbxGsG.Text) * &H8 And &HFF00) \ &H100)
            ' G下位GSデータ設定
            SendRegCommand(&H1D, CInt(tbxGsG.Text) * &H8 And &HFF)

            ' B上位GSデータ設定
            SendRegCommand(&H24, (CInt(tbxGsB.Text) * &H8 And &HFF00) \ &H100)
            ' B下位GSデータ設定
            SendRegCommand(&H25, CInt(tbxGsB.Text) * &H8 And &HFF)

            ' The GS writes above send value × 8 as a high byte and a low byte. For example, 4096
            ' × 8 = 0x8000 becomes 0x80 and 0x00; values above 8191 lose their top bits to the
            ' &HFF00 mask.
            System.Threading.Thread.Sleep(30)

            ' LOAD設定
            SendRegCommand(clsRegister.Addr_WBUpdateEnable, &H1)

            ' Each of these helpers catches its own errors, so one failure does not stop the next.
            SendBsfCommand()
            SendLedCorCommand()
            SendFreqSwCommand()

            ' Ramp goes in the low nibble and threshold in the high nibble. For example, ramp 2
            ' and threshold 3 give 0x32.
            SendRegCommand(&H3B, (CByte(tbxLHDRamp.Text) And &HF) _
                           Or (CByte(tbxLHDRth.Text) * &H10 And &HF0))

            ' The frequency is mapped to a 4-bit index: 120 gives 0, 240 gives 1 and 480 gives 3.
            ' Convert.ToInt64 rounds fractional quotients.
            SendRegCommand(&H4, Convert.ToInt64(nudFSDFreq.Value / 120 - 1) And &HF)

            SendLedPatCommand()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' This runs after the catch, so the port closes even when a write sequence was aborted.
        frmTerminal.PortClose()

        ' ボタンを有効
        btnLEDUpdate.Enabled = True

    End Sub
End Class
