' Runs a full-window viewer that switches between panels: menu buttons hide Panel2 and show one
' section panel, and close buttons hide that panel again, so what the user sees depends only on
' each panel's Visible flag. Photos are loaded as Bitmaps from jpg files in the folder held in
' dir, and text sections are read whole from txt files into text boxes. The sun, planet and comet
' viewers share the counter foto, so each of their entry handlers resets it to 0, and Button12 and
' Button20 wrap it through 0 to 4. pianeta carries the chosen planet from its picture click to
' vispianet, Button18 and Button19, so it must be set before any of them runs.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' dir is the directory part of the executing assembly's code base, and every file opened
        ' below is built as dir & "\name", so dir must be assigned before any photo or text is
        ' loaded.
        dir = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase)
        ' Each docked section panel fills the whole client area, so panels cover one another and
        ' the topmost visible one is what shows; Panel2 is not in this list and keeps its designer
        ' layout.
        Panel1.Dock = DockStyle.Fill
        Panel3.Dock = DockStyle.Fill
        Panel4.Dock = DockStyle.Fill
        Panel5.Dock = DockStyle.Fill
        Panel6.Dock = DockStyle.Fill
        Panel7.Dock = DockStyle.Fill
        Panel8.Dock = DockStyle.Fill
        Panel9.Dock = DockStyle.Fill
        Panel10.Dock = DockStyle.Fill
        Panel11.Dock = DockStyle.Fill
        Panel12.Dock = DockStyle.Fill
        Panel13.Dock = DockStyle.Fill
        Panel14.Dock = DockStyle.Fill
        Panel15.Dock = DockStyle.Fill
        Panel16.Dock = DockStyle.Fill
        Panel17.Dock = DockStyle.Fill
        Panel18.Dock = DockStyle.Fill
        Panel19.Dock = DockStyle.Fill

    End Sub

    ''' <summary>
    ''' Uses the primary screen's bounds, not the form's size, to judge orientation.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rect As Drawing.Rectangle

        rect = Windows.Forms.Screen.PrimaryScreen.Bounds

        ' Portrait hides Panel19: 480x640 gives Height > Width, so it is hidden, while 640x480 or
        ' a square 600x600 keeps it visible.
        If rect.Height > rect.Width Then
            Panel19.Visible = False
        Else
            Panel19.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Pressing swaps PictureBox3 for PictureBox2 to give a pressed look; the matching MouseUp
    ''' swaps them back.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown

        PictureBox3.Visible = False
        PictureBox2.Visible = True

    End Sub

    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp

        PictureBox2.Visible = False
        PictureBox3.Visible = True

        ' The application closes on release of the button, not on press.
        Application.Exit()


    End Sub

    Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown

        PictureBox5.Visible = False
        PictureBox4.Visible = True

    End Sub

    ''' <summary>
    ''' Releasing PictureBox5 restores its normal image and opens the main menu, Panel2.
    ''' </summary>
    Private Sub PictureBox5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp

        PictureBox4.Visible = False
        PictureBox5.Visible = True

        Panel2.Visible = True

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Panel1.Visible = False

    End Sub

    ''' <summary>
    ''' The menu is hidden and the whole of sys.txt replaces any earlier text in TextBox1 each time
    ''' the section opens.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim sr As IO.StreamReader

        Panel1.Visible = True
        Panel2.Visible = False

        sr = New IO.StreamReader(dir & "\sys.txt")
        TextBox1.Text = sr.ReadToEnd
        sr.Close()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Panel2.Visible = False
        Panel3.Visible = True

        ' foto may have been left at another value by a different viewer, so it is reset here to
        ' match the first photo, sole0.jpg, loaded just below.
        foto = 0
        Dim old As Image = PictureBox6.Image
        PictureBox6.Image = New Bitmap(dir & "\sole0.jpg")
        ' The replaced photo is disposed now, so its memory and file are not held until a collection.
        If old IsNot Nothing Then old.Dispose()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Panel6.Visible = True
        Panel2.Visible = False

    End Sub

    ''' <summary>
    ''' Setting each combo to its placeholder item raises SelectedIndexChanged when the index
    ''' changes, but the handlers exit on a placeholder, so the satellite panel does not open while
    ''' presetting.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Panel9.Visible = True
        Panel2.Visible = False

        ComboBox3.SelectedItem = "<TERRA>"
        ComboBox4.SelectedItem = "<MARTE>"
        ComboBox5.SelectedItem = "<GIOVE>"
        ComboBox6.SelectedItem = "<SATURNO>"
        ComboBox7.SelectedItem = "<URANO>"
        ComboBox8.SelectedItem = "<NETTUNO>"

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Panel12.Visible = True
        Panel2.Visible = False

        ' foto is shared with the sun and planet viewers, so it is reset before vicomete runs.
        foto = 0
        Call vicomete()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Panel14.Visible = True
        Panel2.Visible = False

        ' The asteroid combo starts on its placeholder entry "<Asteroidi>".
        ComboBox1.SelectedItem = "<Asteroidi>"

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Panel2.Visible = False
        Panel16.Visible = True

    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Panel2.Visible = False

    End Sub

    ''' <summary>
    ''' Closing a section only hides its own panel; Panel2 is not shown again here.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Panel3.Visible = False

    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        ' Cycles five sun photos: from 4 the counter becomes 5 and is reset to 0, so the order is
        ' 0, 1, 2, 3, 4, 0.
        foto += 1
        If foto = 5 Then foto = 0
        Call vissole()

    End Sub

    ''' <summary>
    ''' Shows sole&lt;foto&gt;.jpg in PictureBox6, for example foto 3 loads dir\sole3.jpg.
    ''' </summary>
    Private Sub vissole()

        Dim old As Image = PictureBox6.Image
        ' A foto outside 0 to 4 matches no case, so the picture box keeps its image, and the
        ' identity check below stops that image from being disposed.
        Select Case foto
            Case 0
                PictureBox6.Image = New Bitmap(dir & "\sole0.jpg")
            Case 1
                PictureBox6.Image = New Bitmap(dir & "\sole1.jpg")
            Case 2
                PictureBox6.Image = New Bitmap(dir & "\sole2.jpg")
            Case 3
                PictureBox6.Image = New Bitmap(dir & "\sole3.jpg")
            Case 4
                PictureBox6.Image = New Bitmap(dir & "\sole4.jpg")
        End Select
        ' The replaced photo is disposed now, so its memory and file are not held until a collection.
        If old IsNot Nothing AndAlso old IsNot PictureBox6.Image Then old.Dispose()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        ' Panel4 is shown on top of the still-visible sun section; Button13 hides it again.
        Panel4.Visible = True

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Dim sr As IO.StreamReader

        ' TextBox3 gets the whole of sol.txt each time the panel opens.
        Panel5.Visible = True

        sr = New IO.StreamReader(dir & "\sol.txt")
        TextBox3.Text = sr.ReadToEnd
        sr.Close()

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Panel4.Visible = False

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        Panel5.Visible = False

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        Panel6.Visible = False

    End Sub

    ''' <summary>
    ''' The eight planet pictures follow one pattern: pianeta gets the lowercase key used both as
    ''' the photo file prefix and as the case key in Button18 and Button19, foto is reset, Label16
    ''' gets the displayed name, and Panel7 is shown.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click

        pianeta = "mercurio"
        foto = 0
        Label16.Text = "Mercurio"
        Panel7.Visible = True
        ' vispianet builds its path from pianeta, so the key must be assigned before this call.
        Call vispianet()

    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click

        pianeta = "venere"
        foto = 0
        Label16.Text = "Venere"
        Panel7.Visible = True
        Call vispianet()

    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click

        pianeta = "terra"
        foto = 0
        Label16.Text = "Terra"
        Panel7.Visible = True
        Call vispianet()

    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click

        pianeta = "marte"
        foto = 0
        Label16.Text = "Marte"
        Panel7.Visible = True
        Call vispianet()

    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click

        pianeta = "giove"
        foto = 0
        Label16.Text = "Giove"
        Panel7.Visible = True
        Call vispianet()

    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click

        pianeta = "saturno"
        foto = 0
        Label16.Text = "Saturno"
        Panel7.Visible = True
        Call vispianet()

    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click

        pianeta = "urano"
        foto = 0
        Label16.Text = "Urano"
        Panel7.Visible = True
        Call vispianet()

    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click

        pianeta = "nettuno"
        foto = 0
        Label16.Text = "Nettuno"
        Panel7.Visible = True
        Call vispianet()

    End Sub

    ''' <summary>
    ''' Hiding Panel7 leaves pianeta and foto as they were; the next planet click overwrites both.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        Panel7.Visible = False

    End Sub


    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click

        ' Advances through the current planet's five photos with the same 4 to 0 wrap as the sun
        ' viewer, keeping pianeta unchanged.
        foto += 1
        If foto = 5 Then foto = 0
        Call vispianet()

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        Dim sr As IO.StreamReader

        Panel8.Visible = True
        ' Cleared first so that, if pianeta matches no case, Panel8 opens with empty text and
        ' Label17 keeps its previous title.
        TextBox4.Text = ""

        ' Each planet's data file is a three-letter prefix plus dat.txt, for example "giove" reads
        ' giodat.txt, and the file's whole text fills TextBox4.
        Select Case pianeta

            Case "mercurio"
                Label17.Text = "Dati Mercurio"
                sr = New IO.StreamReader(dir & "\merdat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "venere"
                Label17.Text = "Dati Venere"
                sr = New IO.StreamReader(dir & "\vendat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "terra"
                Label17.Text = "Dati Terra"
                sr = New IO.StreamReader(dir & "\terdat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "marte"
                Label17.Text = "Dati Marte"
                sr = New IO.StreamReader(dir & "\mardat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "giove"
                Label17.Text = "Dati Giove"
                sr = New IO.StreamReader(dir & "\giodat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "saturno"
                Label17.Text = "Dati Saturno"
                sr = New IO.StreamReader(dir & "\satdat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "urano"
                Label17.Text = "Dati Urano"
                sr = New IO.StreamReader(dir & "\uradat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "nettuno"
                Label17.Text = "Dati Nettuno"
                sr = New IO.StreamReader(dir & "\netdat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

        End Select

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        Dim sr As IO.StreamReader

        Panel8.Visible = True
        ' Shares Panel8, Label17 and TextBox4 with Button18, so opening either one replaces the
        ' other's title and text.
        TextBox4.Text = ""

        ' The same prefixes as Button18 with inf.txt instead of dat.txt, for example "saturno"
        ' reads satinf.txt.
        Select Case pianeta

            Case "mercurio"
                Label17.Text = "Info Mercurio"
                sr = New IO.StreamReader(dir & "\merinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "venere"
                Label17.Text = "Info Venere"
                sr = New IO.StreamReader(dir & "\veninf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "terra"
                Label17.Text = "Info Terra"
                sr = New IO.StreamReader(dir & "\terinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "marte"
                Label17.Text = "Info Marte"
                sr = New IO.StreamReader(dir & "\marinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "giove"
                Label17.Text = "Info Giove"
                sr = New IO.StreamReader(dir & "\gioinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "saturno"
                Label17.Text = "Info Saturno"
                sr = New IO.StreamReader(dir & "\satinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "urano"
                Label17.Text = "Info Urano"
                sr = New IO.StreamReader(dir & "\urainf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

            Case "nettuno"
                Label17.Text = "Info Nettuno"
                sr = New IO.StreamReader(dir & "\netinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()

        End Select

    End Sub

    ''' <summary>
    ''' The file name joins pianeta and foto: pianeta "marte" with foto 2 loads dir\marte2.jpg into
    ''' PictureBox15.
    ''' </summary>
    Private Sub vispianet()

        Dim old As Image = PictureBox15.Image
        ' As in vissole, a foto outside 0 to 4 leaves the current image in place, and the identity
        ' check keeps it from being disposed.
        Select Case foto
            Case 0
                PictureBox15.Image = New Bitmap(dir & "\" & pianeta & "0.jpg")
            Case 1
                PictureBox15.Image = New Bitmap(dir & "\" & pianeta & "1.jpg")
            Case 2
                PictureBox15.Image = New Bitmap(dir & "\" & pianeta & "2.jpg")
            Case 3
                PictureBox15.Image = New Bitmap(dir & "\" & pianeta & "3.jpg")
            Case 4
                PictureBox15.Image = New Bitmap(dir & "\" & pianeta & "4.jpg")
        End Select
        ' The replaced photo is disposed now, so its memory and file are not held until a collection.
        If old IsNot Nothing AndAlso old IsNot PictureBox15.Image Then old.Dispose()

    End Sub


    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

        ' Closing Panel8 returns to the planet view underneath, since Panel7 is still visible.
        Panel8.Visible = False

    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click

        Panel9.Visible = False

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

        ' The placeholder item means nothing is chosen, so the handler returns before touching
        ' satellite or Panel10; Button4 relies on this when it presets the combos.
        If ComboBox3.SelectedItem = "<TERRA>" Then Exit Sub

        ' The selected item's text becomes both the key passed on through satellite and the title
        ' in Label19, and vissatellite runs only after satellite has been assigned.
        satellite = ComboBox3.SelectedItem

        Panel10.Visible = True
        Label19.Text = satellite
        Call vissatellite()

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

        ' Same flow as ComboBox3, with "<MARTE>" as the placeholder that returns early.
        If ComboBox4.SelectedItem = "<MARTE>" Then Exit Sub

        satellite = ComboBox4.SelectedItem

        Panel10.Visible = True
        Label19.Text = satellite
        Call vissatellite()

    End Sub
End Class
