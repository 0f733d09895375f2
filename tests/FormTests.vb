Imports Xunit

' Drives the real Form_CTTH: fills its boxes by name, clicks its buttons and reads the result boxes.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new FormTests for each test, so every test starts from a fresh form whose
    ''' boxes hold only what that test types, and Dispose releases it afterwards.
    ''' </summary>
    Private ReadOnly form As New bai9_tr44.Form_CTTH()

    Public Sub New()
        ' Fixes the test thread's culture so inputs such as "1.5" and expected texts such as "3.5"
        ' use a dot as the decimal separator on any machine.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Box(name As String) As Control
        ' Searching with True also looks inside nested containers; a name that matches nothing
        ' makes the (0) index throw.
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Puts the inputs into the boxes named in pairs, clicks the button and returns the result box's text.
    Private Function Click(button As String, result As String, ParamArray inputs As String()) As String
        ' Inputs are name/value pairs, so an odd count throws at inputs(i + 1); boxes not named
        ' keep their earlier text, which later calls rely on.
        For i = 0 To inputs.Length - 1 Step 2
            Box(inputs(i)).Text = inputs(i + 1)
        Next
        CType(Box(button), Button).PerformClick()
        Return Box(result).Text
    End Function

    ' Clicks like Click, closes the message box that shows and returns its caption ("" when none showed).
    Private Function MessageOf(button As String, result As String, ParamArray inputs As String()) As String
        Dim caption = ""
        ' While the click blocks in a modal window, that window's message loop still dispatches
        ' Tick, so the handler can record the extra form's Text and close it to let the click
        ' return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open IsNot form Then caption = open.Text : open.Close() : Exit For
                                   Next
                               End Sub
        timer.Start()
        Click(button, result, inputs)
        timer.Stop()
        Return caption
    End Function

    <Fact>
    Public Sub DelayWaitsWhileTheTimerTicks()
        Dim ticks = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub() ticks += 1
        timer.Start()
        Dim watch = Stopwatch.StartNew()
        bai1_tr45_dk8led.Delay(0.5)
        timer.Stop()
        Assert.True(watch.Elapsed.TotalSeconds >= 0.5)
        ' The timer can only tick if messages are dispatched during the wait, so this checks that
        ' the thread keeps processing them while Delay runs.
        Assert.True(ticks > 0)
    End Sub

    <Fact>
    Public Sub IntegerArithmetic()
        Dim ab = {"TextBox_nhapa1", "7", "TextBox_nhapb1", "2"}
        Assert.Equal("9", Click("Button_tong1", "TextBox_kq1", ab))
        Assert.Equal("5", Click("Button_hieu1", "TextBox_kq1", ab))
        Assert.Equal("14", Click("Button_tich1", "TextBox_kq1", ab))
        Assert.Equal("3.5", Click("Button_thuong1", "TextBox_kq1", ab))
        ' Only b changes; a is still 7 from the calls above.
        Assert.Equal("error", Click("Button_thuong1", "TextBox_kq1", "TextBox_nhapb1", "0"))
    End Sub

    <Fact>
    Public Sub LinearEquation()
        Assert.Equal("-1.5", Click("Button_kq2", "TextBox_kq2", "TextBox_nhapa2", "2", "TextBox_nhapb2", "3"))
        ' b is still 3 from the line above, where 2x + 3 = 0 gives -3 / 2 = -1.5.
        Assert.Equal("error", Click("Button_kq2", "TextBox_kq2", "TextBox_nhapa2", "0"))
    End Sub

    <Fact>
    Public Sub SumOneToN()
        Assert.Equal("10", Click("Button_kq3", "TextBox_kq3", "TextBox_nhapn3", "4"))
        ' The sum 1 + … + 65536 would be 2,147,516,416, just above Integer.MaxValue; the message
        ' shows and the 10 from the line above stays.
        Assert.Equal("Information", MessageOf("Button_kq3", "TextBox_kq3", "TextBox_nhapn3", "65536"))
        Assert.Equal("10", Box("TextBox_kq3").Text)
    End Sub

    <Fact>
    Public Sub RealArithmetic()
        Dim ab = {"TextBox_nhapa4", "1.5", "TextBox_nhapb4", "0.5"}
        Assert.Equal("2", Click("Button_tong4", "TextBox_kq4", ab))
        Assert.Equal("1", Click("Button_hieu4", "TextBox_kq4", ab))
        Assert.Equal("0.75", Click("Button_tich4", "TextBox_kq4", ab))
        Assert.Equal("3", Click("Button_thuong4", "TextBox_kq4", ab))
        Assert.Equal("error", Click("Button_thuong4", "TextBox_kq4", "TextBox_nhapb4", "0"))
    End Sub

    <Fact>
    Public Sub QuadraticEquation()
        Dim Solve = Function(a As String, b As String, c As String) Click("Button_kq5", "TextBox_kq5",
            "TextBox_nhapa5", a, "TextBox_nhapb5", b, "TextBox_nhapc5", c)
        ' The discriminant is 9 - 8 = 1, giving roots (3 ± 1) / 2 = 2 and 1; the next two cases
        ' have discriminants 0 and -4.
        Assert.Equal("x1 = 2,  x2 = 1", Solve("1", "-3", "2"))
        Assert.Equal("x1 = x2 =  -1", Solve("1", "2", "1"))
        Assert.Equal("vô nghiệm", Solve("1", "0", "1"))
        Assert.Equal("đây không phải pt bậc 2", Solve("0", "2", "1"))
    End Sub

    <Fact>
    Public Sub CircleCircumferenceAndArea()
        ' With r = 2 both 2πr and πr² equal 4π ≈ 12.566, compared to 3 decimals; the area click
        ' reuses the radius already typed.
        Assert.Equal(12.566, CDbl(Click("Button_chuvi", "TextBox_chuvi", "TextBox_nhapr6", "2")), 3)
        Assert.Equal(12.566, CDbl(Click("Button_dientich", "TextBox_dientich")), 3)
    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericInputShowsTheMessageAndKeepsTheResult()
        ' The results array matches buttons index by index.
        Dim buttons = {"Button_tong1", "Button_hieu1", "Button_tich1", "Button_thuong1", "Button_kq2", "Button_kq3",
            "Button_tong4", "Button_hieu4", "Button_tich4", "Button_thuong4", "Button_kq5", "Button_chuvi", "Button_dientich"}
        Dim results = {"TextBox_kq1", "TextBox_kq1", "TextBox_kq1", "TextBox_kq1", "TextBox_kq2", "TextBox_kq3",
            "TextBox_kq4", "TextBox_kq4", "TextBox_kq4", "TextBox_kq4", "TextBox_kq5", "TextBox_chuvi", "TextBox_dientich"}
        ' Boxes a1 and a4 get non-numeric text, while the other input boxes stay empty on the
        ' fresh form, so both kinds of bad input are exercised.
        Box("TextBox_nhapa1").Text = "x"
        Box("TextBox_nhapa4").Text = "x"
        For i = 0 To buttons.Length - 1
            Box(results(i)).Text = "old"
            Assert.Equal("Information", MessageOf(buttons(i), results(i)))
            Assert.Equal("old", Box(results(i)).Text)
        Next
    End Sub
End Class
