''' <summary>
''' Runs a script from the text box line by line. "send" lines become a byte array passed to
''' frmBLProtocol.SendAndReceive, and "wait" lines pause for a number of milliseconds. Pausing and
''' stopping share two flags: waitMillisec spins on Application.DoEvents until Timer1_Tick sets
''' m_IsTimeOver or btnStop_Click sets m_IsStop. Exec runs the script once, Loop repeats it until
''' stopped, and loading a file runs it once. The run buttons and the script box are disabled while
''' a script runs.
''' </summary>
Public Class frmScript
    Private m_IsTimeOver As Boolean
    Private m_IsStop As Boolean

    '
    'DoScript
    '   スクリプトを実行
    Private Sub DoScript(ByRef IsLoop As Boolean)
        Dim WordArray As Object
        Dim ScriptArray As Object
        Dim i As Object
        Dim tmpBuffer() As Byte = Nothing
        Dim LoopDone As Object
        Dim ByteNum As Integer
        '
        LoopDone = Nothing
        '
        btnLoop.Enabled = False
        btnExec.Enabled = False
        txtScript.Enabled = False
        '
        m_IsStop = False
        '
        Do
            ' The text is split again on each pass of the loop, so every repetition reads the
            ' box's current contents.
            ScriptArray = txtScript.Text.Split(ControlChars.Lf)
            For Each Script As String In ScriptArray
                ' DoEvents lets a Stop click run and set m_IsStop. Exit Do then also skips the
                ' Loop While test.
                Application.DoEvents()
                If (m_IsStop) Then
                    Exit Do
                End If
                WordArray = Script.Split()
                ' A first word other than "send" or "wait", such as on a blank line, does nothing.
                Select Case WordArray(0)
                    Case "send"
                        '送信データをバイト列に格納(
                        ByteNum = 0
                        For i = 1 To UBound(WordArray)
                            ' Split on Lf leaves a CR that Split() turns into a trailing empty
                            ' word, and two spaces give an empty word; such words are skipped.
                            If (WordArray(i) <> vbCr) And WordArray(i) <> "" Then
                                ' Bytes follow the words in order, so "send 01  FF" fills bytes 0
                                ' and 1 with 1 and 255.
                                ReDim Preserve tmpBuffer(ByteNum)
                                ' Each word is read as hexadecimal, so "1A" becomes 26.
                                tmpBuffer(ByteNum) = Val("&h" & WordArray(i))
                                ByteNum += 1
                            End If
                        Next
                        frmBLProtocol.SendAndReceive(tmpBuffer, LoopDone)
                    Case "wait"
                        ' The second word is read as decimal milliseconds, so "wait 250" pauses
                        ' for about 250 ms.
                        waitMillisec(Val(WordArray(1)))
                End Select
            Next
        Loop While IsLoop
        '
        txtScript.Enabled = True
        btnExec.Enabled = True
        btnLoop.Enabled = True
    End Sub

    Private Sub btnLoop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoop.Click
        DoScript(True)
    End Sub
    Private Sub btnExec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExec.Click
        DoScript(False)
    End Sub

    '
    '<<ﾐﾘ秒待ち>>
    '   待ち時間後、抜ける
    Private Sub waitMillisec(ByVal waitTime)
        m_IsTimeOver = False
        ' A timer interval must be positive, so zero or negative values become 1.
        If waitTime < 1 Then waitTime = 1
        Timer1.Interval = waitTime
        Timer1.Enabled = True
        ' DoEvents keeps the form responsive and lets Timer1_Tick and btnStop_Click run to end the
        ' wait.
        While (Not m_IsTimeOver And Not m_IsStop)
            System.Windows.Forms.Application.DoEvents()
        End While
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        m_IsTimeOver = True
        ' Disabling the timer here makes each wait fire only once.
        Timer1.Enabled = False
    End Sub
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        m_IsStop = True
    End Sub

    Private Sub btnFromFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFromFile.Click
        Dim ret As String

        Try
            With OpenFileDialog1
                .Filter = "TXTファイル(*.txt)|*.txt|全てのファイル|*.*"
                .CheckFileExists = True
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK And .FileName <> "" Then
                    ' Encoding.Default reads the file with the system's ANSI code page.
                    ret = System.IO.File.ReadAllText(.FileName, System.Text.Encoding.Default)

                    txtScript.Text = ret
                    DoScript(False)

                End If
            End With
        Catch ex As Exception
            ' Errors from DoScript are also caught here, because it runs inside this Try.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub
End Class
