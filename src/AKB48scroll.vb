' Bounces picture box p1 around the form on a timer; whenever it reaches an edge it turns back,
' takes the image of a randomly picked control named "a1" to "a67" and repaints the form
' background in a random color. On load it picks a starting image and one of nine mp3 files, plays
' it through MCI and shows its title in muna. Clicking p1 pauses or resumes the motion, and the
' links and labels open web pages, a text file or a new copy of the program.
Imports System.Runtime.InteropServices
Public Class AKB48scroll
    Private Declare Function mciSendString Lib "winmm.dll" Alias _
            "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
    ''' <summary>
    ''' Horizontal (i) and vertical (j) steps in pixels per tick; the sign gives the direction and
    ''' the bounce code only flips the sign, so the speed stays 2.
    ''' </summary>
    Dim i As Integer = 2, j As Integer = 2
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        OpenTarget("http://www.homepage1.example/")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Closes this form and then launches AKB48scroll.exe from the startup folder again.
        Me.Close()
        System.Diagnostics.Process.Start(System.IO.Path.Combine(Application.StartupPath, "AKB48scroll.exe"))
    End Sub

    Private Sub yonde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles yonde.Click
        OpenTarget(System.IO.Path.Combine(Application.StartupPath, "読んでね.txt"))
    End Sub
    'URL や文書を開く (Mono の Linux では xdg-open に渡す)
    Private Sub OpenTarget(ByVal target As String)
        ' On Unix the target goes to xdg-open as one argument, quoted so that a path with spaces
        ' is not split.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", """" & target & """")
        Else
            System.Diagnostics.Process.Start(target)
        End If
    End Sub
    '色を変える
    Private Sub RandomBackColor()
        Dim backR, backG, backB As Integer
        Randomize()
        ' Rnd returns a value in [0, 1), so Int(256 * Rnd()) is 0 to 255, always a valid color
        ' component for FromArgb.
        backR = Int(256 * Rnd())
        Randomize()
        backG = Int(256 * Rnd())
        Randomize()
        backB = Int(256 * Rnd())
        Me.BackColor = Color.FromArgb(backR, backG, backB)
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim k As Integer
        ' Because of the ElseIf chain, at most one edge is handled per tick, so a corner hit turns
        ' one axis now and the other on a later tick.
        p1.Left = p1.Left + i
        p1.Top = p1.Top + j
        If p1.Left >= (Me.ClientSize.Width - p1.Width) Then
            ' Setting a sign with Math.Abs instead of negating i means that if p1 is still past
            ' the edge on the next tick, it keeps moving inward rather than flipping back and
            ' sticking; e.g. at Left = limit + 1 with i = 2, i becomes -2 and Left then falls.
            i = -Math.Abs(i)
            Randomize()
            ' k is 1 to 67, and the lookup needs a control with that exact name, "a" & k, on the
            ' form.
            k = Int(67 * Rnd()) + 1
            p1.BackgroundImage = Me.Controls.Item("a" & k).BackgroundImage
            RandomBackColor()
        ElseIf p1.Left <= 0 Then
            i = Math.Abs(i)
            Randomize()
            k = Int(67 * Rnd()) + 1
            p1.BackgroundImage = Me.Controls.Item("a" & k).BackgroundImage
            RandomBackColor()
        ElseIf p1.Top >= (Me.ClientSize.Height - p1.Height) Then
            j = -Math.Abs(j)
            Randomize()
            k = Int(67 * Rnd()) + 1
            p1.BackgroundImage = Me.Controls.Item("a" & k).BackgroundImage
            RandomBackColor()
        ElseIf p1.Top <= 0 Then
            j = Math.Abs(j)
            Randomize()
            k = Int(67 * Rnd()) + 1
            p1.BackgroundImage = Me.Controls.Item("a" & k).BackgroundImage
            RandomBackColor()
        End If
    End Sub
    Private Sub AKB48scroll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim m, n As Integer
        Randomize()
        n = Int(67 * Rnd()) + 1
        p1.BackgroundImage = Me.Controls.Item("a" & n).BackgroundImage
        Randomize()
        ' m is 0 to 8, so exactly one of the nine cases below runs on every load.
        m = Int(9 * Rnd())
        Select Case m
            Case 0
                Dim Sound_path As String = Application.StartupPath() & "\chance.mp3"
                ' MCI opens the file under an alias and then plays it by that alias; the path is
                ' quoted so spaces survive, and the return codes are not checked.
                mciSendString("open """ & Sound_path & """ alias MySound05", "", 0, 0)
                mciSendString("play MySound05", "", 0, 0)
                muna.Text = "♫チャンスの順番♪"
            Case 1
                Dim Sound_path As String = Application.StartupPath() & "\heavy.mp3"
                mciSendString("open """ & Sound_path & """ alias MySound06", "", 0, 0)
                mciSendString("play MySound06", "", 0, 0)
                muna.Text = "♫ヘビーローテーション♪"
            Case 2
                Dim Sound_path As String = Application.StartupPath() & "\hirari.mp3"
                mciSendString("open """ & Sound_path & """ alias MySound07", "", 0, 0)
                mciSendString("play MySound07", "", 0, 0)
                muna.Text = "♫スカートひらり♪"
            Case 3
                Dim Sound_path As String = Application.StartupPath() & "\pony.mp3"
                mciSendString("open """ & Sound_path & """ alias MySound08", "", 0, 0)
                mciSendString("play MySound08", "", 0, 0)
                muna.Text = "♫ポニーテールとシュシュ♪"
            Case 4
                Dim Sound_path As String = Application.StartupPath() & "\season.mp3"
                mciSendString("open """ & Sound_path & """ alias MySound09", "", 0, 0)
                mciSendString("play MySound09", "", 0, 0)
                muna.Text = "♫次のSeason♪"
            Case 5
                Dim Sound_path As String = Application.StartupPath() & "\jyuryoku.mp3"
                mciSendString("open """ & Sound_path & """ alias MySound10", "", 0, 0)
                mciSendString("play MySound10", "", 0, 0)
                muna.Text = "♫重力シンパシー♪"
            Case 6
                Dim Sound_path As String = Application.StartupPath() & "\flying.mp3"
                mciSendString("open """ & Sound_path & """ alias MySound11", "", 0, 0)
                mciSendString("play MySound11", "", 0, 0)
                muna.Text = "♫フライングゲット♪"
            Case 7
                Dim Sound_path As String = Application.StartupPath() & "\sin.mp3"
                mciSendString("open """ & Sound_path & """ alias MySound12", "", 0, 0)
                mciSendString("play MySound12", "", 0, 0)
                muna.Text = "♫シンクロときめき♪"
            Case 8
                Dim Sound_path As String = Application.StartupPath() & "\pre.mp3"
                mciSendString("open """ & Sound_path & """ alias MySound13", "", 0, 0)
                mciSendString("play MySound13", "", 0, 0)
                muna.Text = "♫永遠プレッシャー♪"
        End Select
    End Sub


    Private Sub p1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1.Click
        ' Only Enabled changes, so i and j keep their values and p1 resumes in the same direction
        ' it was moving when paused.
        If Timer1.Enabled = True Then
            Timer1.Enabled = False
        Else
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkLabel2.LinkVisited = True

        OpenTarget("http://www.homepage2.example/")
    End Sub
End Class
