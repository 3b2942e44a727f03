<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Waits for what ProcessAnimation does on its worker thread, pumping this thread's messages
''' meanwhile so that the events it posts here arrive.
''' </summary>
Module Dialogs
    ''' <summary>
    ''' Gives the test's thread the context that a program's UI thread has. Under xunit's own
    ''' context the test would not end while the worker runs, so Dispose could not close the dialog.
    ''' </summary>
    Sub UseFormsContext()
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext)
    End Sub

    Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim timeout As Date = Now.AddSeconds(10)
        While Not condition()
            If Now > timeout Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    Sub Pause(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        WaitFor(Function() Now > until)
    End Sub

    ''' <summary>
    ''' The animation dialog once it is open and has shown its first frame.
    ''' </summary>
    Function OpenDialog() As AnimationForm
        Dim dialog As AnimationForm = Nothing
        WaitFor(Function()
                    dialog = Application.OpenForms.OfType(Of AnimationForm).FirstOrDefault()
                    Return dialog IsNot Nothing AndAlso dialog.AnimationTimer.Enabled
                End Function)
        Return dialog
    End Function

    Function NoDialog() As Boolean
        Return Not Application.OpenForms.OfType(Of AnimationForm).Any()
    End Function
End Module
