''' <summary>
''' A pseudo-terminal that plays the radio for one test: the form opens its slave side by name, and
''' the test reads from the master side exactly what the radio would have received. The test holds
''' the slave side open too, so nothing is lost when the program closes the port.
''' </summary>
Friend Class Radio
    Implements IDisposable

    Private Const O_RDWR As Integer = 2, O_NOCTTY As Integer = &H100, O_NONBLOCK As Integer = &H800
    Private ReadOnly master As Integer, slave As Integer
    Public ReadOnly Path As String

    Public Sub New()
        master = posix_openpt(O_RDWR Or O_NOCTTY Or O_NONBLOCK)
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then
            Throw New IOException("no pseudo-terminal: errno " & Marshal.GetLastWin32Error())
        End If
        Path = Marshal.PtrToStringAnsi(ptsname(master))
        slave = open(Path, O_RDWR Or O_NOCTTY)
    End Sub

    ''' <summary>Everything the program has written to the port since the last call.</summary>
    Public Function Received() As String
        Dim text As New StringBuilder()
        Dim buffer(255) As Byte
        Do
            Dim count As Integer = read(master, buffer, New IntPtr(buffer.Length)).ToInt32()
            If count <= 0 Then Return text.ToString()
            text.Append(Encoding.ASCII.GetString(buffer, 0, count))
        Loop
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        close(slave)
        close(master)
    End Sub

    <DllImport("libc", SetLastError:=True)>
    Private Shared Function posix_openpt(flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)>
    Private Shared Function grantpt(fd As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)>
    Private Shared Function unlockpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")>
    Private Shared Function ptsname(fd As Integer) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)>
    Private Shared Function open(path As String, flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)>
    Private Shared Function read(fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")>
    Private Shared Function close(fd As Integer) As Integer
    End Function
End Class
