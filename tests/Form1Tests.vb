''' <summary>
''' Drives Form1 as the built program does: the real form, its controls found by name, its buttons
''' clicked. The culture is Italian, as the program was written for, so results show a decimal comma.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1

    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Control(ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Function Outputs() As String()
        Return New String() {Control("TextBox1").Text, Control("TextBox5").Text, Control("TextBox6").Text,
                             Control("TextBox7").Text, Control("TextBox8").Text, Control("Label12").Text,
                             Control("Label17").Text, Control("Label24").Text}
    End Function

    <Fact>
    Public Sub StartRunsForm1()
        Dim entry = GetType(Form1).Assembly.EntryPoint
        Assert.Same(GetType(Form1), entry.DeclaringType)
        Dim started As Form = Nothing
        Dim closeStarted As EventHandler =
            Sub(sender, e)
                started = Application.OpenForms(Application.OpenForms.Count - 1)
                started.Close()
            End Sub
        AddHandler Application.Idle, closeStarted
        ' A thread of its own, so that a quit that ESCI posted on this one does not end the run.
        Dim runner As New Thread(Sub() entry.Invoke(Nothing, Nothing))
        runner.Start()
        runner.Join()
        RemoveHandler Application.Idle, closeStarted
        Assert.IsType(Of Form1)(started)
        Assert.NotSame(form, started)
    End Sub

    ' Default inputs: 915 m/s, zero at 200 m, target 300 m, 1500 m, 5 °C, BC 0,495, 10 mm clicks.
    ' Beyond the zero the correction is negative and the clicks positive: 19,1 cm / 3 cm = 6,3.
    ' On a machine with a decimal point the BC still reads as 0,495; results show with a point.
    <Theory>
    <InlineData("it-IT")>
    <InlineData("en-US")>
    Public Sub CalcolaDefaultInputs(ByVal culture As String)
        Thread.CurrentThread.CurrentCulture = New CultureInfo(culture)
        Control("Button1").PerformClick()
        Assert.Equal(New String() {"-19,1", "6,3", "300", "0", "0", "335", "755", "0,361"},
                     Outputs().Select(Function(text) text.Replace(".", ",")).ToArray())
    End Sub

    ' Slope 30°: TextBox6 = Int(cos 30° · 500) = 433 and the vertical correction is for that
    ' horizontal distance; energy, velocity and time are for the full 500 m; 10 km/h of wind
    ' drifts 27,3 cm, 5,4 clicks of 5 cm.
    <Fact>
    Public Sub CalcolaSlopeAndWind()
        Control("Coseno").Value = 30
        Control("NumericUpDown3").Value = 500
        Control("Vento").Value = 10
        Control("Button1").PerformClick()
        Assert.Equal(New String() {"-71,5", "14,3", "433", "27,3", "5,4", "255", "658", "0,645"}, Outputs())
    End Sub

    <Fact>
    Public Sub CalcolaZeroRangeAtMuzzle()
        Control("NumericUpDown6").Value = 0
        Control("Button1").PerformClick()
        Assert.Equal(New String() {"-48", "16", "300", "0", "0", "335", "755", "0,361"}, Outputs())
    End Sub

    <Theory>
    <InlineData("TextBox4")>
    <InlineData("TextBox9")>
    Public Sub CalcolaRejectsNonNumericText(ByVal field As String)
        Control(field).Text = "abc"
        Assert.Throws(Of FormatException)(Sub() Control("Button1").PerformClick())
        Assert.Equal(New String() {"0", "0", "0", "0", "0", "0", "0", "0"}, Outputs())
    End Sub

    <Fact>
    Public Sub EsciClosesTheForm()
        Control("Button2").PerformClick()
        Assert.False(form.Visible)
    End Sub
End Class
