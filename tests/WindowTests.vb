''' <summary>
''' Checks start-up of Form1 and its two picture buttons. On mouse down, each button swaps to a
''' pressed picture, and on mouse up it either shows the menu panel or closes the window.
''' </summary>
Public Class WindowTests
    <Fact>
    Public Sub StartSetsTheProgramFolderAndDocksThePanels()
        Using f = Open()
            ' f.dir must be the folder that holds the program's executable, since the Ui helpers
            ' read and paint files there.
            Assert.True(IO.File.Exists(Path.Combine(f.dir, "SolSyS.exe")))
            For Each n In {1, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19}
                Assert.Equal(DockStyle.Fill, Ctl(Of Panel)(f, "Panel" & n).Dock)
            Next
            Assert.True(Shown(f, "PictureBox3"))
            Assert.True(Shown(f, "PictureBox5"))
        End Using
    End Sub

    <Fact>
    Public Sub MenuShowsThePressedPictureThenTheMenu()
        Using f = Open()
            Mouse(f, "PictureBox5", "OnMouseDown")
            Assert.True(Shown(f, "PictureBox4"))
            Assert.False(Shown(f, "PictureBox5"))
            Mouse(f, "PictureBox5", "OnMouseUp")
            Assert.True(Shown(f, "Panel2"))
            Assert.True(Shown(f, "PictureBox5"))
            Assert.False(Shown(f, "PictureBox4"))
        End Using
    End Sub

    <Fact>
    Public Sub ExitShowsThePressedPictureThenCloses()
        ' No Using block is used here, because mouse up closes the form, and the form is disposed
        ' explicitly after the check.
        Dim f = Open()
        Mouse(f, "PictureBox3", "OnMouseDown")
        Assert.True(Shown(f, "PictureBox2"))
        Mouse(f, "PictureBox3", "OnMouseUp")
        Assert.False(f.Visible)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub LandscapePictureFollowsTheScreen()
        Using f = Open()
            Dim screen = Windows.Forms.Screen.PrimaryScreen.Bounds
            ' Panel19 must be visible exactly when the primary screen is not taller than it is
            ' wide.
            Assert.Equal(screen.Height <= screen.Width, Shown(f, "Panel19"))
        End Using
    End Sub
End Class
