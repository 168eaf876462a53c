' Shows the minor-body screens of Form1: four moon lists, a comet slideshow, an asteroid list and
' five dwarf-planet buttons. Each selection stores a key in a shared field (satellite, foto or
' pianetinani), and later handlers read that key to build file names under dir. Pictures are
' loaded with Bitmap using "/" as separator, and texts are read whole with StreamReader using "\".
' Each handler opens a panel, and a matching close button hides it. The Data and Info buttons
' therefore depend on a moon or dwarf planet having been chosen first, because they read the key
' the earlier selection left.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Picks a Jupiter moon. Five names (Pasiphae, Carme, Sinope, Lysithea, Ananke) get the shared
    ''' NID.jpg picture, and any other entry goes to vissatellite, which loads a file named after
    ''' the moon.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        ' The placeholder check comes before the shared satellite field is set, so choosing the
        ' "<JUPITER>" header leaves the moon that Panel10, Button24 and Button25 still show.
        If ComboBox5.SelectedItem = "<JUPITER>" Then Exit Sub
        ' satellite is the field that vissatellite, Button24 and Button25 read, so from here on
        ' the Data and Info buttons work on this moon.
        satellite = ComboBox5.SelectedItem
        ' Each of the four moon lists opens Panel10, and Button23 closes it.
        Panel10.Visible = True
        Label19.Text = satellite
        If satellite = "Pasiphae" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Carme" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Sinope" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Lysithea" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Ananke" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        Else : vissatellite()
        End If
    End Sub

    ''' <summary>
    ''' Picks a Saturn moon. Seven names map to NID.jpg, and every other entry loads its own picture
    ''' through vissatellite.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        ' Same scheme as ComboBox5: moons without a picture are listed explicitly, and "<SATURN>"
        ' is the header entry that does nothing.
        If ComboBox6.SelectedItem = "<SATURN>" Then Exit Sub
        ' Assigning SelectedItem (an Object) to satellite relies on late-bound conversion, so the
        ' list items must be strings for the later name comparisons and file names to work.
        satellite = ComboBox6.SelectedItem
        Panel10.Visible = True
        Label19.Text = satellite
        If satellite = "Siarnaq" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Albiorix" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Ymir" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Kiviuq" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Tarvos" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Ijiraq" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Erriapus" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        Else : vissatellite()
        End If
    End Sub
    ''' <summary>
    ''' Picks a Uranus moon. Eleven names, from Sycorax to Trinculo, share NID.jpg, and the rest go
    ''' through vissatellite.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        ' Same scheme as ComboBox5, with "<URANUS>" as the header entry.
        If ComboBox7.SelectedItem = "<URANUS>" Then Exit Sub
        satellite = ComboBox7.SelectedItem
        Panel10.Visible = True
        Label19.Text = satellite
        If satellite = "Sycorax" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Caliban" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Setebos" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Prospero" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Mab" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Stephano" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Cupid" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Francisco" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Ferdinand" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Margaret" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Trinculo" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        Else : vissatellite()
        End If
    End Sub
    ''' <summary>
    ''' Picks a Neptune moon. Halimede, Neso, Sao, Laomedeia and Psamathe share NID.jpg, and the
    ''' rest go through vissatellite.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        ' Same scheme as ComboBox5, with "<NEPTUNE>" as the header entry.
        If ComboBox8.SelectedItem = "<NEPTUNE>" Then Exit Sub
        satellite = ComboBox8.SelectedItem
        Panel10.Visible = True
        Label19.Text = satellite
        If satellite = "Halimede" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Neso" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Sao" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Laomedeia" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        ElseIf satellite = "Psamathe" Then
            PictureBox24.Image = New Bitmap(dir & "/" & "NID.jpg")
        Else : vissatellite()
        End If
    End Sub
    ''' <summary>
    ''' Hides the moon panel but leaves satellite and PictureBox24 as they are, so Button24 and
    ''' Button25 still refer to the last moon chosen.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Panel10.Visible = False
    End Sub
    ''' <summary>
    ''' Called only from the Else branches of the four moon lists, after satellite has been
    ''' assigned, so the picture always matches the name just shown in Label19.
    ''' </summary>
    Private Sub vissatellite()
        ' The file name is the list text plus ".jpg", e.g. "Io" gives dir/Io.jpg. The Bitmap
        ' constructor throws if the file is absent, and it keeps the file open while the image is
        ' in use.
        PictureBox24.Image = New Bitmap(dir & "/" & satellite & ".jpg")
    End Sub
    ''' <summary>
    ''' Shows the numeric data for the current moon in TextBox5 on Panel11, with the title built
    ''' from the same satellite value that names the file.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Panel11.Visible = True
        Label20.Text = satellite & " Data"
        ' The data file name is the moon name plus "dat.txt", e.g. "Pasiphae" gives
        ' dir\Pasiphaedat.txt. The StreamReader constructor throws FileNotFoundException if the
        ' file is absent.
        Dim str As New StreamReader(dir & "\" & satellite & "dat" & ".txt")
        ' ReadToEnd returns the whole file as one string, which replaces everything TextBox5 held
        ' before.
        TextBox5.Text = str.ReadToEnd()
        str.Close()
    End Sub
    ''' <summary>
    ''' Shows the descriptive text for the current moon. It differs from Button24 only in the title
    ''' suffix and the "inf" part of the file name.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Panel11.Visible = True
        Label20.Text = satellite & " Info"
        ' The description file uses the same scheme with "inf", e.g. "Pasiphae" gives
        ' dir\Pasiphaeinf.txt. Button24 and this handler share TextBox5, so each one overwrites the
        ' other's text.
        Dim str As New StreamReader(dir & "\" & satellite & "inf" & ".txt")
        TextBox5.Text = str.ReadToEnd()
        str.Close()
    End Sub
    ''' <summary>
    ''' Closes the text panel that Button24 and Button25 share.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Panel11.Visible = False
    End Sub
    ''' <summary>
    ''' Hides Panel12.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Panel12.Visible = False
    End Sub
    ''' <summary>
    ''' Maps foto to one of nine comets, 0 to 8, setting both picture and caption. For example, foto
    ''' = 3 loads McNaught.jpg and shows "McNaught(C/2006P1)". A value outside 0 to 8 matches no
    ''' Case, so picture and caption stay as they were. Old then still equals the shown image, and
    ''' the IsNot test below keeps it from being disposed.
    ''' </summary>
    Private Sub vicomete()
        ' The current image is captured before the Select, so it can be released after its
        ' replacement is in place.
        Dim old As Image = PictureBox25.Image
        Select Case foto
            Case 0 : PictureBox25.Image = New Bitmap(dir & "/" & "Encke.jpg")
                Label22.Text = "2P/Encke"
            Case 1 : PictureBox25.Image = New Bitmap(dir & "/" & "HaleBopp.jpg")
                Label22.Text = "Hale-Bopp"
            Case 2 : PictureBox25.Image = New Bitmap(dir & "/" & "Hyakutake.jpg")
                Label22.Text = "Hyakutake"
            Case 3 : PictureBox25.Image = New Bitmap(dir & "/" & "McNaught.jpg")
                Label22.Text = "McNaught(C/2006P1)"
            Case 4 : PictureBox25.Image = New Bitmap(dir & "/" & "Halley.jpg")
                Label22.Text = "Halley"
            Case 5 : PictureBox25.Image = New Bitmap(dir & "/" & "Borrelly.jpg")
                Label22.Text = "19P/Borrelly"
            Case 6 : PictureBox25.Image = New Bitmap(dir & "/" & "Kohoutek.jpg")
                Label22.Text = "Kohoutek"
            Case 7 : PictureBox25.Image = New Bitmap(dir & "/" & "ShoemakerLevy.jpg")
                Label22.Text = "Shoemaker-Levy 9"
            Case 8 : PictureBox25.Image = New Bitmap(dir & "/" & "IkeyaSeki.jpg")
                Label22.Text = "Ikeya-Seki"
        End Select
        ' The replaced photo is disposed now, so its memory and file are not held until a collection.
        If old IsNot Nothing AndAlso old IsNot PictureBox25.Image Then old.Dispose()
    End Sub
    ''' <summary>
    ''' Steps the comet slideshow forward by one, wrapping 8 to 9 to 0. From Ikeya-Seki (8) the next
    ''' click shows 2P/Encke (0), and from 0 it shows Hale-Bopp (1).
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        foto = foto + 1
        ' The wrap uses an equality test, so it relies on foto staying within 0 to 8. A larger
        ' value would never equal 9 and would keep growing while vicomete leaves the picture
        ' unchanged.
        If foto = 9 Then foto = 0
        Call vicomete()
    End Sub
    ''' <summary>
    ''' Loads the general comet text into TextBox6 and opens Panel13, which Button30 closes.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Panel13.Visible = True
        Dim str As New StreamReader(dir & "\" & "cometeinf.txt")
        TextBox6.Text = str.ReadToEnd()
        str.Close()
    End Sub
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Panel13.Visible = False
    End Sub
    ''' <summary>
    ''' Hides Panel14.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Panel14.Visible = False
    End Sub
    ''' <summary>
    ''' Loads the general asteroid text into TextBox7. ComboBox1 writes into the same box and panel,
    ''' so whichever ran last decides what is shown.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Panel15.Visible = True
        Label26.Text = "Asteroids Info"
        Dim str As New StreamReader(dir & "\" & "asteroidiinf.txt")
        TextBox7.Text = str.ReadToEnd()
        str.Close()
    End Sub
    ''' <summary>
    ''' Closes the asteroid text panel shared with ComboBox1.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Panel15.Visible = False
    End Sub
    ''' <summary>
    ''' Shows the text for one asteroid. The file base often differs from the list text, for example
    ''' "Ceres" reads Cerereinf.txt and "Hektor" reads Ettoreinf.txt, so a new list entry needs its
    ''' own Case with its file name. The "&lt;Asteroids&gt;" header does nothing. Any other entry
    ''' with no Case still opens Panel15, but the title and text keep their previous contents.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedItem = "<Asteroids>" Then Exit Sub
        Panel15.Visible = True
        ' Each Case declares its own str, which is allowed because a variable declared inside a
        ' Case block is scoped to that block.
        Select Case ComboBox1.SelectedItem
            Case "Ceres"
                Label26.Text = "Ceres Info"
                Dim str As New StreamReader(dir & "\" & "Cerereinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Vesta"
                Label26.Text = "Vesta Info"
                Dim str As New StreamReader(dir & "\" & "Vestainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Pallas"
                Label26.Text = "Pallas Info"
                Dim str As New StreamReader(dir & "\" & "Palladeinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Hygiea"
                Label26.Text = "Hygiea Info"
                Dim str As New StreamReader(dir & "\" & "Igeainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Davida"
                Label26.Text = "Davida Info"
                Dim str As New StreamReader(dir & "\" & "Davidainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Europa"
                Label26.Text = "Europa Info"
                ' This file name carries "ast", so it stays apart from the Europainf.txt name that
                ' Button25 would build if satellite held "Europa".
                Dim str As New StreamReader(dir & "\" & "Europaastinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Hektor"
                Label26.Text = "Hektor Info"
                Dim str As New StreamReader(dir & "\" & "Ettoreinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Juno"
                Label26.Text = "Juno Info"
                Dim str As New StreamReader(dir & "\" & "Giunoneinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Sylvia"
                Label26.Text = "Sylvia Info"
                Dim str As New StreamReader(dir & "\" & "Silviainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Euphrosyne"
                Label26.Text = "Euphrosyne Info"
                Dim str As New StreamReader(dir & "\" & "Eufrosineinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Eunomia"
                Label26.Text = "Eunomia Info"
                Dim str As New StreamReader(dir & "\" & "Eunomiainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Psyche"
                Label26.Text = "Psyche Info"
                Dim str As New StreamReader(dir & "\" & "Psicheinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Cybele"
                Label26.Text = "Cybele Info"
                Dim str As New StreamReader(dir & "\" & "Cibeleinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Bamberga"
                Label26.Text = "Bamberga Info"
                Dim str As New StreamReader(dir & "\" & "Bambergainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Patientia"
                Label26.Text = "Patientia Info"
                Dim str As New StreamReader(dir & "\" & "Patientiainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Herculina"
                Label26.Text = "Herculina Info"
                Dim str As New StreamReader(dir & "\" & "Ercolinainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Camilla"
                Label26.Text = "Camilla Info"
                Dim str As New StreamReader(dir & "\" & "Camillainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Doris"
                Label26.Text = "Doris Info"
                Dim str As New StreamReader(dir & "\" & "Dorisinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Eugenia"
                Label26.Text = "Eugenia Info"
                Dim str As New StreamReader(dir & "\" & "Eugeniainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Amphitrite"
                Label26.Text = "Amphitrite Info"
                Dim str As New StreamReader(dir & "\" & "Anfitriteinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Hermione"
                Label26.Text = "Hermione Info"
                Dim str As New StreamReader(dir & "\" & "Ermioneinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Diotima"
                Label26.Text = "Diotima Info"
                Dim str As New StreamReader(dir & "\" & "Diotimainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Egeria"
                Label26.Text = "Egeria Info"
                Dim str As New StreamReader(dir & "\" & "Egeriainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Aurora"
                Label26.Text = "Aurora Info"
                Dim str As New StreamReader(dir & "\" & "Aurorainf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Thisbe"
                Label26.Text = "Thisbe Info"
                Dim str As New StreamReader(dir & "\" & "Tisbeinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
            Case "Themis"
                Label26.Text = "Themis Info"
                Dim str As New StreamReader(dir & "\" & "Temiinf.txt")
                TextBox7.Text = str.ReadToEnd()
                str.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Hides Panel16.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Panel16.Visible = False
    End Sub
    ''' <summary>
    ''' Closes the dwarf-planet picture panel but keeps pianetinani, so Button42 still shows data
    ''' for the last body chosen.
    ''' </summary>
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Panel17.Visible = False
    End Sub
    ''' <summary>
    ''' Loads the general dwarf-planet text into TextBox8 on Panel18, the same box and panel
    ''' Button42 uses.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Panel18.Visible = True
        Label29.Text = "Dwarf Planets Info"
        Dim str As New StreamReader(dir & "\" & "pianetinaniinf.txt")
        TextBox8.Text = str.ReadToEnd()
        str.Close()
    End Sub
    ''' <summary>
    ''' Button36 to Button40 each open Panel17, set the caption and pianetinani to the same name,
    ''' and load that body's picture. Ceres and Pluto use the files Cerere.jpg and Plutone.jpg, so
    ''' the picture name is not always the caption.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Panel17.Visible = True
        Label28.Text = "Ceres"
        ' This text is the key Button42 matches, so it must equal one of its Case labels exactly,
        ' or the data panel opens without loading a file.
        pianetinani = "Ceres"
        PictureBox26.Image = New Bitmap(dir & "/" & "Cerere.jpg")
    End Sub
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Panel17.Visible = True
        Label28.Text = "Pluto"
        pianetinani = "Pluto"
        PictureBox26.Image = New Bitmap(dir & "/" & "Plutone.jpg")
    End Sub
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Panel17.Visible = True
        Label28.Text = "Haumea"
        pianetinani = "Haumea"
        PictureBox26.Image = New Bitmap(dir & "/" & "Haumea.jpg")
    End Sub
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Panel17.Visible = True
        Label28.Text = "Makemake"
        pianetinani = "Makemake"
        PictureBox26.Image = New Bitmap(dir & "/" & "Makemake.jpg")
    End Sub
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Panel17.Visible = True
        Label28.Text = "Eris"
        pianetinani = "Eris"
        PictureBox26.Image = New Bitmap(dir & "/" & "Eris.jpg")
    End Sub
    ''' <summary>
    ''' Shows the numeric data for the dwarf planet last chosen with Button36 to Button40, titled
    ''' with its name plus " Data".
    ''' </summary>
    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Panel18.Visible = True
        Label29.Text = pianetinani & " Data"
        ' pianetinani is set only by Button36 to Button40. Before one of them is clicked, no Case
        ' matches, and the panel opens with " Data" as its title and whatever TextBox8 last held.
        Select Case pianetinani
            Case "Ceres"
                ' The data file bases match the picture files, not the captions: Ceres reads
                ' Cereredat.txt and Pluto reads Plutonedat.txt.
                Dim str As New StreamReader(dir & "\" & "Cereredat.txt")
                TextBox8.Text = str.ReadToEnd
                str.Close()
            Case "Pluto"
                Dim str As New StreamReader(dir & "\" & "Plutonedat.txt")
                TextBox8.Text = str.ReadToEnd
                str.Close()
            Case "Haumea"
                Dim str As New StreamReader(dir & "\" & "Haumeadat.txt")
                TextBox8.Text = str.ReadToEnd
                str.Close()
            Case "Makemake"
                Dim str As New StreamReader(dir & "\" & "Makemakedat.txt")
                TextBox8.Text = str.ReadToEnd
                str.Close()
            Case "Eris"
                ' Eris, Haumea and Makemake use the caption unchanged as the file base, for
                ' example Erisdat.txt.
                Dim str As New StreamReader(dir & "\" & "Erisdat.txt")
                TextBox8.Text = str.ReadToEnd
                str.Close()
        End Select
    End Sub

End Class
