' Stand-in for the solar water heater's controller, which this machine does not have. It reads one
' command a line on standard input and answers on standard output as Form1 reads a reply: first
' the command line again, then one line whose fields each end with a tab. stubs/start and
' tests/run serve it on a pseudo-terminal linked as COM3 (socat). Its values come from a small
' model of the day on the machine's clock: the sun shines from 6:00 for 14 hours, each operating
' day has its own weather, and the operating day counts on from 12 at the stand-in's start.
Module Device
    ReadOnly Started As Date = Today
    Const FirstDay As Integer = 12
    Const PeakPower As Double = 2000       ' W at noon on a clear day
    Const Sunrise As Integer = 360         ' minutes after midnight
    Const DayLength As Integer = 840       ' minutes of sun
    Const WhPerTenth As Double = 23.26     ' heats the 200 l tank by 0.1 °C
    Const MorningTemp As Integer = 350     ' tenths of °C
    Const SolarTarget As Integer = 600
    Const GridTarget As Integer = 500
    Const GridStart As Integer = 300       ' minutes after noon
    Const GridPower As Double = 2000       ' W

    Sub Main()
        Dim line As String = Console.ReadLine()
        Do While line IsNot Nothing
            Console.WriteLine(line)
            Console.WriteLine(Answer(line.Trim()))
            line = Console.ReadLine()
        Loop
    End Sub

    Function Answer(command As String) As String
        Dim now As Integer = Date.Now.Hour * 60 + Date.Now.Minute
        Dim words() As String = command.Split(" "c)
        Select Case words(0)
            Case "rs"
                Return Current(now)
            Case "rpd"
                Return Hourly(now, AddressOf Power)
            Case "rtd"
                Return Hourly(now, AddressOf WaterTemp)
            Case "rdl"
                Dim day As Integer
                If words.Length > 1 AndAlso Integer.TryParse(words(1), day) AndAlso day >= 1 AndAlso day <= OperatingDay() Then
                    Return LogDay(day, If(day = OperatingDay(), now, 1440))
                End If
                Return "end"
        End Select
        Return ""
    End Function

    Function OperatingDay() As Integer
        Return FirstDay + (Today - Started).Days
    End Function

    ' Between 0.15 and 1: a day's share of a clear day's sun.
    Function Weather(day As Integer) As Double
        Return 0.15 + 0.85 * ((day * 7) Mod 10) / 9
    End Function

    Function SunMinutes(minute As Integer) As Integer
        Return Math.Max(0, Math.Min(DayLength, minute - Sunrise))
    End Function

    Function Power(day As Integer, minute As Integer) As Double
        If minute <= Sunrise OrElse minute >= Sunrise + DayLength Then Return 0
        Return PeakPower * Weather(day) * Math.Sin(Math.PI * SunMinutes(minute) / DayLength)
    End Function

    Function SolarEnergy(day As Integer, minute As Integer) As Double
        Return PeakPower * Weather(day) * DayLength / Math.PI / 60 * (1 - Math.Cos(Math.PI * SunMinutes(minute) / DayLength))
    End Function

    ' The grid heats from GridStart after noon while the sun left the tank below GridTarget.
    Function GridEnergy(day As Integer, minute As Integer) As Double
        Dim needed As Double = (GridTarget - SolarTemp(day, minute)) * WhPerTenth
        Dim minutes As Integer = minute - 720 - GridStart
        If needed <= 0 OrElse minutes <= 0 Then Return 0
        Return Math.Min(needed, GridPower * minutes / 60)
    End Function

    Function SolarTemp(day As Integer, minute As Integer) As Integer
        Return CInt(Math.Min(SolarTarget, MorningTemp + SolarEnergy(day, minute) / WhPerTenth))
    End Function

    Function WaterTemp(day As Integer, minute As Integer) As Double
        Return SolarTemp(day, minute) + CInt(GridEnergy(day, minute) / WhPerTenth)
    End Function

    Function Fields(ParamArray values() As Object) As String
        Dim line As String = ""
        For Each value As Object In values
            line &= String.Format(Globalization.CultureInfo.InvariantCulture, "{0}", value) & vbTab
        Next
        Return line
    End Function

    Function Hourly(now As Integer, value As Func(Of Integer, Integer, Double)) As String
        Dim values As New List(Of Object)
        For minute As Integer = 0 To now Step 60
            values.Add(CInt(value(OperatingDay(), minute)))
        Next
        Return Fields(values.ToArray())
    End Function

    Function LogDay(day As Integer, minute As Integer) As String
        Return Fields(day, SunMinutes(minute), CInt(SolarEnergy(day, minute)), CInt(GridEnergy(day, minute)),
                      MorningTemp, CInt(WaterTemp(day, minute)))
    End Function

    Function Current(now As Integer) As String
        Dim day As Integer = OperatingDay()
        Dim watts As Double = Power(day, now)
        Dim volts As Double = If(watts > 0, 270 + watts / 50, 0)
        Dim total As Double = SolarEnergy(day, now)
        For past As Integer = 1 To day - 1
            total += SolarEnergy(past, 1440)
        Next
        Dim heating As Integer = If(GridEnergy(day, now) > GridEnergy(day, now - 1), 1, 0)
        Return Fields(0, "2.1", day, If(watts > 0, 1, 0), 1, 1, heating,
                      CInt(WaterTemp(day, now)), MorningTemp, CInt(WaterTemp(day, now)), SolarTarget, GridTarget,
                      CInt(30 + watts / 100), 1000, 0,
                      Math.Round(volts, 1), Math.Round(If(volts > 0, watts / volts, 0), 2), CInt(watts),
                      CInt(SolarEnergy(day, now)), CInt(total), CInt(GridEnergy(day, now)), 0, 0, 0,
                      now, SunMinutes(now), GridStart, If(watts > 0, 1, 0), "100123")
    End Function
End Module
