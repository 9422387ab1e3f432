''' <summary>
''' Drives a device over a serial port from a Windows form: the user picks a COM port, then polls
''' status on Timer1, sends single commands, or reads a numbered log. Every exchange goes through
''' ReceiveSerialData, which opens the port, writes one command line, returns the second reply line
''' or an error text, and closes the port again. Status replies are tab-separated and are split into
''' TextBox1–TextBox29 by rs_string_separation, and log lines are split by
''' LogData_string_separation. Both parsers use the Shared tpos_* and data_nr fields as scratch
''' state. Handlers check that the selected item starts with "COM" before any port access.
''' </summary>
Public Class Form1
    Public Shared Zähler As Long

    Private Sub Form1_Load_1(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both timers start disabled, and polling begins only from Button2. TextBox33 defaults to
        ' log record 9999, and TextBox36 stays red until a COM port is chosen.
        Timer1.Enabled = False
        Timer2.Enabled = False
        TextBox33.Text = "9999"
        TextBox35.Visible = False
        TextBox36.Visible = True
        TextBox36.BackColor = Color.Red
        Label44.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer1.Enabled = False
        Timer2.Enabled = False
        TextBox35.Visible = False
        TextBox36.Visible = True
        TextBox36.BackColor = Color.Red
        Label44.Visible = False
        ' Only names not already in the list are added, so repeated searches create no duplicate
        ' entries.
        For Each sp As String In My.Computer.Ports.SerialPortNames
            If Not ComboBox1.Items.Contains(sp) Then ComboBox1.Items.Add(sp)
        Next
        ' Turns the indicator green only if an item starting with "COM" is already selected; a
        ' fresh search alone leaves it red.
        If Mid(ComboBox1.SelectedItem, 1, 3) = "COM" Then
            TextBox36.Visible = True
            TextBox36.BackColor = Color.Green
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' With no port selected the prefix test fails, so the timer never starts without a port.
        If Mid(ComboBox1.SelectedItem, 1, 3) <> "COM" Then
            MsgBox("Bitte erst den COM-Port suchen und in ComboBox festlegen")
        ElseIf Val(TextBox34.Text) <= 0 Then
            ' Val returns 0 for empty or non-numeric text, and a Windows Forms timer rejects an
            ' interval below 1.
            MsgBox("Bitte das Intervall in Sekunden eingeben")
        Else
            Label44.Visible = False
            ' TextBox34 holds seconds: "2" gives 2000 ms.
            Timer1.Interval = Val(TextBox34.Text) * 1000
            Timer1.Enabled = True
            TextBox35.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Holds the most recent reply text from ReceiveSerialData and is shared by all buttons and the
    ''' poll timer.
    ''' </summary>
    Public Shared Ergebnis_String As String

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Label44.Visible = False
        If Mid(ComboBox1.SelectedItem, 1, 3) <> "COM" Then
            MsgBox("Bitte erst den COM-Port suchen und in ComboBox festlegen")
        Else
            ' Polling is stopped first so that the next Timer1 tick does not clear and overwrite
            ' the reply shown in TextBox99.
            Timer1.Enabled = False
            Timer2.Enabled = False
            TextBox35.Visible = False
            TextBox99.Text = ""
            Ergebnis_String = ReceiveSerialData(ComboBox1.SelectedItem, "rpd" + vbCrLf)
            TextBox99.Text = Ergebnis_String
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Label44.Visible = False
        If Mid(ComboBox1.SelectedItem, 1, 3) <> "COM" Then
            MsgBox("Bitte erst den COM-Port suchen und in ComboBox festlegen")
        Else
            ' Same pattern as Button3; only the command differs.
            Timer1.Enabled = False
            Timer2.Enabled = False
            TextBox35.Visible = False
            TextBox99.Text = ""
            Ergebnis_String = ReceiveSerialData(ComboBox1.SelectedItem, "rtd" + vbCrLf)
            TextBox99.Text = Ergebnis_String
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Label44.Visible = True
        If Mid(ComboBox1.SelectedItem, 1, 3) <> "COM" Then
            MsgBox("Bitte erst den COM-Port suchen und in ComboBox festlegen")
        Else
            Timer1.Enabled = False
            TextBox35.Visible = True
            TextBox35.BackColor = Color.Yellow
            ' Starts one below the entered record, so the increment at the top of the loop
            ' requests that record first: "5" sends "rdl 5", then "rdl 6", and so on. An empty box
            ' gives Val 0 and starts at "rdl 0".
            Dim i As Integer = Val(TextBox33.Text) - 1
            TextBox99.Text = ""
            Do
                i = i + 1
                Ergebnis_String = ReceiveSerialData(ComboBox1.SelectedItem, "rdl " & i & vbCrLf)
                ' A reply without tabs is ReceiveSerialData's failure text: it is shown and ends the log.
                If Mid(Ergebnis_String, 1, 3) <> "end" Then TextBox99.Text &= If(InStr(Ergebnis_String, vbTab) > 0, LogData_string_separation(Ergebnis_String), Ergebnis_String) & vbCrLf
            Loop Until Mid(Ergebnis_String, 1, 3) = "end" Or InStr(Ergebnis_String, vbTab) = 0
            ' Green marks the end of the read, whether it stopped at an "end" reply or at an error
            ' text.
            TextBox35.BackColor = Color.Green
            ' Moves the caret to the end so the last appended line is visible.
            TextBox99.SelectionStart = TextBox99.TextLength
            TextBox99.ScrollToCaret()
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Selecting a port only marks it as chosen; no port is opened here, because each command
        ' opens the port itself.
        If Mid(ComboBox1.SelectedItem, 1, 3) = "COM" Then
            TextBox36.Visible = True
            TextBox36.BackColor = Color.Green
            TextBox30.Text = ComboBox1.SelectedItem & " verbunden"
        End If
    End Sub
    ''' <summary>
    ''' Scratch state for the tab splitter in both parsers: the scan position, the start and length
    ''' of the field being collected, and the next field index. Stunde and Minute hold hours and
    ''' minutes while durations are formatted.
    ''' </summary>
    Public Shared tpos_start As Long
    Public Shared tpos_length As Long
    Public Shared tpos_count As Long
    Public Shared tpos As Long
    Public Shared data_nr As Long
    Public Shared Minute As Long
    Public Shared Stunde As Long

    ''' <summary>
    ''' Splits a tab-separated log line and rebuilds it with fields 5 and 6 scaled by one tenth.
    ''' Fields are numbered from 1, and only text followed by a tab is stored, so anything after the
    ''' last tab is dropped.
    ''' </summary>
    Public Function LogData_string_separation(ByVal data_received As String)

        Dim substring_i(40) As String
        Dim i As Integer
        Dim data_string As String
        Dim tlen As Long
        tpos_count = 1
        tpos_start = 1
        tpos_length = 1
        data_nr = 1
        tlen = Len(data_received)
        tpos_count = 1
        While tpos_count <= tlen
            If Mid(data_received, tpos_count, 1) = Chr(9) Then
                ' tpos_length runs one past the field length because it starts at 1: for "ab<tab>"
                ' the tab is seen at position 3 with tpos_length 3, so Mid takes the 2 characters
                ' "ab".
                substring_i(data_nr) = Mid(data_received, tpos_start, tpos_length - 1)
                tpos_start = tpos_count + 1
                tpos_length = 1
                data_nr = data_nr + 1
            Else
                tpos_length = tpos_length + 1
            End If
            tpos_count = tpos_count + 1
        End While

        i = 1
        Do
            data_string = substring_i(1) + Chr(9) + substring_i(2) + Chr(9) + substring_i(3) + Chr(9) + substring_i(4) + Chr(9)
            ' A raw value of 235 becomes "23.5"; an empty or missing field gives Val 0 and "0.0".
            data_string = data_string + Format(Val(substring_i(5)) / 10, "#0.0") + Chr(9) + Format(Val(substring_i(6)) / 10, "#0.0")
            i = i + 1
        Loop Until i = 7

        Return data_string
    End Function

    ''' <summary>
    ''' Parses the tab-separated status reply to "rs" and writes it straight into the form: field n
    ''' goes to TextBox n for n from 1 to 29, and selected boxes are then rescaled in place. Returns
    ''' Nothing.
    ''' </summary>
    Public Function rs_string_separation(ByVal data_received As String)

        Dim substring_i(40) As String
        Dim i As Integer
        Dim tlen As Long
        tpos_count = 1
        tpos_start = 1
        tpos_length = 1
        data_nr = 1
        tlen = Len(data_received)
        tpos_count = 1
        While tpos_count <= tlen
            If Mid(data_received, tpos_count, 1) = Chr(9) Then
                substring_i(data_nr) = Mid(data_received, tpos_start, tpos_length - 1)
                tpos_start = tpos_count + 1
                tpos_length = 1
                data_nr = data_nr + 1
            Else
                tpos_length = tpos_length + 1
            End If
            tpos_count = tpos_count + 1
        End While

        For i = 1 To 29 Step 1
            ' Controls are looked up by name, so the form must hold TextBox1 through TextBox29 as
            ' direct children. Fields missing from the reply leave their box empty.
            Me.Controls("TextBox" + CStr(i)).Text = substring_i(i)
        Next i


        ' Converts tenths to units: 235 shows as "23.5", and 5 shows as "00.5" because of the
        ' two-digit integer mask.
        TextBox8.Text = Format(Val(TextBox8.Text) / 10, "#00.0")
        TextBox9.Text = Format(Val(TextBox9.Text) / 10, "#00.0")
        TextBox10.Text = Format(Val(TextBox10.Text) / 10, "#00.0")
        TextBox11.Text = Format(Val(TextBox11.Text) / 10, "#00.0")
        TextBox12.Text = Format(Val(TextBox12.Text) / 10, "#00.0")
        ' Divides by 1000: 12345 shows as "12.3".
        TextBox20.Text = Format(Val(TextBox20.Text) / 1000, "#00.0")
        TextBox16.Text = Format(Val(TextBox16.Text), "#0.0")
        TextBox17.Text = Format(Val(TextBox17.Text), "#0.00")
        TextBox18.Text = Format(Val(TextBox18.Text), "#00")
        ' Fields 25 to 27 are minute counts shown as hours:minutes, overwriting the raw values
        ' copied above: 135 gives Stunde 2 and Minute 15, shown as "2:15".
        Stunde = Val(substring_i(27)) \ 60
        Minute = substring_i(27) - Stunde * 60
        TextBox27.Text = Format(Stunde, "#0") + ":" + Format(Minute, "00")
        Stunde = Val(substring_i(26)) \ 60
        Minute = substring_i(26) - Stunde * 60
        TextBox26.Text = Format(Stunde, "#0") + ":" + Format(Minute, "00")
        Stunde = Val(substring_i(25)) \ 60
        Minute = substring_i(25) - Stunde * 60
        TextBox25.Text = Format(Stunde, "#0") + ":" + Format(Minute, "00")

        TextBox28.Text = "oben"
        ' A field of 0 shows "unten"; any other value keeps "oben".
        If substring_i(28) = 0 Then
            TextBox28.Text = "unten"
        End If

    End Function
    ''' <summary>
    ''' Runs every TextBox34 seconds once Button2 enables it: it requests status, spreads it over
    ''' the text boxes, then shows the raw reply.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TextBox99.Text = ""
        Ergebnis_String = ReceiveSerialData(ComboBox1.SelectedItem, "rs" + vbCrLf)
        rs_string_separation(Ergebnis_String)
        TextBox99.Text = Ergebnis_String
    End Sub

    ''' <summary>
    ''' Alternates TextBox35 between yellow and spring green; any other starting colour is set to
    ''' yellow first.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        TextBox35.Visible = True
        If TextBox35.BackColor = Color.Yellow Then
            TextBox35.BackColor = Color.SpringGreen
        Else
            TextBox35.BackColor = Color.Yellow
        End If
    End Sub

    ''' <summary>
    ''' Opens the named port at 9600 baud for a single exchange and returns the reply as text. Every
    ''' failure is returned as a message string rather than an exception, so callers tell errors
    ''' from data only by content, as Button5 does by looking for tabs.
    ''' </summary>
    Function ReceiveSerialData(ByVal com_port As String, ByVal command As String)

        Dim data_string, Answer As String
        data_string = ""
        ' In VB a Nothing string compares equal to "", so these tests catch a missing selection.
        If com_port = Nothing Or com_port = "" Then
            data_string = "Zuerst COM-Port auswählen !!"
            Return data_string
        End If
        Dim ELWA_SerialPort As IO.Ports.SerialPort = Nothing
        Try
            ' Create a new SerialPort object
            ELWA_SerialPort = My.Computer.Ports.OpenSerialPort(com_port, 9600)
            ' Each ReadLine waits at most 10 seconds before throwing TimeoutException.
            ELWA_SerialPort.ReadTimeout = 10000
            ' Send data to the serial port. 
            ELWA_SerialPort.Write(command)
            ' Wait and read data from the serial port.
            Answer = ELWA_SerialPort.ReadLine
            ' The first line read is discarded; only the second line becomes the reply.
            Answer = ELWA_SerialPort.ReadLine
            If Answer Is Nothing Or Answer = "" Then
                data_string = "Nix empfangen"
            Else
                data_string = data_string + Answer
            End If
        Catch ex As TimeoutException
            ' Output a warning message if the read timed out.
            data_string = "Error: Serial Port read timed out."
        Catch ex As Exception
            ' A busy or missing port cannot be opened.
            data_string = "Error: " + ex.Message
        Finally
            ' The port is closed after failures too, so the next call can open it again.
            If ELWA_SerialPort IsNot Nothing Then
                ' Close the serial port.
                ELWA_SerialPort.Close()
            End If
        End Try
        Return data_string
    End Function

    ''' <summary>
    ''' This handler and the next are both attached to TextBox33.KeyPress. Each lets through only
    ''' the digits 0–9 (codes 48–57) and Backspace (8), and marks any other key as handled so it is
    ''' not typed.
    ''' </summary>
    Private Sub TextBox33_KeyPress_1(sender As Object, e As KeyPressEventArgs) Handles TextBox33.KeyPress
        Dim K As Integer = Asc(e.KeyChar)

        If (K >= 48 AndAlso K <= 57) OrElse K = 8 Then
            'erlaubt alle KEy9
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same filter as the handler above.
    ''' </summary>
    Private Sub TextBox33_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox33.KeyPress
        Dim K As Integer = Asc(e.KeyChar)

        If (K >= 48 AndAlso K <= 57) OrElse K = 8 Then
            'erlaubt alle KEy9
        Else
            e.Handled = True
        End If
    End Sub
End Class
