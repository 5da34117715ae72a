Imports System.Drawing
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit
Imports Program = AKB48scroll.AKB48scroll

Friend Module Ui
    ' Raises a control's event the way a user's action does, through its protected On... method.
    Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ' Waits up to ten seconds for a condition that another process brings about.
    Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do Until condition()
            If DateTime.Now > deadline Then Return False
            Threading.Thread.Sleep(50)
        Loop
        Return True
    End Function
End Module

' Forms and the PATH belong to the whole process, so these tests run one at a time.
<Collection("Window")>
Public Class ProgramTests
    <Fact>
    Public Sub StartShowsTheWindow()
        Dim shown As Form = Nothing
        Dim closeShown As EventHandler =
            Sub()
                shown = Application.OpenForms.OfType(Of Program)().FirstOrDefault(Function(f) f.Visible)
                If shown IsNot Nothing Then shown.Close()
            End Sub
        AddHandler Application.Idle, closeShown
        Try
            Call New Global.AKB48scroll.My.MyApplication().Run(New String() {})
        Finally
            RemoveHandler Application.Idle, closeShown
        End Try
        Assert.NotNull(shown)
    End Sub

    <Fact>
    Public Sub LoadShowsTheTitleOfOneOfTheNineSongs()
        Dim titles = {"♫チャンスの順番♪", "♫ヘビーローテーション♪", "♫スカートひらり♪", "♫ポニーテールとシュシュ♪", "♫次のSeason♪",
                      "♫重力シンパシー♪", "♫フライングゲット♪", "♫シンクロときめき♪", "♫永遠プレッシャー♪"}
        Using form As New Program()
            form.muna.Text = ""
            form.Show()
            Assert.Contains(form.muna.Text, titles)
        End Using
    End Sub

    ' Puts the photo at (left, top), one tick short of an edge or past it, ticks it into the edge,
    ' checks that it took a member's photo and a new back colour there, and returns the way it
    ' moves over the next two ticks.
    Private Shared Function BounceOff(ByVal form As Program, ByVal left As Integer, ByVal top As Integer) As Size
        form.p1.Location = New Point(left, top)
        form.p1.BackgroundImage = Nothing
        form.BackColor = Color.Silver
        Raise(form.Timer1, "OnTick", EventArgs.Empty)
        Assert.Contains(form.p1.BackgroundImage, Enumerable.Range(1, 67).Select(Function(n) form.Controls("a" & n).BackgroundImage))
        Assert.NotEqual(Color.Silver.ToArgb(), form.BackColor.ToArgb())
        Dim before = form.p1.Location
        Raise(form.Timer1, "OnTick", EventArgs.Empty)
        Raise(form.Timer1, "OnTick", EventArgs.Empty)
        Return New Size(form.p1.Left - before.X, form.p1.Top - before.Y)
    End Function

    <Fact>
    Public Sub ThePhotoTurnsBackAtEachEdgeAndMovesOnByTheStep()
        Using form As New Program()
            Dim right = form.ClientSize.Width - form.p1.Width, bottom = form.ClientSize.Height - form.p1.Height
            Assert.Equal(New Size(-4, 4), BounceOff(form, right - 1, 100))
            Assert.Equal(New Size(4, 4), BounceOff(form, 1, 100))
            Assert.Equal(New Size(4, -4), BounceOff(form, 100, bottom - 1))
            Assert.Equal(New Size(4, 4), BounceOff(form, 100, 1))
            ' A window made smaller leaves the photo past an edge: it turns in and stays turned.
            Assert.Equal(New Size(-4, 4), BounceOff(form, right + 10, 100))
            Assert.Equal(New Size(-4, -4), BounceOff(form, 100, bottom + 10))
            Assert.Equal(New Size(4, -4), BounceOff(form, -10, 100))
            Assert.Equal(New Size(4, 4), BounceOff(form, 100, -10))
        End Using
    End Sub

    <Fact>
    Public Sub AClickOnThePhotoPausesAndASecondResumes()
        Using form As New Program()
            Raise(form.p1, "OnClick", EventArgs.Empty)
            Assert.False(form.Timer1.Enabled)
            Raise(form.p1, "OnClick", EventArgs.Empty)
            Assert.True(form.Timer1.Enabled)
        End Using
    End Sub

    ' Reads /proc/<id>/<name>, or "" once that process is gone.
    Private Shared Function Proc(ByVal id As String, ByVal name As String) As String
        Try
            Return File.ReadAllText("/proc/" & id & "/" & name)
        Catch ex As IOException
            Return ""
        End Try
    End Function

    Private Shared Function ProgramProcesses() As String()
        Return Directory.GetDirectories("/proc").Select(Function(d) Path.GetFileName(d)).
            Where(Function(id) id.All(AddressOf Char.IsDigit) AndAlso Proc(id, "cmdline").Contains("AKB48scroll.exe")).ToArray()
    End Function

    <Fact>
    Public Sub ResetClosesTheWindowAndStartsTheProgramAgain()
        Dim before = ProgramProcesses()
        Dim form As New Program()
        form.Show()
        Raise(form.Label3, "OnClick", EventArgs.Empty)
        Try
            Assert.True(form.IsDisposed)
            ' The new instance has made its window once it plays its song through winmm.
            Assert.True(WaitFor(Function() ProgramProcesses().Except(before).Any(Function(id) Proc(id, "maps").Contains("libwinmm.so"))))
        Finally
            For Each id In ProgramProcesses().Except(before)
                Process.GetProcessById(CInt(id)).Kill()
            Next
        End Try
    End Sub
End Class

<Collection("Window")>
Public Class OpenerTests
    Implements IDisposable

    ' An xdg-open of the test's own, first on the PATH, that records what it is handed.
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly searchPath As String = Environment.GetEnvironmentVariable("PATH")

    Public Sub New()
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "xdg-open"), "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > """ & folder & "/opened.tmp""; mv """ & folder & "/opened.tmp"" """ & folder & "/opened""" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(folder, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("PATH", searchPath)
        Directory.Delete(folder, True)
    End Sub

    Private Function Opened() As String
        Dim record = Path.Combine(folder, "opened")
        Assert.True(WaitFor(Function() File.Exists(record)))
        Return File.ReadAllText(record)
    End Function

    <Theory>
    <InlineData("LinkLabel1", "http://www.homepage1.example/")>
    <InlineData("LinkLabel2", "http://www.homepage2.example/")>
    Public Sub AHomePageLinkTurnsVisitedAndOpensItsSite(ByVal name As String, ByVal url As String)
        Using form As New Program()
            Dim link = CType(form.Controls(name), LinkLabel)
            Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
            Assert.True(link.LinkVisited)
            Assert.Equal(url, Opened())
        End Using
    End Sub

    <Fact>
    Public Sub ReadMeOpensTheTextBesideTheProgram()
        Using form As New Program()
            Raise(form.yonde, "OnClick", EventArgs.Empty)
            Dim target = Opened()
            Assert.Equal(Path.Combine(Application.StartupPath, "読んでね.txt"), target)
            Assert.True(File.Exists(target))
        End Using
    End Sub
End Class
