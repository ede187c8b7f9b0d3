Namespace SScada
''' <summary>
''' Polls a serial measuring device and shows its readings. On load, the port number, speed and
''' eight captions are read from a local file and the port is opened. A working port enables the
''' value group. Start/Stop runs a two-second timer that sends "VAL" and a carriage return. Each
''' reply arrives on a worker thread and is marshalled to the UI thread. It is then split by its
''' four-character prefix into one of eight displays. Saving writes the settings, closes the port
''' and reopens it through the same routine used at load.
''' </summary>
Public Class vb22_8avA

    ''' <summary>
    ''' Holds only the port number; "COM" is prefixed when the port is named.
    ''' </summary>
    Private COM As String
    Private BAUD As String
    Private ID As String
    Private AppMemFile As String
    ''' <summary>
    ''' Shared between the DataReceived callback and OnComFarbanje, and only touched on the UI
    ''' thread through BeginInvoke.
    ''' </summary>
    Private RxStr1 As String
    ''' <summary>
    ''' Received text that is not yet a whole reply ended by CR LF.
    ''' </summary>
    Private RxBuffer As String = ""
    Private UPort As String

    Private Delegate Sub RxUpdate()

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Sensorlab.example: " + Me.Name

        AppMemFile = "AppMem"
        Form1A()
    End Sub

    ''' <summary>
    ''' Also called after saving, so the port must already be closed, as cmdSaveAll_Click does
    ''' before calling it.
    ''' </summary>
    Private Sub Form1A()
        System.Threading.Thread.Sleep(1000)

        LoadSettings()

        LblMsg.BackColor = Color.LightGreen
        LblMsg.Text = "COM" + COM + " ok"


        Try
            With SerialPort1
                .PortName = "COM" + COM
                ' Non-numeric baud text throws here and lands in the Catch, which turns the
                ' message pink and disables the value group.
                .BaudRate = CInt(BAUD)
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
                .ReceivedBytesThreshold = 1
                .NewLine = vbNewLine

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

    Private Sub LoadSettings()
        On Error GoTo L1

        ' Fields are read in the same order MySaveSettings writes them: port, speed, then captions
        ' 1 to 8.
        FileOpen(1, AppMemFile, OpenMode.Input)

        Input(1, COM) : Input(1, BAUD)
        Input(1, txtLabel1.Text) : Input(1, txtLabel2.Text) : Input(1, txtLabel3.Text)
        Input(1, txtLabel4.Text)
        Input(1, txtLabel5.Text) : Input(1, txtLabel6.Text) : Input(1, txtLabel7.Text)
        Input(1, txtLabel8.Text)

        FileClose(1)

L0:     'populate form with loaded settings
        txtCom.Text = COM
        txtBaud.Text = BAUD
        Exit Sub

L1:
        FileClose(1)
        ' Any read error, such as a missing file, ends here; the numbers convert implicitly to the
        ' strings "1" and "9600".
        COM = 1
        BAUD = 9600
        ID = "1"

        Resume L0


    End Sub


    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' A Save All that could not reopen the port leaves it closed; polling goes on once it opens.
        If SerialPort1.IsOpen Then SerialPort1.Write("VAL" & vbCr)
    End Sub

    Private Sub cmdRead_Click(sender As Object, e As EventArgs) Handles cmdRead.Click
        ' The button caption doubles as the polling state.
        If cmdRead.Text = "Start" Then
            LblMsg.Text = "Start..."
            cmdRead.Text = "Stop"
            Timer1.Enabled = True
        ElseIf cmdRead.Text = "Stop" Then
            LblMsg.Text = "Stop"
            cmdRead.Text = "Start"
            Timer1.Enabled = False
        Else

        End If
    End Sub

    Private Sub MySaveSettings()
        COM = txtCom.Text
        BAUD = txtBaud.Text

        ' Output mode replaces the whole file, and Write emits quoted, comma-separated fields that
        ' Input reads back one by one.
        FileOpen(1, AppMemFile, OpenMode.Output)
        'write to file system config data
        Write(1, COM, BAUD)

        Write(1, txtLabel1.Text, txtLabel2.Text, txtLabel3.Text, txtLabel4.Text)
        Write(1, txtLabel5.Text, txtLabel6.Text, txtLabel7.Text, txtLabel8.Text)

        FileClose(1)

    End Sub

    Private Sub cmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveAll.Click

        MySaveSettings()
        SerialPort1.Close()

        Form1A()
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If SerialPort1.IsOpen Then SerialPort1.Close()
    End Sub

    Private Sub SerialPort1_DataReceived(sender As Object, e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try
            Dim strx As String

            strx = SerialPort1.ReadExisting()

            ' BeginInvoke does not wait for the update, so a Close on the UI thread never waits on
            ' this handler; an exception from the read or from BeginInvoke is swallowed. Each whole
            ' reply in RxBuffer is shown on its own.
            Me.BeginInvoke(New RxUpdate(Sub()
                                            RxBuffer &= strx 'store the content of the received buffer
                                            Do While InStr(RxBuffer, vbCrLf) > 0
                                                RxStr1 = Strings.Left(RxBuffer, InStr(RxBuffer, vbCrLf) + 1)
                                                RxBuffer = Mid(RxBuffer, Len(RxStr1) + 1)
                                                LblMsg.Text = RxStr1 'make a copy for checking up
                                                OnComFarbanje()
                                            Loop
                                        End Sub))


        Catch ex As Exception

        End Try
    End Sub

    Private Sub OnComFarbanje()
        Dim slen As Integer
        Dim akro As String

        ' Example: "V03=12.5" plus CR LF gives slen 10, then "V03=12.5", prefix "V03=", and Mid
        ' from the fifth character gives "12.5"; a shorter reply gives an empty value.
        slen = Len(RxStr1)

        'remove 2 bytes from buffer
        RxStr1 = Microsoft.VisualBasic.Left(RxStr1, slen - 2) 'trailing cr, lf

        'copy received string to LblMsg
        LblMsg.Text = RxStr1

        akro = Microsoft.VisualBasic.Left(RxStr1, 4)
        RxStr1 = Microsoft.VisualBasic.Mid(RxStr1, 5) 'value after the 4-character prefix

        ' An unknown prefix changes no display, though LblMsg still shows the raw reply.
        If akro = "V01=" Then lblV01.Text = RxStr1
        If akro = "V02=" Then lblV02.Text = RxStr1
        If akro = "V03=" Then lblV03.Text = RxStr1
        If akro = "V04=" Then lblV04.Text = RxStr1
        If akro = "V05=" Then lblV05.Text = RxStr1
        If akro = "V06=" Then lblV06.Text = RxStr1
        If akro = "V07=" Then lblV07.Text = RxStr1
        If akro = "V08=" Then lblV08.Text = RxStr1

    End Sub

End Class
End Namespace
