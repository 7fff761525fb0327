' Plays one of three sound files, picked by the combo box's text, from the folder that holds the
' running assembly, and quits the application when the first picture is clicked. On load the form
' sets both picture images and preselects "Vomit", so clicking the second picture plays a sound at
' once.
Imports System.Media

Public Class Form1

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Application.Exit()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = My.Resources._1260325104_no_entry1
        PictureBox2.Image = My.Resources._1260325874_Perspective_Button___Reboot
        ' Setting the text, not an index, is enough because the click handler only compares
        ' ComboBox1.Text.
        ComboBox1.Text = "Vomit"
    End Sub

    Private Sub Label1_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.ParentChanged

    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        ' The CodeBase URI is turned into a local path, so the sound files are looked up next to
        ' the executable, whatever the working directory is.
        Dim Mypath As String = IO.Path.GetDirectoryName(New Uri(System.Reflection.Assembly.GetExecutingAssembly().GetName.CodeBase).LocalPath)
        Dim filename As String

        ' Matching is exact and case-sensitive, so typed text other than the three item names
        ' selects no file, and nothing plays.
        If ComboBox1.Text = "Vomit" Then
            filename = "vomit.wav"
        End If

        If ComboBox1.Text = "Burp" Then
            filename = "burb.wav"
        End If

        If ComboBox1.Text = "Fart" Then
            filename = "fart.wav"
        End If

        If filename Is Nothing Then Exit Sub

        Dim myPlayer As New SoundPlayer(Mypath + "\" + filename)

        ' PlaySync blocks the UI thread until the sound finishes, so the form does not respond
        ' while it plays.
        myPlayer.PlaySync()

    End Sub
End Class
