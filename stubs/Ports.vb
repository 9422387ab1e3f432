' Stand-in for one member of Visual Basic's run-time library, compiled into ELWA only off Windows.
' Under Mono on Linux My.Computer.Ports.SerialPortNames lists /dev/tty* names, never the COMn names
' that Form1 looks for. This one lists the COM* entries of the working folder, where stubs/start
' and tests/run link the stand-in device's pseudo-terminal as COM3. OpenSerialPort stays the
' runtime's: Mono opens "COM3" as a path relative to the working folder.
Namespace My
    Partial Friend Class MyComputer
        Private ReadOnly m_Ports As New FolderPorts

        Public Shadows ReadOnly Property Ports As FolderPorts
            Get
                Return m_Ports
            End Get
        End Property
    End Class

    Friend Class FolderPorts
        Inherits Microsoft.VisualBasic.Devices.Ports

        Public Shadows ReadOnly Property SerialPortNames As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
            Get
                Dim names As New List(Of String)
                For Each entry As String In IO.Directory.GetFileSystemEntries(".", "COM*")
                    names.Add(IO.Path.GetFileName(entry))
                Next
                names.Sort()
                Return names.AsReadOnly()
            End Get
        End Property
    End Class
End Namespace
