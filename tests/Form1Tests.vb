' Each test works in a fresh folder: under Mono on Linux, C:\ProgramData\Syvovex Arcadebase\NAME.accdb
' is a file name in the current folder, so the tests lay out their data files there.
Public Class Form1Tests
    Implements IDisposable

    Private Const Folder = "C:\ProgramData\Syvovex Arcadebase\"
    ''' <summary>
    ''' Kept so Dispose can step back out of the scratch folder before deleting it.
    ''' </summary>
    Private ReadOnly startDir As String = Environment.CurrentDirectory
    ''' <summary>
    ''' A random name under the temp folder gives each test instance its own folder.
    ''' </summary>
    Private ReadOnly workDir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(workDir)
        Environment.CurrentDirectory = workDir
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The current folder is restored first, so the process no longer sits inside the folder
        ' that is deleted next.
        Environment.CurrentDirectory = startDir
        Directory.Delete(workDir, True)
    End Sub

    ' Lays out the six files in row order: w a writable file, r a read-only one, - none.
    Private Sub Lay(layout As String)
        ' This order fixes the row numbers: the nth letter of a layout string becomes row n of the
        ' form.
        Dim names = {"datasheets", "games", "notes", "roms", "settings", "repairs"}
        For n = 0 To 5
            If layout(n) = "-"c Then Continue For
            File.WriteAllText(Folder & names(n) & ".accdb", "")
            If layout(n) = "r"c Then File.SetAttributes(Folder & names(n) & ".accdb", FileAttributes.ReadOnly)
        Next
    End Sub

    Private Shared Function Column(form As Form, prefix As String) As String()
        ' Reads the controls named prefix1 to prefix6, so the result's index n-1 is row n.
        Return Enumerable.Range(1, 6).Select(Function(n) form.Controls(prefix & n).Text).ToArray()
    End Function

    Private Function Loaded(prefix As String) As String()
        Using form As New ArcadeBase_checker.Form1()
            ' Showing the form lets it load before its rows are read; Using disposes it
            ' afterwards.
            form.Show()
            Return Column(form, prefix)
        End Using
    End Function

    <Fact>
    Public Sub StartOpensTheWindowWithItsRowsFilled()
        Lay("wr-wr-")
        Dim seen As String = Nothing
        Dim closeWindow As EventHandler =
            Sub(sender, e)
                ' Idle fires repeatedly, so the seen check makes the window be recorded and closed
                ' only once.
                If seen Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    Dim form = Application.OpenForms(0)
                    seen = form.Text & ": " & String.Join(" ", Column(form, "fe")) & " / " & String.Join(" ", Column(form, "ro"))
                    form.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeWindow
        Try
            GetType(ArcadeBase_checker.Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Finally
            ' Removed in Finally so the handler cannot close windows in later tests, even if the
            ' entry point throws.
            RemoveHandler Application.Idle, closeWindow
        End Try
        ' For "wr-wr-", the missing notes and repairs rows read NO under fe and Error under ro.
        Assert.Equal("SyvoVex Tools: YES YES NO YES YES NO / NO YES Error NO YES Error", seen)
    End Sub

    <Fact>
    Public Sub FileExistsShowsYesOrNoForEachFile()
        Lay("r-wr-w")
        Assert.Equal({"YES", "NO", "YES", "YES", "NO", "YES"}, Loaded("fe"))
    End Sub

    <Fact>
    Public Sub ReadOnlyShowsYesNoOrErrorInEachRow()
        Lay("-wr-wr")
        Assert.Equal({"Error", "NO", "YES", "Error", "NO", "YES"}, Loaded("ro"))
    End Sub
End Class
