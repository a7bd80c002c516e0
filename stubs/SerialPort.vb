' Stand-in for System.IO.Ports.SerialPort, compiled in only where the OS is not Windows (see
' src/Lichterpracht.vbproj): Mono's own port cannot be created with DiscardNull set nor open a
' pseudo terminal. It holds only the members the program calls. The port is the device file that
' PortName names, read and written through the C library. DataReceived is posted to the thread
' that opened the port, as Mono's Windows Forms hangs when a control is changed from another thread.
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading

Namespace Global.System.IO.Ports

    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub SerialDataReceivedEventHandler(sender As Object, e As SerialDataReceivedEventArgs)

    Public Class SerialPort
        Inherits Component

        Private Structure pollfd
            Public fd As Integer
            Public events As Short
            Public revents As Short
        End Structure

        <DllImport("libc", EntryPoint:="open", SetLastError:=True)>
        Private Shared Function c_open(pfad As String, flags As Integer) As Integer
        End Function
        <DllImport("libc", EntryPoint:="read", SetLastError:=True)>
        Private Shared Function c_read(fd As Integer, puffer As Byte(), anzahl As IntPtr) As IntPtr
        End Function
        <DllImport("libc", EntryPoint:="write", SetLastError:=True)>
        Private Shared Function c_write(fd As Integer, puffer As Byte(), anzahl As IntPtr) As IntPtr
        End Function
        <DllImport("libc", EntryPoint:="close")>
        Private Shared Function c_close(fd As Integer) As Integer
        End Function
        <DllImport("libc", EntryPoint:="poll")>
        Private Shared Function c_poll(ByRef fds As pollfd, anzahl As UInteger, timeout As Integer) As Integer
        End Function

        Private Const O_RDWR As Integer = 2, O_NOCTTY As Integer = &H100, POLLIN As Short = 1

        Private fd As Integer = -1
        Private leser As Thread
        Private kontext As SynchronizationContext
        Private ReadOnly empfangen As New List(Of Byte)

        ''' <summary>
        ''' BaudRate and DtrEnable are only stored here: Open never sets the device's speed or DTR
        ''' line, which the framework's SerialPort applies on opening.
        ''' </summary>
        Public Property BaudRate As Integer = 9600
        Public Property PortName As String = "COM1"
        Public Property DtrEnable As Boolean
        Public Property DiscardNull As Boolean

        Public Event DataReceived As SerialDataReceivedEventHandler

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Shared Function GetPortNames() As String()
            Dim namen As New List(Of String)
            For Each muster In {"ttyUSB*", "ttyACM*"}
                namen.AddRange(IO.Directory.GetFiles("/dev", muster))
            Next
            namen.Sort()
            Return namen.ToArray()
        End Function

        Public Sub Open()
            If fd >= 0 Then Throw New InvalidOperationException("The port is already open.")
            fd = c_open(PortName, O_RDWR Or O_NOCTTY)
            If fd < 0 Then Throw New IO.IOException("The port '" & PortName & "' cannot be opened (errno " & Marshal.GetLastWin32Error() & ").")
            ' With no context current at Open, the plain SynchronizationContext posts to the
            ' thread pool, so DataReceived comes on a pool thread, as with the framework's port.
            kontext = If(SynchronizationContext.Current, New SynchronizationContext())
            leser = New Thread(AddressOf lesen) With {.IsBackground = True}
            leser.Start(fd)
        End Sub

        Public Sub Close()
            If fd < 0 Then Return
            Dim alt = fd
            fd = -1
            leser.Join()
            c_close(alt)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Sub Write(text As String)
            Dim bytes = Encoding.ASCII.GetBytes(text)
            Write(bytes, 0, bytes.Length)
        End Sub

        Public Sub Write(buffer As Byte(), offset As Integer, count As Integer)
            If fd < 0 Then Throw New InvalidOperationException("The port is closed.")
            Dim teil(count - 1) As Byte
            Array.Copy(buffer, offset, teil, 0, count)
            ' A short write throws here, whereas the framework's Write keeps going until every
            ' byte is sent or WriteTimeout passes.
            If c_write(fd, teil, New IntPtr(count)).ToInt64() <> count Then
                Throw New IO.IOException("Writing to '" & PortName & "' failed (errno " & Marshal.GetLastWin32Error() & ").")
            End If
        End Sub

        Public Function ReadExisting() As String
            SyncLock empfangen
                Dim text = Encoding.ASCII.GetString(empfangen.ToArray())
                empfangen.Clear()
                Return text
            End SyncLock
        End Function

        ' Waits for bytes in steps of 100 ms, so that Close ends it within one step.
        Private Sub lesen(meinFd As Object)
            Dim puffer(255) As Byte
            Dim fds As New pollfd With {.fd = meinFd, .events = POLLIN}
            Do While fd = meinFd
                If c_poll(fds, 1, 100) <= 0 Then Continue Do
                Dim n = c_read(meinFd, puffer, New IntPtr(puffer.Length)).ToInt32()
                If n <= 0 Then Exit Do
                SyncLock empfangen
                    For i = 0 To n - 1
                        If Not (DiscardNull AndAlso puffer(i) = 0) Then empfangen.Add(puffer(i))
                    Next
                End SyncLock
                kontext.Post(Sub() RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs()), Nothing)
            Loop
        End Sub
    End Class

End Namespace
