Imports System.IO
Imports System.Reflection

' Each test shows Form1 as the program creates it, so that its Load runs, and clicks its buttons.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance of this class for each test, so every test gets its own form
    ''' and its own temporary folder.
    ''' </summary>
    Private ReadOnly form As New Form1()
    ''' <summary>
    ''' A random name under the temp folder; the constructor creates it, and Dispose removes it
    ''' along with everything a test wrote there.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Showing the form runs Load, so TextBox1 already holds Load's text when a test begins.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    Private Function ControlNamed(name As String) As Control
        ' This looks up controls by Name among the form's top-level controls only, so a control
        ' inside a container would come back Nothing.
        Return form.Controls(name)
    End Function

    ' Load fills these two fields from the process's command line, which a test can't choose.
    Private Sub GivePaths(ParamArray paths() As String)
        ' The first entry stands in the program-path slot, as index 0 of a command line would, and
        ' count excludes it. For example, GivePaths(a, b) stores {"SetFileDate.exe", a, b} and a
        ' count of 2.
        Dim files As New List(Of String) From {"SetFileDate.exe"}
        files.AddRange(paths)
        ' The fields are found by name, so renaming them in Form1 makes GetField return Nothing
        ' and this line throw.
        GetType(Form1).GetField("files", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, files.ToArray())
        GetType(Form1).GetField("count", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, paths.Length)
    End Sub

    <Fact>
    Public Sub LoadListsThePathsOfTheCommandLine()
        ' Load lists the test host's own command line here.
        Dim args = Environment.GetCommandLineArgs()
        Dim expected = "Setzt die Datumswerte selektierter Dateien" + vbCrLf + "Es wurden keine Dateien übergeben" + vbCrLf + "Bitte Dateien per Drag&Drop zur Anwendung ziehen"
        ' Host arguments {host, x, y} give "x" + vbCrLf + "y" + vbCrLf.
        If args.Length > 1 Then expected = String.Concat(args.Skip(1).Select(Function(a) a + vbCrLf))
        Assert.Equal(expected, ControlNamed("TextBox1").Text)
    End Sub

    <Fact>
    Public Sub SetDateSetsTheTimesOfEveryPathAndWarnsForOneItCannotChange()
        Dim file1 = Path.Combine(folder, "a.txt"), missing = Path.Combine(folder, "missing.txt")
        Dim file2 = Path.Combine(folder, "b.txt"), subfolder = Path.Combine(folder, "sub")
        File.WriteAllText(file1, "a")
        File.WriteAllText(file2, "b")
        Directory.CreateDirectory(subfolder)
        ' The time of day is set, but the checks below expect midnight, so only the date part may
        ' be applied.
        DirectCast(ControlNamed("DateTimePicker1"), DateTimePicker).Value = New Date(2003, 4, 5, 16, 17, 18)
        ControlNamed("TextBox1").Text = ""
        GivePaths(file1, missing, file2, subfolder)
        ' This captures the platform's own message for the missing path, so the expected warning
        ' needs no hard-coded wording.
        Dim reason = Assert.ThrowsAny(Of Exception)(Sub() Directory.SetCreationTime(missing, Date.Now)).Message

        DirectCast(ControlNamed("ButtonSet"), Button).PerformClick()

        ' Directory's time getters also work on files, so one loop checks both files and the
        ' folder.
        For Each changed In {file1, file2, subfolder}
            Assert.Equal(New Date(2003, 4, 5), Directory.GetCreationTime(changed))
            Assert.Equal(New Date(2003, 4, 5), Directory.GetLastWriteTime(changed))
            Assert.Equal(New Date(2003, 4, 5), Directory.GetLastAccessTime(changed))
        Next
        Assert.Equal("Datei " + file1 + " geändert" + vbCrLf +
                     "*** Warnung: Der Prozess kann nicht auf die Datei " + vbCrLf + missing + vbCrLf + "zugreifen: " + reason + vbCrLf +
                     "Datei " + file2 + " geändert" + vbCrLf +
                     "Datei " + subfolder + " geändert" + vbCrLf +
                     vbCrLf + "Datumswerte neu gesetzt" + vbCrLf, ControlNamed("TextBox1").Text)
    End Sub

    <Fact>
    Public Sub SetDateWithoutPathsSaysThatNoneWereChosen()
        ' With no paths, files holds only the program slot and count is 0.
        GivePaths()

        DirectCast(ControlNamed("ButtonSet"), Button).PerformClick()

        Assert.Equal("Keine Dateien gewählt", ControlNamed("TextBox1").Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        DirectCast(ControlNamed("ButtonExit"), Button).PerformClick()

        Assert.False(form.Visible)
    End Sub
End Class
