' Waits the seconds given as the argument with Delay, while a Timer counts its ticks.
Module Program
    Sub Main(args As String())
        Dim seconds As Double = Val(args(0))
        Dim ticks As Integer = 0
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub() ticks += 1
        timer.Start()
        Dim watch = Stopwatch.StartNew()
        bai1_tr45_dk8led.Delay(seconds)
        timer.Stop()
        Console.WriteLine("Waited {0:0.00} s; the timer ticked {1} times.", watch.Elapsed.TotalSeconds, ticks)
    End Sub
End Module
