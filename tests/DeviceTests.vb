Imports System.Text.RegularExpressions

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs Form1 against the stand-in device that tests/run serves as COM3 in ELWA_DEVICE_DIR.
Public Class DeviceTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own Form1, built before the constructor body runs, and Dispose closes it
    ''' after the test.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' The working folder must be set before any port search, because the port list comes from
        ' the COM* entries of the working folder. This setting is shared by the whole process, so
        ' the assembly attribute runs the tests one at a time.
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("ELWA_DEVICE_DIR")
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Button1 fills the port list first. The assertion stops the test here if COM3 could not be
    ''' selected.
    ''' </summary>
    Private Sub ChoosePort()
        form.Button1.PerformClick()
        form.ComboBox1.SelectedItem = "COM3"
        Assert.Equal("COM3", form.ComboBox1.SelectedItem)
    End Sub

    ' Clicks the button and closes the message box that it shows; False where none was shown.
    Private Function ClickShowsMessageBox(button As Button) As Boolean
        Dim shown As Boolean = False
        ' This is a WinForms timer, so its ticks run on the UI thread. While the modal box's
        ' message loop holds PerformClick, the ticks still fire, and every open form that is not
        ' Form1 is taken to be the box.
        Dim closer As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) TypeOf f IsNot Form1).ToList()
                                        shown = True
                                        box.Close()
                                    Next
                                End Sub
        button.PerformClick()
        ' The timer is disposed once the click returns, so it cannot close forms that later tests
        ' open.
        closer.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub PortSearchListsCom3AndLeavesIndicatorRed()
        form.Button1.PerformClick()
        Assert.Contains("COM3", form.ComboBox1.Items.Cast(Of String))
        Assert.Equal(Color.Red, form.TextBox36.BackColor)
    End Sub

    <Fact>
    Public Sub ChoosingComPortTurnsIndicatorGreenAndOtherNamesDoNot()
        form.ComboBox1.Items.Add("/dev/ttyS0")
        form.ComboBox1.SelectedItem = "/dev/ttyS0"
        Assert.Equal(Color.Red, form.TextBox36.BackColor)
        ChoosePort()
        Assert.Equal(Color.Green, form.TextBox36.BackColor)
        Assert.Equal("COM3 verbunden", form.TextBox30.Text)
    End Sub

    <Fact>
    Public Sub CurrentDataPollsAtTypedIntervalIntoFields()
        ChoosePort()
        form.TextBox34.Text = ""
        Assert.True(ClickShowsMessageBox(form.Button2))
        Assert.False(form.Timer1.Enabled)
        form.TextBox34.Text = "1"
        form.Button2.PerformClick()
        Assert.True(form.Timer1.Enabled)
        ' Typing 1 gives 1000, which is the typed seconds times 1000.
        Assert.Equal(1000, form.Timer1.Interval)
        Dim until As Date = Date.Now.AddSeconds(15)
        Do While form.TextBox99.Text.Split(vbTab(0)).Length < 30 AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        form.Timer1.Enabled = False
        Dim raw() As String = form.TextBox99.Text.Split(vbTab(0))
        ' Each TextBox n shows reply piece n-1. Tenths become one decimal (453 gives 45.3), Wh
        ' become kWh within 50 Wh, minutes become h:mm (754 gives 12:34), and 0 becomes unten.
        Assert.Equal(raw(2), form.TextBox3.Text)
        Assert.Matches("^\d+\.\d$", form.TextBox8.Text)
        Assert.Equal(Val(raw(7)) / 10, Val(form.TextBox8.Text))
        Assert.InRange(Val(form.TextBox20.Text) * 1000 - Val(raw(19)), -50, 50)
        Assert.Equal($"{raw(24) \ 60}:{raw(24) Mod 60:00}", form.TextBox25.Text)
        Assert.Equal(If(raw(27) = "0", "unten", "oben"), form.TextBox28.Text)
    End Sub

    <Theory>
    <InlineData("Button3")>
    <InlineData("Button4")>
    Public Sub DayDataShowsDeviceReply(button As String)
        ChoosePort()
        CType(form.Controls(button), Button).PerformClick()
        Assert.Matches("^(\d+\t)+$", form.TextBox99.Text)
    End Sub

    <Fact>
    Public Sub DataLogListsDaysFromTypedDayUntilEnd()
        ChoosePort()
        form.TextBox33.Text = "3"
        form.Button5.PerformClick()
        Dim days() As String = form.TextBox99.Text.TrimEnd().Split({vbCrLf}, StringSplitOptions.None)
        Dim lastDay As Integer = 3 + days.Length - 1
        Assert.True(lastDay >= 12)
        For i As Integer = 0 To days.Length - 1
            Assert.Matches($"^{3 + i}\t\d+\t\d+\t\d+\t\d+\.\d\t\d+\.\d$", days(i))
        Next
        ' The day after the last listed one must get end, which shows the log stopped at the
        ' device's final day.
        Assert.Equal("end", form.ReceiveSerialData("COM3", $"rdl {lastDay + 1}" & vbCrLf))
        Assert.Equal(Color.Green, form.TextBox35.BackColor)
    End Sub

    <Fact>
    Public Sub DataLogFromMissingPortShowsErrorAndEnds()
        ' No COM9 entry exists in the folder, so the log must hold only one error line.
        form.ComboBox1.Items.Add("COM9")
        form.ComboBox1.SelectedItem = "COM9"
        form.TextBox33.Text = "1"
        form.Button5.PerformClick()
        Assert.Matches("^Error: [^\t]+\r\n$", form.TextBox99.Text)
    End Sub

    <Fact>
    Public Sub ReceiveSerialDataAnswersWithoutPortAndWithEmptyReply()
        Assert.Equal("Zuerst COM-Port auswählen !!", form.ReceiveSerialData(Nothing, "rs" & vbCrLf))
        Assert.Equal("Zuerst COM-Port auswählen !!", form.ReceiveSerialData("", "rs" & vbCrLf))
        Assert.Equal("Nix empfangen", form.ReceiveSerialData("COM3", "xx" & vbCrLf))
    End Sub
End Class
