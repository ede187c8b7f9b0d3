Imports SScada

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each theory runs once per form type in its InlineData, and every Bench starts in a new empty
''' temporary folder, so no AppMem settings file exists unless the test writes one.
''' </summary>
Public Class OpenTests
    <Theory>
    <InlineData(GetType(vb22_4outA))>
    <InlineData(GetType(vb22_16outA))>
    <InlineData(GetType(vb22_8avA))>
    <InlineData(GetType(vb22_16avA))>
    Public Sub WithoutBoardOrSettingsTheDefaultsShowAndTheGroupStaysDisabled(type As Type)
        ' No board is started here, so no COM1 link exists in the folder and opening the port can
        ' only fail; the form is expected to keep its defaults and report the failure.
        Using bench As New Bench()
            Dim form = bench.Show(type)
            Assert.Equal("1", Bench.Find(form, "txtCom").Text)
            Assert.Equal("9600", Bench.Find(form, "txtBaud").Text)
            Assert.Equal(Color.LightPink, Bench.Find(form, "LblMsg").BackColor)
            Assert.StartsWith("Error opening port: ", Bench.Find(form, "LblMsg").Text)
            Assert.False(Bench.Find(form, "GroupBox2").Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(vb22_4outA))>
    <InlineData(GetType(vb22_16outA))>
    <InlineData(GetType(vb22_8avA))>
    <InlineData(GetType(vb22_16avA))>
    Public Sub WithTheBoardOnCom1ThePortOpensAndTheGroupIsEnabled(type As Type)
        Using bench As New Bench()
            ' Board returns once COM1 exists or after five seconds, so the form's opening at start
            ' finds the link; WaitFor never fails by itself, so a slow board shows up as a failed
            ' assertion.
            bench.Board(1)
            Dim form = bench.Show(type)
            Assert.Equal("COM1 ok", Bench.Find(form, "LblMsg").Text)
            Assert.Equal(Color.LightGreen, Bench.Find(form, "LblMsg").BackColor)
            Assert.True(Bench.Find(form, "GroupBox2").Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(vb22_4outA))>
    <InlineData(GetType(vb22_16avA))>
    Public Sub ABaudThatIsNotANumberIsAnOpeningError(type As Type)
        Using bench As New Bench()
            bench.Board(1)
            Dim form = bench.Show(type)
            ' A baud that isn't a number makes the save fail even though the board on COM1 is
            ' running, and the group is expected to be disabled again.
            Bench.Find(form, "txtBaud").Text = "fast"
            Bench.Click(form, "cmdSaveAll")
            Assert.Equal(Color.LightPink, Bench.Find(form, "LblMsg").BackColor)
            Assert.StartsWith("Error opening port: ", Bench.Find(form, "LblMsg").Text)
            Assert.False(Bench.Find(form, "GroupBox2").Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(vb22_4outA))>
    <InlineData(GetType(vb22_16outA))>
    <InlineData(GetType(vb22_8avA))>
    <InlineData(GetType(vb22_16avA))>
    Public Sub ASettingsFileWithTooFewFieldsFallsBackKeepsTheLabelReadAndCanBeSavedOver(type As Type)
        Using bench As New Bench()
            bench.Board(1)
            ' The file holds three quoted fields, and the test expects the port and baud fields to
            ' be dropped in favour of 1 and 9600 while the label field still reaches txtLabel1.
            IO.File.WriteAllText("AppMem", """2"",""4800"",""Pump""")
            Dim form = bench.Show(type)
            Assert.Equal("1", Bench.Find(form, "txtCom").Text)
            Assert.Equal("9600", Bench.Find(form, "txtBaud").Text)
            Assert.Equal("Pump", Bench.Find(form, "txtLabel1").Text)
            ' The save writes over the short file, and it must open COM1, the only port with a
            ' board.
            Bench.Click(form, "cmdSaveAll")
            Assert.Equal("COM1 ok", Bench.Find(form, "LblMsg").Text)
        End Using
    End Sub
End Class

Public Class OutputTests
    ''' <summary>
    ''' The third argument goes to device.py as a flag; an empty string adds only a trailing space
    ''' to its command line.
    ''' </summary>
    <Theory>
    <InlineData(GetType(vb22_4outA), "cmdOut3", "")>
    <InlineData(GetType(vb22_16outA), "cmdOut12", "")>
    <InlineData(GetType(vb22_4outA), "cmdOut3", "--bytes")>
    <InlineData(GetType(vb22_16outA), "cmdOut12", "--bytes")>
    Public Sub TheBoardsEchoSwitchesTheButtons(type As Type, other As String, board As String)
        Using bench As New Bench()
            bench.Board(1, board)
            Dim form = bench.Show(type)
            Dim first = Bench.Find(form, "cmdOut1")
            Dim second = Bench.Find(form, other)
            Bench.Click(form, "cmdOut1")
            ' WaitFor pumps messages, so the echo that the stub's reader thread hands on through
            ' DataReceived can reach the button.
            Bench.WaitFor(Function() first.BackColor = Color.LightGreen)
            Bench.Click(form, other)
            Bench.WaitFor(Function() second.BackColor = Color.LightGreen)
            ' A second click on cmdOut1 must turn only that button back to Silver while the other
            ' stays green, so each button's state is separate.
            Bench.Click(form, "cmdOut1")
            Bench.WaitFor(Function() first.BackColor = Color.Silver)
            Assert.Equal(Color.Silver, first.BackColor)
            Assert.Equal(Color.LightGreen, second.BackColor)
        End Using
    End Sub
End Class

Public Class ReadingTests
    <Theory>
    <InlineData(GetType(vb22_8avA))>
    <InlineData(GetType(vb22_16avA))>
    Public Sub StartShowsTheReadingsAndStopEndsThePolling(type As Type)
        Using bench As New Bench()
            ' Each reading is a separate argument to device.py, and the wait allows seven seconds
            ' for the second one.
            bench.Board(1, "12.5", "7.25", "3")
            Dim form = bench.Show(type)
            ' lblV03's text is kept from before polling; it must be unchanged after Stop and an
            ' idle wait, so the third reading was never shown.
            Dim third = Bench.Find(form, "lblV03").Text
            Bench.Click(form, "cmdRead")
            Bench.WaitFor(Function() Bench.Find(form, "lblV02").Text = "7.25", 7)
            Bench.Click(form, "cmdRead")
            Assert.Equal("12.5", Bench.Find(form, "lblV01").Text)
            Assert.Equal("7.25", Bench.Find(form, "lblV02").Text)
            Assert.Equal("Start", Bench.Find(form, "cmdRead").Text)
            ' A condition that is never true makes WaitFor idle for the whole 2.5 seconds while
            ' still handling messages, so a late reply would have had time to show.
            Bench.WaitFor(Function() False, 2.5)
            Assert.Equal(third, Bench.Find(form, "lblV03").Text)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(vb22_8avA), "--bytes")>
    <InlineData(GetType(vb22_16avA), "--bytes")>
    <InlineData(GetType(vb22_8avA), "--all")>
    <InlineData(GetType(vb22_16avA), "--all")>
    Public Sub RepliesSplitIntoBytesOrSentTogetherEachReachTheirLabel(type As Type, board As String)
        Using bench As New Bench()
            ' The stub raises DataReceived after each read that returns data, so the way the board
            ' writes its replies decides how many pieces the form gets.
            bench.Board(1, board, "12.5", "7.25")
            Dim form = bench.Show(type)
            Bench.Click(form, "cmdRead")
            Bench.WaitFor(Function() Bench.Find(form, "lblV02").Text = "7.25", 7)
            Assert.Equal("12.5", Bench.Find(form, "lblV01").Text)
            Assert.Equal("7.25", Bench.Find(form, "lblV02").Text)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(vb22_8avA))>
    <InlineData(GetType(vb22_16avA))>
    Public Sub PollingWaitsOutASaveAllThatCannotOpenThePortAndGoesOnOnceItOpens(type As Type)
        Using bench As New Bench()
            bench.Board(1, "12.5")
            Dim form = bench.Show(type)
            Bench.Click(form, "cmdRead")
            ' No board runs on COM3, so this save cannot open a port while polling is on; polling
            ' must wait that out and go on once COM1 is saved again.
            Bench.Find(form, "txtCom").Text = "3"
            Bench.Click(form, "cmdSaveAll")
            Bench.WaitFor(Function() False, 2.5)
            Assert.StartsWith("Error opening port: ", Bench.Find(form, "LblMsg").Text)
            Bench.Find(form, "txtCom").Text = "1"
            Bench.Click(form, "cmdSaveAll")
            Bench.WaitFor(Function() Bench.Find(form, "lblV01").Text = "12.5")
            Assert.Equal("12.5", Bench.Find(form, "lblV01").Text)
        End Using
    End Sub
End Class

Public Class SaveAllTests
    <Theory>
    <InlineData(GetType(vb22_4outA))>
    <InlineData(GetType(vb22_16outA))>
    <InlineData(GetType(vb22_8avA))>
    <InlineData(GetType(vb22_16avA))>
    Public Sub SaveAllReopensOnTheNewPortAndTheNextStartReadsTheLabel(type As Type)
        ' Both boards start before the form so that the save can move it from COM1 to COM2.
        Using bench As New Bench()
            bench.Board(1)
            bench.Board(2)
            Dim form = bench.Show(type)
            Bench.Find(form, "txtCom").Text = "2"
            Bench.Find(form, "txtLabel1").Text = "Pump"
            Bench.Click(form, "cmdSaveAll")
            Assert.Equal("COM2 ok", Bench.Find(form, "LblMsg").Text)
            Assert.True(Bench.Find(form, "GroupBox2").Enabled)
            ' The second form is shown in the same folder, so it reads the AppMem file that the
            ' save wrote.
            form.Close()
            Dim again = bench.Show(type)
            Assert.Equal("2", Bench.Find(again, "txtCom").Text)
            Assert.Equal("Pump", Bench.Find(again, "txtLabel1").Text)
        End Using
    End Sub
End Class
