''' <summary>
''' Shows Form1's default instance from My.Forms and checks its start state: the title, the red
''' indicator, day 9999, interval 2 and both timers off.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsRedIndicatorDay9999Interval2AndTimersOff()
        Using form As Form1 = ELWA.My.MyProject.Forms.Form1
            form.Show()
            Assert.Equal("ELWA / aktuelle Betriebsdaten", form.Text)
            Assert.Equal(Color.Red, form.TextBox36.BackColor)
            Assert.Equal("9999", form.TextBox33.Text)
            Assert.Equal("2", form.TextBox34.Text)
            Assert.False(form.Timer1.Enabled)
            Assert.False(form.Timer2.Enabled)
        End Using
    End Sub
End Class
