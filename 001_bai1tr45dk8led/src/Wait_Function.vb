Public Module Wait_Function
    Sub Delay(ByVal dblSecs As Double)
        Dim Init As Date = Now.AddSeconds(1 / 86400)
        Dim Finish As Date = Init.AddSeconds _
        (dblSecs)
        'Loop until the Wait time is reached
        Do While Now <= Finish
            ' Processes window messages so the form keeps responding during the wait.
            Application.DoEvents()
        Loop
    End Sub

End Module
