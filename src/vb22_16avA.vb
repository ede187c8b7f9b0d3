Namespace SScada
Public Class vb22_16avA
    ''' <summary>
    ''' Holds the port number as text; it is prefixed with "COM" when the port is opened.
    ''' </summary>
    Dim COM As String
    Dim BAUD As String
    Dim ID As String
    ''' <summary>
    ''' A bare relative name, so the settings file is read from and written to the process's current
    ''' directory.
    ''' </summary>
    Dim AppMemFile As String

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "vendor.example: " & Me.Name
        AppMemFile = "AppMem"
        Form1A()
    End Sub
    ''' <summary>
    ''' Shared by startup and Save All. It loads the settings and then configures and opens the
    ''' port. GroupBox2, which holds the readings and the Start button, is enabled only if Open
    ''' succeeds.
    ''' </summary>
    Private Sub Form1A()
        System.Threading.Thread.Sleep(1000)
        LoadSettings()
        LblMsg.BackColor = Color.LightGreen
        ' The "ok" text is shown before the open attempt and is replaced by the error text if the
        ' Try fails.
        LblMsg.Text = "COM" & COM & " ok"
        Try
            With SerialPort1
                .PortName = "COM" & COM
                ' The string is converted to Integer implicitly. Non-numeric text throws here and
                ' lands in the Catch below.
                .BaudRate = BAUD
                .Parity = IO.Ports.Parity.None
                .DataBits = 8
                .StopBits = IO.Ports.StopBits.One
                ' With a threshold of 1, DataReceived can fire for each byte, so one reply may
                ' arrive as several chunks.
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

    'COMMON
    Private Sub LoadSettings()
        ' Any failure jumps to L1, such as a missing file or too few fields. Captions already read
        ' before the failure keep their new values.
        On Error GoTo L1
        FileOpen(1, AppMemFile, OpenMode.Input)
        ' The fields must be read in the same order MySaveSettings writes them: COM, BAUD, then
        ' captions 1 to 16.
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

' Both the normal and the fallback path end here, so the text boxes always show the settings in
' use.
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

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Sends the poll every 2000 ms while the timer is enabled and the port is open; a Save All
        ' that could not reopen it leaves it closed. Replies come back through
        ' SerialPort1_DataReceived.
        If SerialPort1.IsOpen Then SerialPort1.Write("VAL" & vbCr)    'V01 to V16
    End Sub

    Private Sub cmdRead_Click(sender As Object, e As EventArgs) Handles cmdRead.Click
        ' The button caption itself stores the running state.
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

        ' Output mode replaces the whole file. Write quotes each field, so Input can read them
        ' back one by one.
        FileOpen(1, AppMemFile, OpenMode.Output)
        Write(1, COM, BAUD)
        Write(1, txtLabel1.Text, txtLabel2.Text, txtLabel3.Text, txtLabel4.Text)
        Write(1, txtLabel5.Text, txtLabel6.Text, txtLabel7.Text, txtLabel8.Text)
        Write(1, txtLabel9.Text, txtLabel10.Text, txtLabel11.Text, txtLabel12.Text)
        Write(1, txtLabel13.Text, txtLabel14.Text, txtLabel15.Text, txtLabel16.Text)

        FileClose(1)
    End Sub
    ''' <summary>
    ''' Closing and then calling Form1A reopens the port with the values just saved.
    ''' </summary>
    Private Sub cmdSaveAll_Click(sender As Object, e As EventArgs) Handles cmdSaveAll.Click
        MySaveSettings()
        SerialPort1.Close()
        Form1A()
    End Sub
    '***********************************
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()
        End If
    End Sub
    'All serial incoming activity
    Dim RxStr1 As String
    Dim RxBuffer As String = ""   'received text not yet ended by CR LF
    Dim UPort As String
    ''' <summary>
    ''' This event runs off the UI thread. BeginInvoke moves the label updates onto the UI thread
    ''' without waiting for them, so a Close there never waits on this handler, and any exception
    ''' here is dropped silently. Each whole reply gathered in RxBuffer is handled on its own.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Try
            Dim RxStr = SerialPort1.ReadExisting   'Read buffer
            BeginInvoke(Sub()
                            RxBuffer &= RxStr
                            Do While InStr(RxBuffer, vbCrLf) > 0
                                RxStr1 = Strings.Left(RxBuffer, InStr(RxBuffer, vbCrLf) + 1)   'sValue
                                RxBuffer = Mid(RxBuffer, Len(RxStr1) + 1)
                                LblMsg.Text = RxStr1
                                OnComFarbanje()
                            Loop
                        End Sub)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Handles one whole reply as a single reading. For "V01=12.5" plus CrLf, slen = 10. Left
    ''' keeps 8 characters, giving "V01=12.5". akro = "V01=", and Mid from the fifth character gives
    ''' "12.5". A reply under six characters gives an empty value.
    ''' </summary>
    Private Sub OnComFarbanje()
        Dim slen As Integer = Len(RxStr1)
        RxStr1 = Strings.Left(RxStr1, slen - 2)    'ske
        LblMsg.Text = RxStr1

        Dim akro As String = Strings.Left(RxStr1, 4)
        RxStr1 = Strings.Mid(RxStr1, 5)   'broj

        ' Only the first four characters select the target label. A chunk that matches no prefix
        ' shows up only in LblMsg.
        If akro = "V01=" Then lblV01.Text = RxStr1
        If akro = "V02=" Then lblV02.Text = RxStr1
        If akro = "V03=" Then lblV03.Text = RxStr1
        If akro = "V04=" Then lblV04.Text = RxStr1

        If akro = "V05=" Then lblV05.Text = RxStr1
        If akro = "V06=" Then lblV06.Text = RxStr1
        If akro = "V07=" Then lblV07.Text = RxStr1
        If akro = "V08=" Then lblV08.Text = RxStr1

        If akro = "V09=" Then lblV09.Text = RxStr1
        If akro = "V10=" Then lblV10.Text = RxStr1
        If akro = "V11=" Then lblV11.Text = RxStr1
        If akro = "V12=" Then lblV12.Text = RxStr1

        If akro = "V13=" Then lblV13.Text = RxStr1
        If akro = "V14=" Then lblV14.Text = RxStr1
        If akro = "V15=" Then lblV15.Text = RxStr1
        If akro = "V16=" Then lblV16.Text = RxStr1
    End Sub


End Class
End Namespace
