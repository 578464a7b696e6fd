''' <summary>
''' Runs the device self-test. It sends the single COM_UNIT_TEST byte and allows a 4000 ms wait, and
''' it treats a two-byte reply of "O","K" as a pass. Any other reply is shown in lblMessage as
''' characters, and a failed exchange or a missing reply shows a "cannot get data" message.
''' lblResultUnitTest shows OK or NG, and lblMessage is set to "OK" only after a pass.
''' </summary>
Public Class frmAutoTest
    Dim m_Command As New clsCommand()
    Private Sub btnStartTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartTest.Click
        Dim ret As Boolean = True
        lblMessage.Text = ""
        If ret Then ret = TestUnit()

        If ret Then
            lblMessage.Text = "OK"
        End If
    End Sub

    Private Function TestUnit() As Boolean
        Dim Send() As Byte = {clsCommand.COM_UNIT_TEST}
        Dim Recv = Nothing
        Dim ret As Boolean = False
        Dim fi As Object
        If m_Command.SendCommand(Send, Recv, 4000) Then
            If IsArray(Recv) Then
                If UBound(Recv) = 1 AndAlso Chr(Recv(0)) = "O" AndAlso Chr(Recv(1)) = "K" Then
                    ret = True
                Else
                    lblMessage.Text = ""
                    For fi = 0 To UBound(Recv)
                        lblMessage.Text += Chr(Recv(fi))
                    Next fi
                End If

            Else
                lblMessage.Text = "データ取得できません"
            End If
        Else
            lblMessage.Text = "データ取得できません"
        End If

        If ret Then
            lblResultUnitTest.Text = "OK"
        Else
            lblResultUnitTest.Text = "NG"
        End If
        Return ret
    End Function

End Class
