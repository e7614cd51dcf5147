''' <summary>
''' Plays a looping background sound picked by one of eight buttons, and opens the Windows version
''' dialog from a menu item. Each button handler passes its own fixed file name to
''' My.Computer.Audio.Play in BackgroundLoop mode, and a new Play call stops the sound already
''' playing, so only one loop sounds at a time. Relative file names resolve against the process's
''' current directory.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Upper bound 7 gives eight slots, indices 0 through 7, filled in Form1_Load.
    ''' </summary>
    Private pliki(7) As String
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' BackgroundLoop returns at once and repeats the sound until another Play or Stop call.
        My.Computer.Audio.Play("ap0.wav", AudioPlayMode.BackgroundLoop)
    End Sub

    ''' <summary>
    ''' Index n holds "apn.wav", the file Button n+1 plays; for example, pliki(3) is "ap3.wav",
    ''' which Button4 plays.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pliki(0) = "ap0.wav"
        pliki(1) = "ap1.wav"
        pliki(2) = "ap2.wav"
        pliki(3) = "ap3.wav"
        pliki(4) = "ap4.wav"
        pliki(5) = "ap5.wav"
        pliki(6) = "ap6.wav"
        pliki(7) = "ap7.wav"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        My.Computer.Audio.Play("ap1.wav", AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        My.Computer.Audio.Play("ap2.wav", AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        My.Computer.Audio.Play("ap3.wav", AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        My.Computer.Audio.Play("ap4.wav", AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        My.Computer.Audio.Play("ap5.wav", AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        My.Computer.Audio.Play("ap6.wav", AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        My.Computer.Audio.Play("ap7.wav", AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub WindowsInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsInfoToolStripMenuItem.Click
        Beep()
        ' Shell returns without waiting for the dialog to close, so the form stays responsive.
        Shell("winver.exe")
    End Sub
End Class
