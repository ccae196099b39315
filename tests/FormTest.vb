<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as its entry point does and closes every window it opened afterwards. Forms
''' need an X display (Xvfb).
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Shared Function StartProgram() As Form1
        Return New Start().MainWindow()
    End Function

    Private Class Start
        Inherits My.MyApplication

        Function MainWindow() As Form1
            OnCreateMainForm()
            MainForm.Show()
            Return MainForm
        End Function
    End Class

    ''' <summary>Runs the message loop until the condition holds or the time is up.</summary>
    Protected Shared Function Pump(until As Func(Of Boolean), milliseconds As Integer) As Boolean
        Dim clock = Diagnostics.Stopwatch.StartNew()
        Do Until until() OrElse clock.ElapsedMilliseconds > milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return until()
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
