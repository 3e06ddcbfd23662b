''' <summary>
''' Each test runs in a new folder of its own, with an empty windows/ folder for the device's programs.
''' </summary>
Public Class ShortcutsTests
    Implements IDisposable

    ''' <summary>
    ''' Read when xUnit creates the instance, which it does for each test, so Dispose can return to
    ''' the directory the test started in.
    ''' </summary>
    Private ReadOnly home As String = Environment.CurrentDirectory

    Public Sub New()
        ' CreateDirectory makes the random folder and its windows child together; the random
        ' folder becomes current, so relative windows/ paths land inside it.
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName(), "windows")).Parent.FullName
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = home
    End Sub

    ''' <summary>Puts a program into windows/ that leaves windows/(program).ran behind when it runs.</summary>
    Private Sub Install(ByVal program As String)
        ' The script's $0 is its own path, so running windows/x.exe creates windows/x.exe.ran;
        ' this needs a host with /bin/sh.
        IO.File.WriteAllText("windows/" & program, "#!/bin/sh" & vbLf & "touch ""$0.ran""" & vbLf)
        ' Waiting for chmod makes the program executable before the next click looks for it.
        Process.Start("chmod", "+x windows/" & program).WaitForExit()
    End Sub

    Private Function Started(ByVal program As String) As Boolean
        ' The program starts on its own, so this polls every 100 ms for about 10 seconds before
        ' giving up.
        For wait As Integer = 1 To 100
            If IO.File.Exists("windows/" & program & ".ran") Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    <Theory>
    <InlineData("PictureBoxfileexplore", "fexplore.exe")>
    <InlineData("PictureBoxinternet", "iexplore.exe")>
    <InlineData("PictureBoxword", "pword.exe")>
    <InlineData("PictureBoxexcel", "pxl.exe")>
    <InlineData("PictureBoxnotes", "notes.exe")>
    <InlineData("PictureBoxcalendar", "calendar.exe")>
    <InlineData("PictureBoxmail", "tmail.exe")>
    <InlineData("PictureBoxinstant", "instmsgr.exe")>
    <InlineData("PictureBoxclock", "clock.exe")>
    <InlineData("PictureBoxwmplayer", "wmplayer.exe")>
    <InlineData("PictureBoxtasks", "tasks.exe")>
    <InlineData("PictureBoxsolitare", "solitare.exe")>
    <InlineData("PictureBoxcalc", "calc.exe")>
    <InlineData("PictureBoxbubble", "bubblebreaker.exe")>
    Public Sub Icon_starts_its_program_or_says_it_is_missing(ByVal icon As String, ByVal program As String)
        Using screen As New shortcuts
            ' Before installation the click shows the missing-program message; after it, no
            ' message shows and the program runs.
            Assert.Equal("Not supported on this device.", MessageAfterClick(screen.Controls(icon)))
            Install(program)
            Assert.Null(MessageAfterClick(screen.Controls(icon)))
            Assert.True(Started(program), program & " did not start")
        End Using
    End Sub

    <Theory>
    <InlineData("PictureBoxinstant", "instmsgr.exe", "wlmmessenger.exe")>
    <InlineData("PictureBoxcalc", "calc.exe", "mobilecalculator.exe")>
    Public Sub Icon_tries_its_first_program_before_the_other(ByVal icon As String, ByVal first As String, ByVal other As String)
        Using screen As New shortcuts
            Install(other)
            Assert.Null(MessageAfterClick(screen.Controls(icon)))
            Assert.True(Started(other), other & " did not start")
            ' The marker is removed so that the last check sees only what the second click
            ' started.
            IO.File.Delete("windows/" & other & ".ran")
            Install(first)
            Click(screen.Controls(icon))
            Assert.True(Started(first), first & " did not start")
            ' Once the first program exists, it is the one started, and the other is not.
            Assert.False(IO.File.Exists("windows/" & other & ".ran"), other & " started too")
        End Using
    End Sub

    <Fact>
    Public Sub Back_hides_the_shortcuts_and_shows_the_main_screen()
        Dim screen As shortcuts = MyProject.Forms.shortcuts
        screen.Show()
        ' MenuItem1 is Back, which hides the shortcuts and shows the main screen again.
        screen.MenuItem1.PerformClick()
        Assert.False(screen.Visible)
        Assert.True(MyProject.Forms.Form1.Visible)
    End Sub

End Class
