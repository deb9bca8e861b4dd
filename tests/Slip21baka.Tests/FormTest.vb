<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in a new working directory with Form1 started as the program starts it, and
''' closes the forms after.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "slip21-test-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        IO.Directory.CreateDirectory(Dir)
        Environment.CurrentDirectory = Dir
    End Sub

    Protected Sub StartForm1()
        Module1.Data = Nothing
        Module1.rs232 = Nothing
        Module1.flagAlarm = False
        MyProject.Forms.Form1 = Nothing
        MyProject.Forms.Form1.Show()
    End Sub

    ''' <summary>Processes window messages, timer ticks among them, until done or 5 s have passed.</summary>
    Protected Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim t As Date = Now.AddSeconds(5)
        Do Until done() OrElse Now > t
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Form1.msSerial.Close()
        MyProject.Forms.Form1.msSerialZ.Close()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

End Class
