''' <summary>
''' Tests that Form1 is the program's start form, shows its label, eight buttons and menus, plays a
''' key's note, and launches winver from the menu. Each test builds its own form through ShowForm
''' and disposes it with Using. The note and winver checks poll for up to ten seconds because
''' playback and process start run asynchronously. The winver lookup reads /proc, so it needs a
''' system that provides it.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' DoEvents processes the window messages queued by Show before the caller inspects controls.
    ''' </summary>
    Private Function ShowForm() As VoiceAndSound.Form1
        Dim form As New VoiceAndSound.Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub StartsWithTheKeysAndMenus()
        ' The assembly's entry point must be declared on Form1.
        Assert.Equal(GetType(VoiceAndSound.Form1), GetType(VoiceAndSound.Form1).Assembly.EntryPoint.DeclaringType)
        Using form = ShowForm()
            Assert.Equal("Voice&Sound", form.Text)
            Assert.Equal("Pianolla", form.Controls("Label1").Text)
            For n = 1 To 8
                Assert.IsType(Of Button)(form.Controls("Button" & n))
            Next
            Dim menu = form.MainMenuStrip.Items
            ' This order fixes the casts below: menu(0) is Pomoc, menu(1) Cena and menu(2) Autor.
            Assert.Equal({"Pomoc", "Cena", "Autor"}, menu.Cast(Of ToolStripItem).Select(Function(i) i.Text))
            Dim pomoc = CType(menu(0), ToolStripMenuItem), cena = CType(menu(1), ToolStripMenuItem)
            Dim autor = CType(menu(2), ToolStripMenuItem)
            Assert.Equal("Windows Info", pomoc.DropDownItems(0).Text)
            Assert.Equal("Darmo !!!", cena.DropDownItems(0).Text)
            Assert.Equal("dorvitia8.", autor.DropDownItems(0).Text)
            Assert.Equal("npage.de", CType(autor.DropDownItems(0), ToolStripMenuItem).DropDownItems(0).Text)
            Assert.Equal("dorvitia@", autor.DropDownItems(2).Text)
            Assert.Equal("gmail.com", CType(autor.DropDownItems(2), ToolStripMenuItem).DropDownItems(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub KeyPlaysItsNoteToTheSoundCard()
        ' The notes reach the test's own folder through the project reference; the sound card stand-in writes keys.raw there.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ' Removing the file first keeps output from an earlier run from satisfying the wait;
        ' File.Delete doesn't throw when the file is absent.
        IO.File.Delete("keys.raw")
        Using form = ShowForm()
            form.Button3.PerformClick()
            Dim deadline = Now.AddSeconds(10)
            Do Until Now > deadline OrElse (IO.File.Exists("keys.raw") AndAlso New IO.FileInfo("keys.raw").Length >= 8820)
                Threading.Thread.Sleep(100)
            Loop
            ' Stops playback so it doesn't continue past the test.
            VoiceAndSound.My.Computer.Audio.Stop()
            Dim played = IO.File.ReadAllBytes("keys.raw")
            Assert.Equal(8820, played.Length)
            ' Skip(44) drops the standard 44-byte PCM WAV header, so the sound card must receive
            ' exactly the first 8820 sample bytes of ap2.wav.
            Assert.Equal(IO.File.ReadAllBytes("ap2.wav").Skip(44).Take(8820), played)
        End Using
    End Sub

    <Fact>
    Public Sub WindowsInfoStartsWinver()
        ' The winver.exe stand-in is found on PATH; Mono runs it as "mono winver.exe", so it is known by its command line.
        Using form = ShowForm()
            form.WindowsInfoToolStripMenuItem.PerformClick()
            Dim winver As Diagnostics.Process = Nothing
            Dim deadline = Now.AddSeconds(10)
            Do Until winver IsNot Nothing OrElse Now > deadline
                winver = Diagnostics.Process.GetProcesses().FirstOrDefault(AddressOf RunsWinver)
                Threading.Thread.Sleep(100)
            Loop
            Assert.NotNull(winver)
            ' Kills the stub so its dialog doesn't stay open.
            winver.Kill()
        End Using
    End Sub

    Private Function RunsWinver(process As Diagnostics.Process) As Boolean
        Try
            ' cmdline ends each argument with a NUL, so this matches when the last argument ends
            ' in winver.exe.
            Return IO.File.ReadAllText("/proc/" & process.Id & "/cmdline").EndsWith("winver.exe" & vbNullChar)
        Catch ex As IO.IOException
            Return False ' the process ended meanwhile
        End Try
    End Function
End Class
