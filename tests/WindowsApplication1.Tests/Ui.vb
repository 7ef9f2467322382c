Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's own forms (the default instances that the program joins) on a thread of their
''' own, with the per-user data folder in a new temporary folder, and answers the modal windows that
''' the program waits on: a MsgBox or a dialog opened with ShowDialog.
''' </summary>
Friend Module Ui

    Friend ReadOnly Property Main As CountdownTimer
        Get
            Return WindowsApplication1.My.MyProject.Forms.CountdownTimer
        End Get
    End Property

    ''' <summary>The program's data folder (TimerCountdownData) in the data folder of the running test.</summary>
    Friend ReadOnly Property DataFolder As String
        Get
            Return Path.Combine(Environment.GetEnvironmentVariable("XDG_CONFIG_HOME"), "TimerCountdownData")
        End Get
    End Property

    Friend Sub Run(test As Action)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName)
        Dim failure As Exception = Nothing
        Dim ui As New Threading.Thread(Sub()
                                           Try
                                               test()
                                           Catch ex As Exception
                                               failure = ex
                                           Finally
                                               WindowsApplication1.My.MyProject.Computer.Audio.Stop()
                                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                   f.Dispose()
                                               Next
                                           End Try
                                       End Sub)
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Runs open, which waits in ShowDialog or MsgBox; each time a window of the type named opens,
    ''' runs inside with it, then closes it if it is still open. Returns how many opened.
    ''' </summary>
    Friend Function During(typeName As String, open As Action, inside As Action(Of Form)) As Integer
        Dim failure As Exception = Nothing
        Dim opened As New List(Of Form)
        Dim watch As New Timer With {.Interval = 20}
        AddHandler watch.Tick, Sub()
                                   Dim window = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType.Name = typeName AndAlso f.Visible AndAlso Not opened.Contains(f))
                                   If window Is Nothing Then Return
                                   watch.Stop()
                                   opened.Add(window)
                                   Try
                                       inside(window)
                                   Catch ex As Exception
                                       If failure Is Nothing Then failure = ex
                                   End Try
                                   If window.Visible Then window.Close()
                                   watch.Start()
                               End Sub
        watch.Start()
        open()
        watch.Dispose()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
        Return opened.Count
    End Function

    ''' <summary>
    ''' Runs open and answers the MsgBoxes that it shows with the answers in turn, any further one
    ''' with Cancel. Returns their texts.
    ''' </summary>
    Friend Function MsgBoxTexts(open As Action, ParamArray answers As DialogResult()) As List(Of String)
        Dim texts As New List(Of String)
        During("MessageBoxForm", open, Sub(box)
                                           texts.Add(box.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                           box.DialogResult = If(texts.Count <= answers.Length, answers(texts.Count - 1), DialogResult.Cancel)
                                       End Sub)
        Return texts
    End Function

    ''' <summary>One tick of a form's timer, as the timer raises it.</summary>
    Friend Sub Tick(timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    ''' <summary>A field that a form keeps to itself.</summary>
    Friend Function Field(form As Form, name As String) As Object
        Return form.GetType.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

End Module
