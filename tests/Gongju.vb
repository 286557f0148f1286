' Helpers for the tests: start the form as Sub Main does, raise events on its real controls, and
' answer the message boxes that a job shows.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Gongju
    ' One STA thread runs every test body, as the program has one UI thread: Mono's WinForms keeps
    ' the first UI thread's context for callbacks such as WebClient's.
    Dim duilie As New Concurrent.BlockingCollection(Of Action)
    Dim xiancheng As Threading.Thread

    ''' <summary>
    ''' Runs body on the UI thread in a fresh working folder, as the program runs.
    ''' </summary>
    Sub sta(ByVal body As Action)
        If xiancheng Is Nothing Then
            xiancheng = New Threading.Thread(Sub()
                                                 For Each gongzuo In duilie.GetConsumingEnumerable()
                                                     gongzuo()
                                                 Next
                                             End Sub)
            xiancheng.SetApartmentState(Threading.ApartmentState.STA)
            xiancheng.IsBackground = True
            xiancheng.Start()
        End If
        Dim cuowu As Exception = Nothing
        Dim wancheng As New Threading.ManualResetEventSlim()
        Dim mulu As String = IO.Path.Combine(IO.Path.GetTempPath(), "wa68-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(mulu)
        duilie.Add(Sub()
                       Try
                           Environment.CurrentDirectory = mulu
                           body()
                       Catch ex As Exception
                           cuowu = ex
                       Finally
                           For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                               f.Dispose()
                           Next
                           wancheng.Set()
                       End Try
                   End Sub)
        If Not wancheng.Wait(120000) Then Throw New TimeoutException("test hung")
        If cuowu IsNot Nothing Then Throw New Exception(cuowu.Message, cuowu)
    End Sub

    ''' <summary>
    ''' Creates and shows Form1 (Load runs); the start-up timer is stopped unless asked for.
    ''' </summary>
    Function chuangkou(Optional ByVal qidong As Boolean = False) As WindowsApplication68.Form1
        Dim f As New WindowsApplication68.Form1()
        f.chushitirm.Enabled = qidong
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Raises an event on a control through its protected On... method, so the form's Handles
    ''' wiring runs.
    ''' </summary>
    Sub jifa(ByVal kongjian As Object, ByVal shijian As String, Optional ByVal e As EventArgs = Nothing)
        If e Is Nothing Then e = EventArgs.Empty
        kongjian.GetType().GetMethod("On" & shijian, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kongjian, New Object() {e})
    End Sub

    '手动输入域名，点 确定添加
    Sub tianjia(ByVal f As WindowsApplication68.Form1, ByVal wenzi As String)
        f.TxtFile1.Text = wenzi
        jifa(f.sdtianjia, "Click")
    End Sub

    Function shubiao() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)
    End Function

    ''' <summary>
    ''' Runs action and answers each message box it shows with jieguo; gives the boxes' texts.
    ''' </summary>
    Function dahua(ByVal jieguo As DialogResult, ByVal action As Action) As List(Of String)
        Dim wenzi As New List(Of String)
        Dim ds As New Timer With {.Interval = 50}
        AddHandler ds.Tick, Sub()
                                For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                    If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                        wenzi.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                        f.DialogResult = jieguo
                                    End If
                                Next
                            End Sub
        ds.Start()
        Try
            action()
        Finally
            ds.Stop()
            ds.Dispose()
        End Try
        Return wenzi
    End Function

    ''' <summary>
    ''' Pumps messages until done gives True or the time runs out.
    ''' </summary>
    Function deng(ByVal done As Func(Of Boolean), Optional ByVal haomiao As Integer = 20000) As Boolean
        Dim jieshu As DateTime = Now.AddMilliseconds(haomiao)
        While Not done()
            If Now > jieshu Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return True
    End Function
End Module
