''' <summary>
''' One test's working folder: a new temporary folder made the current directory, as a program's
''' start folder is, with stubs/device.py started there as the board on each port asked for. Forms
''' are shown as their start shows them; all are closed, and the boards ended, on Dispose.
''' </summary>
Public Class Bench
    Implements IDisposable

    Private ReadOnly Home As String = Environment.CurrentDirectory
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly Boards As New List(Of Process)
    Private ReadOnly Forms As New List(Of Form)

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Board(port As Integer, ParamArray values As String())
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(root, "stubs", "device.py"))
            root = IO.Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim arguments = $"""{IO.Path.Combine(root, "stubs", "device.py")}"" {port} {String.Join(" ", values)}"
        Boards.Add(Process.Start(New ProcessStartInfo("python3", arguments) With {.UseShellExecute = False}))
        WaitFor(Function() IO.File.Exists("COM" & port))
    End Sub

    Public Function Show(type As Type) As Form
        Dim form = CType(Activator.CreateInstance(type), Form)
        Forms.Add(form)
        form.Show()
        Return form
    End Function

    Public Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Public Shared Sub Click(form As Form, name As String)
        CType(Find(form, name), Button).PerformClick()
    End Sub

    ''' <summary>Lets the form handle its messages until the condition holds or the time is up.</summary>
    Public Shared Sub WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 5)
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Forms
            form.Close()
            form.Dispose()
        Next
        For Each process In Boards
            process.Kill()
            process.WaitForExit()
        Next
        Environment.CurrentDirectory = Home
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
