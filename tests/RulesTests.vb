''' <summary>
''' Checks Form1's rules without a device. The first test feeds rs_string_separation 29 tab-ended
''' fields, where array element i lands at reply position i-1: 253 tenths shows 25.3, 12345 Wh shows
''' 12.3 kWh, 125 minutes shows 2:05, and 0 shows unten. The second test raises KeyPress on
''' TextBox33 through the protected OnKeyPress by reflection and checks which keys are swallowed.
''' </summary>
Public Class RulesTests
    <Fact>
    Public Sub CurrentDataScalesTenthsKwhMinutesAndPositionZero()
        Using form As New Form1()
            Dim fields(29) As String
            For i As Integer = 1 To 29
                fields(i) = "1"
            Next
            fields(8) = "253"
            fields(20) = "12345"
            fields(25) = "125"
            fields(28) = "0"
            form.rs_string_separation(String.Join(vbTab, fields, 1, 29) & vbTab)
            Assert.Equal("25.3", form.TextBox8.Text)
            Assert.Equal("12.3", form.TextBox20.Text)
            Assert.Equal("2:05", form.TextBox25.Text)
            Assert.Equal("unten", form.TextBox28.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("5"c, False)>
    <InlineData(ChrW(8), False)>
    <InlineData("a"c, True)>
    Public Sub DataLogDayBoxLetsOnlyDigitsAndBackspaceThrough(key As Char, swallowed As Boolean)
        Using form As New Form1()
            Dim e As New KeyPressEventArgs(key)
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.TextBox33, {e})
            Assert.Equal(swallowed, e.Handled)
        End Using
    End Sub
End Class
