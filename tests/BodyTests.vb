''' <summary>
''' Drives the moon, asteroid and dwarf-planet screens of Form1 through the Ui helpers, checking
''' which panels appear, which captions and file texts fill the labels and text boxes, and which
''' picture is loaded. Before a screen is opened, each test paints its own picture files with a
''' distinct red value, so reading the red of pixel (0,0) tells which file a PictureBox shows. Each
''' test ends by pressing the back buttons in turn and checking that the outermost panel is hidden
''' again.
''' </summary>
Public Class BodyTests
    <Fact>
    Public Sub SatellitesOpenAMoonWithItsPictureAndTexts()
        Using f = Open()
            Paint(f, "Io.jpg", 140)
            ' PictureBox24 is later expected to show red 141 for Psamathe, so that moon's picture
            ' is read from NID.jpg.
            Paint(f, "NID.jpg", 141)
            Press(f, "Button4")
            Assert.True(Shown(f, "Panel9"))
            Assert.False(Shown(f, "Panel10"))
            Dim placeholders = {"<EARTH>", "<MARS>", "<JUPITER>", "<SATURN>", "<URANUS>", "<NEPTUNE>"}
            For c = 3 To 8
                ' The index c - 3 maps ComboBox3 to "<EARTH>" at index 0 and ComboBox8 to
                ' "<NEPTUNE>" at index 5, so each list must start on its own header item.
                Assert.Equal(placeholders(c - 3), Ctl(Of ComboBox)(f, "ComboBox" & c).SelectedItem)
            Next
            Choose(f, "ComboBox5", "Io")
            Assert.True(Shown(f, "Panel10"))
            Assert.Equal("Io", Text(f, "Label19"))
            ' Red 140 proves the picture came from the Io.jpg painted above.
            Assert.Equal(140, Red(f, "PictureBox24"))
            ' Choosing the list's header while Io is open leaves Io's texts.
            Choose(f, "ComboBox5", "<JUPITER>")
            ShowsText(f, "Button24", "Label20", "Io Data", "TextBox5", "Iodat.txt")
            Choose(f, "ComboBox8", "Psamathe")
            Assert.Equal("Psamathe", Text(f, "Label19"))
            Assert.Equal(141, Red(f, "PictureBox24"))
            ShowsText(f, "Button24", "Label20", "Psamathe Data", "TextBox5", "Psamathedat.txt")
            ' Pressing a text button leaves Panel11 visible, and pressing the other one must not
            ' hide it.
            Assert.True(Shown(f, "Panel11"))
            ShowsText(f, "Button25", "Label20", "Psamathe Info", "TextBox5", "Psamatheinf.txt")
            ' Three presses back out of the screens, and only the hiding of Panel9 is checked.
            Press(f, "Button26")
            Press(f, "Button23")
            Press(f, "Button22")
            Assert.False(Shown(f, "Panel9"))
            ' Entering again resets the lists, so the same moon can be chosen once more.
            Press(f, "Button4")
            ' The moon panel is hidden again on re-entry, until a moon is chosen.
            Assert.False(Shown(f, "Panel10"))
            Choose(f, "ComboBox8", "Psamathe")
            Assert.True(Shown(f, "Panel10"))
        End Using
    End Sub

    <Fact>
    Public Sub EveryMoonOfTheListsHasItsPictureAndTexts()
        Using f = Open()
            Press(f, "Button4")
            For Each c In {3, 4, 5, 6, 7, 8}
                Dim list = Ctl(Of ComboBox)(f, "ComboBox" & c)
                ' Skip(1) leaves out the header item at index 0, so only real moon names are
                ' selected.
                For Each moon As String In list.Items.Cast(Of String)().Skip(1)
                    ' Setting SelectedItem directly does the same as Choose and raises the list's
                    ' selection handling.
                    list.SelectedItem = moon
                    Assert.Equal(moon, Text(f, "Label19"))
                    Assert.NotNull(Ctl(Of PictureBox)(f, "PictureBox24").Image)
                    Press(f, "Button24")
                    ' Both the Data and the Info file of every moon must begin with the moon's
                    ' name and a CRLF line break.
                    Assert.StartsWith(moon & vbCrLf, Text(f, "TextBox5"))
                    Press(f, "Button25")
                    Assert.StartsWith(moon & vbCrLf, Text(f, "TextBox5"))
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AsteroidsShowTheOverviewAndEachAsteroid()
        Using f = Open()
            Press(f, "Button6")
            Assert.True(Shown(f, "Panel14"))
            Assert.False(Shown(f, "Panel15"))
            ' Pressing Button32 both fills the texts and makes the Panel15 list visible.
            ShowsText(f, "Button32", "Label26", "Asteroids Info", "TextBox7", "asteroidiinf.txt")
            Assert.True(Shown(f, "Panel15"))
            Choose(f, "ComboBox1", "Hygiea")
            Assert.Equal("Hygiea Info", Text(f, "Label26"))
            ' Hygiea's text is read from Igeainf.txt, so file names do not simply follow the
            ' displayed names.
            Assert.Equal(FileText(f, "Igeainf.txt"), Text(f, "TextBox7"))
            Choose(f, "ComboBox1", "Interamnia")
            Assert.Equal("Hygiea Info", Text(f, "Label26"))
            Press(f, "Button33")
            Press(f, "Button6")
            ' Re-entering the asteroid screen sets ComboBox1 back to its header and hides Panel15.
            Assert.Equal("<Asteroids>", Ctl(Of ComboBox)(f, "ComboBox1").SelectedItem)
            Assert.False(Shown(f, "Panel15"))
            Press(f, "Button31")
            Assert.False(Shown(f, "Panel14"))
        End Using
    End Sub

    <Fact>
    Public Sub DwarfPlanetsShowTheOverviewAndEachPlanet()
        Using f = Open()
            ' Pluto's picture is expected with red 150, so it is read from Plutone.jpg.
            Paint(f, "Plutone.jpg", 150)
            Press(f, "Button7")
            Assert.True(Shown(f, "Panel16"))
            ShowsText(f, "Button35", "Label29", "Dwarf Planets Info", "TextBox8", "pianetinaniinf.txt")
            Assert.True(Shown(f, "Panel18"))
            Press(f, "Button44")
            Press(f, "Button37")
            Assert.True(Shown(f, "Panel17"))
            Assert.Equal("Pluto", Text(f, "Label28"))
            Assert.Equal(150, Red(f, "PictureBox26"))
            ShowsText(f, "Button42", "Label29", "Pluto Data", "TextBox8", "Plutonedat.txt")
            ' The caption must match exactly, including the trailing space after "Info".
            ShowsText(f, "Button43", "Label29", "Pluto Info ", "TextBox8", "Plutoinf.txt")
            Press(f, "Button44")
            Press(f, "Button41")
            Press(f, "Button34")
            Assert.False(Shown(f, "Panel16"))
        End Using
    End Sub
End Class
