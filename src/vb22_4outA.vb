Namespace SScada
''' <summary>
''' Opens a serial port with the port number, speed and labels read from a local file, then lets
''' four buttons switch outputs on the device. Each button's colour holds the output state: a click
''' sends an on or off command chosen by that colour. The colour changes only when the device sends
''' back a matching message. Replies arrive on a worker thread and are handed to the UI thread
''' before being matched. Saving rewrites the file and then runs the same open sequence again, so
''' new port settings take effect at once.
''' </summary>
Public Class vb22_4outA
    ''' <summary>
    ''' Holds only the port number, such as "1"; the "COM" prefix is added when the port is opened.
    ''' </summary>
    Private COM As String
    Private BAUD As String
    Private ID As String
    Dim AppMemFile As String
    ''' <summary>
    ''' Shared between the receive handler and OnComFarbanje, which trims it in place before
    ''' matching.
    ''' </summary>
    Private RxStr1 As String
    ''' <summary>
    ''' Received text that is not yet a whole reply ended by CR LF.
    ''' </summary>
    Private RxBuffer As String = ""
    Dim UPort As String

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Quanono.com: " & Me.Name
        AppMemFile = "AppMem"
        Form1A()
    End Sub

    ''' <summary>
    ''' The output buttons are enabled only when the port opens; any failure leaves them disabled
    ''' and shows the reason in pink.
    ''' </summary>
    Private Sub Form1A()
        Threading.Thread.Sleep(1000)
        LoadSettings()
        LblMsg.BackColor = Color.LightGreen
        LblMsg.Text = "COM" & COM & " ok"
        Try
            With SerialPort1
                .PortName = "COM" & COM
                .BaudRate = CInt(BAUD)
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
                ' A threshold of 1 raises DataReceived as soon as any byte arrives, so one reply
                ' can be split over several events.
                .ReceivedBytesThreshold = 1
                .NewLine = vbCrLf
            End With
            SerialPort1.Open()
            GroupBox2.Enabled = True
        Catch ex As Exception
            LblMsg.BackColor = Color.LightPink
            LblMsg.Text = "Error opening port: " & ex.Message
            SerialPort1.Close()
            GroupBox2.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' Fields are read in the order MySaveSettings writes them. If the file is missing, the port
    ''' and speed fall back to 1 and 9600, and the labels keep their designer text.
    ''' </summary>
    Private Sub LoadSettings()
        On Error GoTo L1
        FileOpen(1, AppMemFile, OpenMode.Input)
        Input(1, COM)
        Input(1, BAUD)
        Input(1, txtLabel1.Text)
        Input(1, txtLabel2.Text)
        Input(1, txtLabel3.Text)
        Input(1, txtLabel4.Text)

        FileClose(1)
L0:
        txtCom.Text = COM
        txtBaud.Text = BAUD
        Exit Sub
L1:
        FileClose(1)
        COM = 1
        BAUD = 9600
        ID = "1"
        GoTo L0
    End Sub

    ''' <summary>
    ''' Silver means off, so a click sends the on command; green sends the off command. Any other
    ''' colour sends nothing.
    ''' </summary>
    Private Sub cmdOut2_Click(sender As Object, e As EventArgs) Handles cmdOut2.Click
        If cmdOut2.BackColor = Color.Silver Then
            SerialPort1.Write("O2H" & vbCr)
        ElseIf cmdOut2.BackColor = Color.LightGreen Then
            SerialPort1.Write("O2L" & vbCr)
        End If
    End Sub

    Private Sub cmdOut3_Click(sender As Object, e As EventArgs) Handles cmdOut3.Click
        If cmdOut3.BackColor = Color.Silver Then
            SerialPort1.Write("O3H" & vbCr)
        ElseIf cmdOut3.BackColor = Color.LightGreen Then
            SerialPort1.Write("O3L" & vbCr)
        End If
    End Sub

    Private Sub cmdOut4_Click(sender As Object, e As EventArgs) Handles cmdOut4.Click
        If cmdOut4.BackColor = Color.Silver Then
            SerialPort1.Write("O4H" & vbCr)
        ElseIf cmdOut4.BackColor = Color.LightGreen Then
            SerialPort1.Write("O4L" & vbCr)
        End If
    End Sub

    Private Sub cmdOut1_Click_1(sender As Object, e As EventArgs) Handles cmdOut1.Click
        If cmdOut1.BackColor = Color.Silver Then
            SerialPort1.Write("O1H" & vbCr)
        ElseIf cmdOut1.BackColor = Color.LightGreen Then
            SerialPort1.Write("O1L" & vbCr)
        End If
    End Sub

    Private Sub MySaveSettings()
        COM = txtCom.Text
        BAUD = txtBaud.Text
        FileOpen(1, AppMemFile, OpenMode.Output)
        ' Write emits quoted, comma-separated fields, one line per call, which Input reads back
        ' field by field.
        Write(1, COM, BAUD)
        Write(1, txtLabel1.Text, txtLabel2.Text, txtLabel3.Text, txtLabel4.Text)
        FileClose(1)
    End Sub

    Private Sub cmdSaveAll_Click(sender As Object, e As EventArgs) Handles cmdSaveAll.Click
        MySaveSettings()
        ' The port must be closed first, because Form1A opens it again.
        SerialPort1.Close()
        Form1A()
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()
        End If
    End Sub

    Private Sub SerialPort1_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try
            Dim rx As String
            rx = SerialPort1.ReadExisting()
            ' BeginInvoke runs the update on the UI thread without waiting for it, so a Close there
            ' never waits on this handler. Each whole reply in RxBuffer is matched on its own.
            BeginInvoke(Sub()
                            RxBuffer &= rx
                            Do While InStr(RxBuffer, vbCrLf) > 0
                                RxStr1 = Strings.Left(RxBuffer, InStr(RxBuffer, vbCrLf) + 1)
                                RxBuffer = Mid(RxBuffer, Len(RxStr1) + 1)
                                LblMsg.Text = RxStr1
                                OnComFarbanje()
                            Loop
                        End Sub)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OnComFarbanje()
        Dim Lenght As Integer

        Lenght = Len(RxStr1)
        ' Each reply comes whole with its CR LF, so "O2H" & vbCrLf (5 characters) becomes "O2H".
        RxStr1 = Strings.Left(RxStr1, Lenght - 2)

        If RxStr1 = "O1H" Then
            cmdOut1.BackColor = Color.LightGreen
        End If
        If RxStr1 = "O1L" Then
            cmdOut1.BackColor = Color.Silver
        End If
        If RxStr1 = "O2H" Then
            cmdOut2.BackColor = Color.LightGreen
        End If
        If RxStr1 = "O2L" Then
            cmdOut2.BackColor = Color.Silver
        End If
        If RxStr1 = "O3H" Then
            cmdOut3.BackColor = Color.LightGreen
        End If
        If RxStr1 = "O3L" Then
            cmdOut3.BackColor = Color.Silver
        End If
        If RxStr1 = "O4H" Then
            cmdOut4.BackColor = Color.LightGreen
        End If
        If RxStr1 = "O4L" Then
            cmdOut4.BackColor = Color.Silver
        End If
    End Sub

End Class
End Namespace
