''' <summary>
''' Exercises the system, Sun, planet and comet screens of Form1, checking panel visibility,
''' captions, file texts and pictures. Photo steppers are tested by painting numbered files with
''' increasing red values and pressing the next button until the index wraps to the first photo. The
''' last test checks that the photo index of each screen starts from its own first photo, whatever
''' an earlier screen was left showing.
''' </summary>
Public Class ScreenTests
    <Fact>
    Public Sub SystemShowsItsText()
        Using f = Open()
            Press(f, "Button1")
            Assert.True(Shown(f, "Panel1"))
            Assert.False(Shown(f, "Panel2"))
            Assert.Equal(FileText(f, "sys.txt"), Text(f, "TextBox1"))
            Press(f, "Button8")
            Assert.False(Shown(f, "Panel1"))
        End Using
    End Sub

    <Fact>
    Public Sub SunStepsThroughFivePhotosAndShowsItsTexts()
        Using f = Open()
            For i = 0 To 4
                ' sole0.jpg through sole4.jpg get reds 100 to 104, so each step of the Sun's photo
                ' index can be read back.
                Paint(f, "sole" & i & ".jpg", 100 + i)
            Next
            Press(f, "Button2")
            Assert.True(Shown(f, "Panel3"))
            Assert.Equal(100, Red(f, "PictureBox6"))
            ' Starting at 100, five presses give 101, 102, 103 and 104, and then 100 again, so the
            ' index wraps after the fifth photo.
            For Each expected In {101, 102, 103, 104, 100}
                Press(f, "Button12")
                Assert.Equal(expected, Red(f, "PictureBox6"))
            Next
            Press(f, "Button10")
            Assert.True(Shown(f, "Panel4"))
            ' Only the start of this text is checked, because it is not compared with a file.
            Assert.StartsWith("Type: G2V", Text(f, "TextBox2"))
            Press(f, "Button13")
            Press(f, "Button11")
            Assert.True(Shown(f, "Panel5"))
            Assert.Equal(FileText(f, "sol.txt"), Text(f, "TextBox3"))
            Press(f, "Button14")
            Press(f, "Button9")
            Assert.False(Shown(f, "Panel3"))
        End Using
    End Sub

    <Fact>
    Public Sub PlanetShowsItsNamePhotosAndTexts()
        Using f = Open()
            For i = 0 To 4
                Paint(f, "venere" & i & ".jpg", 110 + i)
            Next
            Press(f, "Button3")
            Assert.True(Shown(f, "Panel6"))
            ' Clicking PictureBox9 opens the planet panel for Venus, with its first photo
            ' venere0.jpg.
            Press(f, "PictureBox9")
            Assert.True(Shown(f, "Panel7"))
            Assert.Equal("Venus", Text(f, "Label16"))
            Assert.Equal(110, Red(f, "PictureBox15"))
            For Each expected In {111, 112, 113, 114, 110}
                Press(f, "Button20")
                Assert.Equal(expected, Red(f, "PictureBox15"))
            Next
            ShowsText(f, "Button18", "Label17", "Venus Data", "TextBox4", "vendat.txt")
            Assert.True(Shown(f, "Panel8"))
            ShowsText(f, "Button19", "Label17", "Venus Info", "TextBox4", "veninf.txt")
            Press(f, "Button21")
            Press(f, "Button17")
            Press(f, "Button15")
            Assert.False(Shown(f, "Panel6"))
        End Using
    End Sub

    <Fact>
    Public Sub CometsStepThroughNineAndWrap()
        Using f = Open()
            Paint(f, "Encke.jpg", 120)
            Paint(f, "HaleBopp.jpg", 121)
            Press(f, "Button5")
            Assert.True(Shown(f, "Panel12"))
            Assert.Equal("2P/Encke", Text(f, "Label22"))
            Assert.Equal(120, Red(f, "PictureBox25"))
            Press(f, "Button29")
            Assert.Equal("Hale-Bopp", Text(f, "Label22"))
            Assert.Equal(121, Red(f, "PictureBox25"))
            ' Eight more presses after the first make nine in all, and Encke is shown again, so
            ' the comet stepper cycles through nine entries.
            For i = 2 To 9
                Press(f, "Button29")
            Next
            Assert.Equal("2P/Encke", Text(f, "Label22"))
            Press(f, "Button28")
            Assert.True(Shown(f, "Panel13"))
            Assert.Equal(FileText(f, "cometeinf.txt"), Text(f, "TextBox6"))
            Press(f, "Button30")
            Press(f, "Button27")
            Assert.False(Shown(f, "Panel12"))
        End Using
    End Sub

    <Fact>
    Public Sub EachScreenStartsAtItsFirstPhoto()
        Using f = Open()
            Paint(f, "sole2.jpg", 130)
            Paint(f, "marte0.jpg", 131)
            Press(f, "Button2")
            ' Two presses move the Sun to index 2, and sole2.jpg painted with red 130 shows that
            ' index was reached.
            Press(f, "Button12")
            Press(f, "Button12")
            Assert.Equal(130, Red(f, "PictureBox6"))
            Press(f, "PictureBox13")
            ' The planet screen opens on marte0.jpg (red 131) even though the Sun's index was left
            ' at 2.
            Assert.Equal(131, Red(f, "PictureBox15"))
            Press(f, "Button20")
            Press(f, "Button5")
            ' After the planet photo was advanced, the comet screen still starts on its first
            ' entry.
            Assert.Equal("2P/Encke", Text(f, "Label22"))
        End Using
    End Sub
End Class
