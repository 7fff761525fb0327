' Form1 as the program starts it: created, then shown, which runs Form1_Load.
Public Class Form1Tests
    Inherits Form1

    Private Sub ClickOn(name As String)
        InvokeOnClick(Controls(name), EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub StartShowsPicturesAndChoosesVomit()
        Show()
        Assert.NotNull(CType(Controls("PictureBox1"), PictureBox).Image)
        Assert.NotNull(CType(Controls("PictureBox2"), PictureBox).Image)
        Dim sounds = CType(Controls("ComboBox1"), ComboBox)
        Assert.Equal({"Vomit", "Burp", "Fart"}, sounds.Items.Cast(Of String)())
        Assert.Equal("Vomit", sounds.Text)
        Close()
    End Sub

    <Fact>
    Public Sub ExitIconClosesTheForm()
        Show()
        ClickOn("PictureBox1")
        Assert.True(IsDisposed)
    End Sub

    ' The README's test command points ALSA at stubs/asound.conf, which writes what is played here.
    Private Const Played As String = "/tmp/winsick-sound.raw"

    <Theory>
    <InlineData("Vomit", "vomit.wav")>
    <InlineData("Burp", "burb.wav")>
    <InlineData("Fart", "fart.wav")>
    Public Sub PlayButtonPlaysTheChosenSound(sound As String, file As String)
        Show()
        IO.File.Delete(Played)
        CType(Controls("ComboBox1"), ComboBox).SelectedItem = sound
        ' Clicked on a thread of its own, whose stack is gone when it ends: Mono's GC scans stacks
        ' conservatively, and the player's audio device writes out its samples when it is finalized.
        Dim clicking As New Threading.Thread(Sub() ClickOn("PictureBox2"))
        clicking.Start()
        clicking.Join()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Dim samples = IO.File.ReadAllBytes(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file)).Skip(44).ToArray()
        Dim written = IO.File.ReadAllBytes(Played)
        ' The last partial period may be missing.
        Assert.InRange(written.Length, samples.Length \ 2, samples.Length)
        Assert.Equal(samples.Take(written.Length), written)
        Close()
    End Sub

    <Fact>
    Public Sub PlayButtonWithTextOfNoSoundPlaysNothing()
        Show()
        IO.File.Delete(Played)
        CType(Controls("ComboBox1"), ComboBox).Text = "Sneeze"
        ClickOn("PictureBox2")
        Assert.False(IO.File.Exists(Played))
        Close()
    End Sub
End Class
