Imports System.Collections.Concurrent
Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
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

    ''' <summary>
    ''' The stand-in's port (tests/run starts it); every exchange of the program goes there.
    ''' </summary>
    Public Sub UseBoard()
        UsePort(Environment.GetEnvironmentVariable("LEDTCON_PORT"))
    End Sub

    Public Sub UsePort(ByVal port As String)
        Dim setting As New Global.LedTconFirmUp.clsSetting
        setting.SetValue(Global.LedTconFirmUp.clsSetting.Key.CommPort, port)
    End Sub

    ''' <summary>
    ''' Lets the form's timers run until done() holds, at most seconds long.
    ''' </summary>
    Public Function Pump(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 20) As Boolean
        Dim watch = Diagnostics.Stopwatch.StartNew()
        Do Until done()
            If watch.Elapsed.TotalSeconds > seconds Then Return False
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
        Return True
    End Function

    Public Function NewFolder(ByVal name As String) As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "ledtcon-tests", name)
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    Public Function TempFile(ByVal name As String) As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "ledtcon-tests")
        IO.Directory.CreateDirectory(dir)
        Dim path As String = IO.Path.Combine(dir, name)
        If IO.File.Exists(path) Then IO.File.Delete(path)
        Return path
    End Function

    ''' <summary>
    ''' Runs body while answering what it shows as a user would: a message box is read and its first
    ''' button clicked; a file dialog gets the next of files typed in and Open/Save clicked (Cancel
    ''' when none is left). Returns the message boxes' texts.
    ''' </summary>
    Public Function Answering(ByVal body As Action, ByVal ParamArray files() As String) As List(Of String)
        Dim messages As New List(Of String)
        Dim names As New Queue(Of String)(files)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub() AnswerDialogs(messages, names)
        timer.Start()
        Try
            body()
        Finally
            timer.Dispose()
        End Try
        Return messages
    End Function

    Private Sub AnswerDialogs(ByVal messages As List(Of String), ByVal names As Queue(Of String))
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible Then Continue For
            Select Case f.GetType().Name
                Case "MessageBoxForm"
                    messages.Add(CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f)))
                    CType(f.GetType().GetField("buttons", flags).GetValue(f), Button())(0).PerformClick()
                Case "DialogForm"
                    Dim all = Controls(f)
                    Dim name = all.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                    Dim buttons = all.OfType(Of Button)()
                    If names.Count > 0 Then
                        name.Text = names.Dequeue()
                        buttons.First(Function(b) b.Text.Contains("Open") OrElse b.Text.Contains("Save")).PerformClick()
                    Else
                        buttons.First(Function(b) b.Text.Contains("Cancel")).PerformClick()
                    End If
            End Select
        Next
    End Sub

    Private Function Controls(ByVal parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(Controls(c))
        Next
        Return all
    End Function
End Module
