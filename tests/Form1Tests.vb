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
End Class
