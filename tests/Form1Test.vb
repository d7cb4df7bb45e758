''' <summary>
''' Tests the main form: it must show four expected pictures, and each of its three buttons must
''' play its own sound. The picture check compares each PictureBox image's size with its resource
''' bitmap's size. The sound check clicks each button and reads, through reflection, the player the
''' audio object last started.
''' </summary>
Public Class Form1Test

    <Fact>
    Public Sub MainWindowShowsTheFourPictures()
        ' The default instance from My.MyProject.Forms is created on first access and reused for
        ' every read here.
        Dim form As Form1 = My.MyProject.Forms.Form1
        Assert.Equal(My.Resources.portee180.Size, form.PictureBox1.Image.Size)
        Assert.Equal(My.Resources.tab180.Size, form.PictureBox2.Image.Size)
        Assert.Equal(My.Resources.griv180.Size, form.PictureBox3.Image.Size)
        Assert.Equal(My.Resources.plan5.Size, form.PictureBox4.Image.Size)
    End Sub

    <Fact>
    Public Sub EachButtonPlaysItsSound()
        ' Mono's My.Computer.Audio keeps the SoundPlayer it last started in m_Player.
        Dim lastPlayer = GetType(Devices.Audio).GetField("m_Player", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using form As New Form1()
            ' The form must be shown because PerformClick raises Click only when the button can be
            ' selected, which means visible and enabled.
            form.Show()
            Dim buttons = {form.Button1, form.Button2, form.Button3}
            Dim sounds = {My.Resources.la440, My.Resources.CHECKBAS, My.Resources.CHECKTT}
            For i = 0 To 2
                buttons(i).PerformClick()
                Dim played As Media.SoundPlayer = lastPlayer.GetValue(My.MyProject.Computer.Audio)
                ' Comparing lengths tells the sounds apart only while the three resources differ
                ' in size.
                Assert.Equal(sounds(i).Length, played.Stream.Length)
            Next
        End Using
    End Sub
End Class
