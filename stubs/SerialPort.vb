' Stand-in for System.dll's SerialPort where Mono's can't serve (see shared/NOTES.md), compiled only
' when the build is not on Windows. Open opens PortName as a path, such as the COM<n> link that
' stubs/device.py makes; a reader thread gathers what arrives and raises DataReceived off the UI
' thread, as the real port does. Only the members the Visual Basic forms call are here.
Namespace System.IO.Ports
    Friend Class SerialPort
        Inherits ComponentModel.Component

        Public Property PortName As String
        Public Property BaudRate As Integer
        Public Property Parity As Parity
        Public Property DataBits As Integer
        Public Property StopBits As StopBits
        Public Property ReceivedBytesThreshold As Integer
        Public Property NewLine As String
        Public Event DataReceived As SerialDataReceivedEventHandler

        Private Writer As FileStream
        Private Received As String = ""

        Public Sub New(container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return Writer IsNot Nothing
            End Get
        End Property

        Public Sub Open()
            Dim Reader As New FileStream(PortName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
            Writer = New FileStream(PortName, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
            Dim Own As FileStream = Writer
            ' The board side returns from a read after 0.1 s without data, so the thread sees Close.
            Dim Listener As New Threading.Thread(
                Sub()
                    Dim Buffer(255) As Byte
                    Do While Writer Is Own
                        Dim Count As Integer = Reader.Read(Buffer, 0, Buffer.Length)
                        If Count > 0 Then
                            SyncLock Me
                                Received &= Text.Encoding.ASCII.GetString(Buffer, 0, Count)
                            End SyncLock
                            RaiseEvent DataReceived(Me, Nothing)
                        End If
                    Loop
                    Reader.Close()
                End Sub)
            Listener.IsBackground = True
            Listener.Start()
        End Sub

        Public Sub Write(value As String)
            If Writer Is Nothing Then Throw New InvalidOperationException("The port is closed.")
            Dim Bytes As Byte() = Text.Encoding.ASCII.GetBytes(value)
            Writer.Write(Bytes, 0, Bytes.Length)
            Writer.Flush()
        End Sub

        Public Function ReadExisting() As String
            SyncLock Me
                ReadExisting = Received
                Received = ""
            End SyncLock
        End Function

        Public Sub Close()
            If Writer Is Nothing Then Return
            Writer.Close()
            Writer = Nothing
        End Sub
    End Class
End Namespace
