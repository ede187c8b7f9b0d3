Imports System.IO

Namespace SScada
''' <summary>
''' Opens a serial port with settings and output names read from a local file, then drives sixteen
''' outputs whose on/off state lives only in the button colours: Silver means off and LightGreen
''' means on. A click sends a command chosen by the current colour, but the colour changes only when
''' the device's reply arrives through DataReceived and OnComFarbanje. The COM, BAUD and RxStr1
''' fields are shared between these paths. LoadSettings must run before the port is configured,
''' because the port name and speed come from the COM and BAUD values it fills. Save All writes the
''' file, closes the port and runs the whole open sequence again.
''' </summary>
Public Class vb22_16outA

    ''' <summary>
    ''' COM and BAUD hold text, either read from the file or taken from the text boxes; BAUD is
    ''' turned into a number only when the port is configured.
    ''' </summary>
    Dim COM, BAUD, ID As String
    Dim AppMemFile As String
    Dim RxStr1 As String
    Dim RxBuffer As String = ""   'received text not yet ended by CR LF

    Dim UPort As String

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "vendor.example: " & Me.Name

        ' This is a relative name, so the file is resolved against the process's current
        ' directory. It must be set before Form1A, because LoadSettings and MySaveSettings both
        ' open it.
        AppMemFile = "AppMem"
        Form1A()

    End Sub


    ''' <summary>
    ''' Runs at load and again after Save All, so each pass reloads the file and reconfigures the
    ''' same SerialPort1 object.
    ''' </summary>
    Private Sub Form1A()
        ' This blocks the UI thread for one second before the port is touched, so after Save All
        ' the reopen comes at least a second after the close.
        System.Threading.Thread.Sleep(1000)

        LoadSettings()

        ' The green "ok" text is set before the open is tried. The Catch overwrites it on failure,
        ' and any later reply from the device replaces it too.
        LblMsg.BackColor = Color.LightGreen
        LblMsg.Text = "COM" & COM & " ok"


        Try
            With SerialPort1
                .PortName = "COM" & COM
                ' Baud text that is not numeric, such as "abc", makes CInt throw, and control
                ' lands in the Catch like a failed Open.
                .BaudRate = CInt(BAUD)
                .Parity = IO.Ports.Parity.None 'None
                .DataBits = 8 'external box
                .StopBits = IO.Ports.StopBits.One 'One
                ' DataReceived is raised as soon as one byte is buffered, so one reply can come in
                ' over more than one event.
                .ReceivedBytesThreshold = 1
                .NewLine = vbCrLf
            End With

            SerialPort1.Open()
            ' The designer starts the outputs disabled, so they become clickable only once Open
            ' has succeeded.
            GroupBox2.Enabled = True

        Catch ex As Exception
            LblMsg.BackColor = Color.LightPink
            LblMsg.Text = "Error opening port: " & ex.Message
            SerialPort1.Close()
            GroupBox2.Enabled = False

        End Try
    End Sub

    ''' <summary>
    ''' Reads eighteen fields in the order MySaveSettings writes them: COM, BAUD, then names 1 to
    ''' 16. Input fills each text box's Text through the ByRef property argument. Any error,
    ''' including a missing file on first run, jumps to L1. Fields read before the error keep their
    ''' values, but COM and BAUD are then reset, so a file missing its tenth name gives COM "1",
    ''' baud "9600" and file names for outputs 1 to 9.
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
        Input(1, txtLabel5.Text)
        Input(1, txtLabel6.Text)
        Input(1, txtLabel7.Text)
        Input(1, txtLabel8.Text)
        Input(1, txtLabel9.Text)
        Input(1, txtLabel10.Text)
        Input(1, txtLabel11.Text)
        Input(1, txtLabel12.Text)
        Input(1, txtLabel13.Text)
        Input(1, txtLabel14.Text)
        Input(1, txtLabel15.Text)
        Input(1, txtLabel16.Text)

        FileClose(1)
' Both the success path and the defaults path come through here, so the text boxes always show the
' values the port is about to use.
L0:
        txtCom.Text = COM
        txtBaud.Text = BAUD
        Exit Sub
L1:
        FileClose(1)
        ' Assigning the integer to the String fields stores "1" and "9600", the same values as the
        ' designer's initial text.
        COM = 1
        BAUD = 9600
        ID = "1"
        GoTo L0

    End Sub

    ''' <summary>
    ''' The colour decides the command, so Silver sends "O2H" and LightGreen sends "O2L", ended with
    ''' a carriage return. The button is not recoloured here; it stays as it is until the device
    ''' answers. Every other output handler follows the same pattern with its own number.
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


    Private Sub cmdOut6_Click(sender As Object, e As EventArgs) Handles cmdOut6.Click
        If cmdOut6.BackColor = Color.Silver Then
            SerialPort1.Write("O6H" & vbCr)
        ElseIf cmdOut6.BackColor = Color.LightGreen Then
            SerialPort1.Write("O6L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut7_Click(sender As Object, e As EventArgs) Handles cmdOut7.Click
        If cmdOut7.BackColor = Color.Silver Then
            SerialPort1.Write("O7H" & vbCr)
        ElseIf cmdOut7.BackColor = Color.LightGreen Then
            SerialPort1.Write("O7L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut8_Click(sender As Object, e As EventArgs) Handles cmdOut8.Click
        If cmdOut8.BackColor = Color.Silver Then
            SerialPort1.Write("O8H" & vbCr)
        ElseIf cmdOut8.BackColor = Color.LightGreen Then
            SerialPort1.Write("O8L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut5_Click(sender As Object, e As EventArgs) Handles cmdOut5.Click
        If cmdOut5.BackColor = Color.Silver Then
            SerialPort1.Write("O5H" & vbCr)
        ElseIf cmdOut5.BackColor = Color.LightGreen Then
            SerialPort1.Write("O5L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut1_Click_1(sender As Object, e As EventArgs) Handles cmdOut1.Click
        If cmdOut1.BackColor = Color.Silver Then
            SerialPort1.Write("O1H" & vbCr)
        ElseIf cmdOut1.BackColor = Color.LightGreen Then
            SerialPort1.Write("O1L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut9_Click(sender As Object, e As EventArgs) Handles cmdOut9.Click
        If cmdOut9.BackColor = Color.Silver Then
            SerialPort1.Write("O9H" & vbCr)
        ElseIf cmdOut9.BackColor = Color.LightGreen Then
            SerialPort1.Write("O9L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut10_Click(sender As Object, e As EventArgs) Handles cmdOut10.Click
        If cmdOut10.BackColor = Color.Silver Then
            ' Outputs 10 to 16 use two digits, which gives four-character commands such as "O10H"
            ' that OnComFarbanje matches as whole strings.
            SerialPort1.Write("O10H" & vbCr)
        ElseIf cmdOut10.BackColor = Color.LightGreen Then
            SerialPort1.Write("O10L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut11_Click(sender As Object, e As EventArgs) Handles cmdOut11.Click
        If cmdOut11.BackColor = Color.Silver Then
            SerialPort1.Write("O11H" & vbCr)
        ElseIf cmdOut11.BackColor = Color.LightGreen Then
            SerialPort1.Write("O11L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut12_Click(sender As Object, e As EventArgs) Handles cmdOut12.Click
        If cmdOut12.BackColor = Color.Silver Then
            SerialPort1.Write("O12H" & vbCr)
        ElseIf cmdOut12.BackColor = Color.LightGreen Then
            SerialPort1.Write("O12L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut13_Click(sender As Object, e As EventArgs) Handles cmdOut13.Click
        If cmdOut13.BackColor = Color.Silver Then
            SerialPort1.Write("O13H" & vbCr)
        ElseIf cmdOut13.BackColor = Color.LightGreen Then
            SerialPort1.Write("O13L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut14_Click(sender As Object, e As EventArgs) Handles cmdOut14.Click
        If cmdOut14.BackColor = Color.Silver Then
            SerialPort1.Write("O14H" & vbCr)
        ElseIf cmdOut14.BackColor = Color.LightGreen Then
            SerialPort1.Write("O14L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut15_Click(sender As Object, e As EventArgs) Handles cmdOut15.Click
        If cmdOut15.BackColor = Color.Silver Then
            SerialPort1.Write("O15H" & vbCr)
        ElseIf cmdOut15.BackColor = Color.LightGreen Then
            SerialPort1.Write("O15L" & vbCr)
        End If

    End Sub

    Private Sub cmdOut16_Click(sender As Object, e As EventArgs) Handles cmdOut16.Click
        If cmdOut16.BackColor = Color.Silver Then
            SerialPort1.Write("O16H" & vbCr)
        ElseIf cmdOut16.BackColor = Color.LightGreen Then
            SerialPort1.Write("O16L" & vbCr)
        End If

    End Sub


    ''' <summary>
    ''' The COM and baud text is taken as typed and replaces the whole file. Each Write call puts
    ''' quoted, comma-separated fields on one line, so the file has five lines, starting with
    ''' "1","9600". Input reads the fields in order whatever the line breaks are.
    ''' </summary>
    Private Sub MySaveSettings()
        COM = txtCom.Text
        BAUD = txtBaud.Text
        'save setings data file
        FileOpen(1, AppMemFile, OpenMode.Output)
        Write(1, COM, BAUD)
        Write(1, txtLabel1.Text, txtLabel2.Text, txtLabel3.Text, txtLabel4.Text)
        Write(1, txtLabel5.Text, txtLabel6.Text, txtLabel7.Text, txtLabel8.Text)
        Write(1, txtLabel9.Text, txtLabel10.Text, txtLabel11.Text, txtLabel12.Text)
        Write(1, txtLabel13.Text, txtLabel14.Text, txtLabel15.Text, txtLabel16.Text)

        FileClose(1)
    End Sub

    ''' <summary>
    ''' Saving first lets Form1A's LoadSettings read back what was just written. The port is closed
    ''' before Form1A because calling Open on a port that is already open throws.
    ''' </summary>
    Private Sub cmdSaveAll_Click(sender As Object, e As EventArgs) Handles cmdSaveAll.Click
        MySaveSettings()
        SerialPort1.Close()
        Form1A()

    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If SerialPort1.IsOpen Then SerialPort1.Close()

    End Sub

    ''' <summary>
    ''' The event is raised on a worker thread, so the controls are only touched inside
    ''' BeginInvoke, which runs the lambda on the UI thread and does not wait for it: a Close there
    ''' never waits on this handler. The lambda gathers the text in RxBuffer and hands each whole
    ''' reply, ended by CR LF, to OnComFarbanje. An exception from BeginInvoke while the form is
    ''' closing is discarded by the empty Catch.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(sender As Object, e As IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try
            Dim RxString1 As String
            RxString1 = SerialPort1.ReadExisting() 'RxString je string, ima sve Enter i 00
            Me.BeginInvoke(Sub()
                               RxBuffer &= RxString1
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


    ''' <summary>
    ''' Drops the last two characters, the CR LF ending of one whole reply, then compares the rest
    ''' with each reply string exactly. For example, "O3H" plus CR LF has length 5, Left keeps 3, and
    ''' cmdOut3 turns LightGreen. A reply that matches nothing changes no colour.
    ''' </summary>
    Private Sub OnComFarbanje()
        Dim LenStr1 As Integer
        LenStr1 = Len(RxStr1)
        RxStr1 = Microsoft.VisualBasic.Left(RxStr1, LenStr1 - 2)

        ' Exact equality keeps "O1H" apart from "O10H" through "O16H", so the order of these tests
        ' does not matter.
        If RxStr1 = "O1H" Then cmdOut1.BackColor = Color.LightGreen
        If RxStr1 = "O1L" Then cmdOut1.BackColor = Color.Silver
        If RxStr1 = "O2H" Then cmdOut2.BackColor = Color.LightGreen
        If RxStr1 = "O2L" Then cmdOut2.BackColor = Color.Silver
        If RxStr1 = "O3H" Then cmdOut3.BackColor = Color.LightGreen
        If RxStr1 = "O3L" Then cmdOut3.BackColor = Color.Silver
        If RxStr1 = "O4H" Then cmdOut4.BackColor = Color.LightGreen
        If RxStr1 = "O4L" Then cmdOut4.BackColor = Color.Silver
        If RxStr1 = "O5H" Then cmdOut5.BackColor = Color.LightGreen
        If RxStr1 = "O5L" Then cmdOut5.BackColor = Color.Silver
        If RxStr1 = "O6H" Then cmdOut6.BackColor = Color.LightGreen
        If RxStr1 = "O6L" Then cmdOut6.BackColor = Color.Silver
        If RxStr1 = "O7H" Then cmdOut7.BackColor = Color.LightGreen
        If RxStr1 = "O7L" Then cmdOut7.BackColor = Color.Silver
        If RxStr1 = "O8H" Then cmdOut8.BackColor = Color.LightGreen
        If RxStr1 = "O8L" Then cmdOut8.BackColor = Color.Silver
        If RxStr1 = "O9H" Then cmdOut9.BackColor = Color.LightGreen
        If RxStr1 = "O9L" Then cmdOut9.BackColor = Color.Silver
        If RxStr1 = "O10H" Then cmdOut10.BackColor = Color.LightGreen
        If RxStr1 = "O10L" Then cmdOut10.BackColor = Color.Silver
        If RxStr1 = "O11H" Then cmdOut11.BackColor = Color.LightGreen
        If RxStr1 = "O11L" Then cmdOut11.BackColor = Color.Silver
        If RxStr1 = "O12H" Then cmdOut12.BackColor = Color.LightGreen
        If RxStr1 = "O12L" Then cmdOut12.BackColor = Color.Silver
        If RxStr1 = "O13H" Then cmdOut13.BackColor = Color.LightGreen
        If RxStr1 = "O13L" Then cmdOut13.BackColor = Color.Silver
        If RxStr1 = "O14H" Then cmdOut14.BackColor = Color.LightGreen
        If RxStr1 = "O14L" Then cmdOut14.BackColor = Color.Silver
        If RxStr1 = "O15H" Then cmdOut15.BackColor = Color.LightGreen
        If RxStr1 = "O15L" Then cmdOut15.BackColor = Color.Silver
        If RxStr1 = "O16H" Then cmdOut16.BackColor = Color.LightGreen
        If RxStr1 = "O16L" Then cmdOut16.BackColor = Color.Silver

    End Sub

End Class
End Namespace
