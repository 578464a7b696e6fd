Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs every test body on one thread, so the program's default form instances (My.Forms,
''' kept per thread) are shared by all tests as they are by the program.
''' </summary>
Friend Module Ui
    Private ReadOnly m_Queue As New BlockingCollection(Of Action)
    Private m_Thread As Thread

    Public Sub Run(ByVal body As Action)
        If m_Thread Is Nothing Then
            m_Thread = New Thread(Sub()
                                      For Each a In m_Queue.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            m_Thread.IsBackground = True
            m_Thread.SetApartmentState(ApartmentState.STA)
            m_Thread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        m_Queue.Add(Sub()
                        Try
                            body()
                        Catch ex As Exception
                            failure = ex
                        End Try
                        done.Set()
                    End Sub)
        done.Wait()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public ReadOnly Property Forms() As Global.LedTconFirmUp.My.MyProject.MyForms
        Get
            Return Global.LedTconFirmUp.My.MyProject.Forms
        End Get
    End Property
End Module
