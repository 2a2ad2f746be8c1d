Option Strict On

Public Class Form1

    Dim files() As String
    Dim count As Integer = 0

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Application.Exit()
    End Sub

    Private Sub ButtonSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSet.Click

        ' The picker shows only the date, so the parsed value has time 00:00.
        Dim newdate As Date = CDate(DateTimePicker1.Text)

        If count > 0 Then
            Dim i As Integer
            For i = 1 To count
                ' A failure on one path is reported and the loop goes on; times set before the
                ' failing call stay changed.
                Try
                    System.IO.Directory.SetCreationTime(files(i), newdate)
                    System.IO.Directory.SetLastAccessTime(files(i), newdate)
                    System.IO.Directory.SetLastWriteTime(files(i), newdate)
                    TextBox1.Text = TextBox1.Text + "Datei " + files(i) + " geändert" + vbCrLf
                Catch ex As Exception
                    TextBox1.Text = TextBox1.Text + "*** Warnung: Der Prozess kann nicht auf die Datei " + vbCrLf + files(i) + vbCrLf + "zugreifen: " + ex.Message + vbCrLf
                End Try
            Next
            TextBox1.Text = TextBox1.Text + vbCrLf + "Datumswerte neu gesetzt" + vbCrLf
        Else
            TextBox1.Text = "Keine Dateien gewählt"
        End If
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = 0
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim text As String

        text = ""
        ' Element 0 is the program path; the passed file paths start at index 1.
        files = System.Environment.GetCommandLineArgs()
        ' The upper bound equals the number of passed paths: "app.exe a.txt b.txt" gives 2. With
        ' no arguments it is 0.
        count = files.GetUpperBound(0)
        If count > 0 Then
            For i = 1 To count
                text = text + files(i) + vbCrLf
            Next
            TextBox1.Text = text
        Else
            TextBox1.Text = "Setzt die Datumswerte selektierter Dateien" + vbCrLf + "Es wurden keine Dateien übergeben" + vbCrLf + "Bitte Dateien per Drag&Drop zur Anwendung ziehen"
        End If
        TextBox1.SelectionStart = 0
        TextBox1.SelectionLength = 0
    End Sub
End Class
