' Runs a menu-driven viewer in which every screen is a panel on this one form, and button and
' picture clicks show or hide those panels. On load, the folder that holds the running assembly is
' stored in dir, and every text and image file is later read from that folder by a fixed name. A
' few form-level values carry state between handlers: foto is the photo index from 0 to 4, pianeta
' is the key set by a planet picture, and satellite holds the last combo item chosen. Handlers
' that pick a subject must set these values before they call the shared display routines vissole
' and vispianet, which build a file name from them and dispose the photo they replace.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents declarations let the Handles clauses below attach to these controls. The
    ''' panels are the screens that the handlers toggle, and the labels, text boxes and pictures are
    ''' filled in by those handlers.
    ''' </summary>
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button4_Click sets each of ComboBox3 to ComboBox8 to a placeholder item, one for each planet
    ''' that has moons.
    ''' </summary>
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dir = Path.GetDirectoryName(New Uri(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase).LocalPath)
        ' Each screen panel fills its parent, so the panels lie on top of one another and only
        ' Visible decides which one is seen. Panel2 is not in this list, so it keeps its designer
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
    ''' The test reads the primary screen's bounds, not the form's size, so the result follows how
    ''' the display is turned, not how the window is sized.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Dim rect As Rectangle
        rect = Screen.PrimaryScreen.Bounds
        ' For example, a 768 by 1024 screen has height greater than width, so Panel19 is hidden,
        ' while a 1024 by 768 screen shows it. A square screen counts as landscape because the
        ' test is strictly greater.
        If (rect.Height > rect.Width) Then
            Panel19.Visible = False
        Else
            Panel19.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' PictureBox3 and PictureBox2 work as a pair: while the mouse is held down, the pressed image
    ''' takes the place of the normal one.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.Visible = False
        PictureBox2.Visible = True
    End Sub

    ''' <summary>
    ''' Releasing the mouse restores the normal image first and then ends the application, so the
    ''' exit happens on release, not on press.
    ''' </summary>
    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        PictureBox2.Visible = False
        PictureBox3.Visible = True
        Application.Exit()
    End Sub

    ''' <summary>
    ''' PictureBox5 and PictureBox4 form a second pressed and normal pair, with the same swap as the
    ''' exit pair above.
    ''' </summary>
    Private Sub PictureBox5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseDown
        PictureBox5.Visible = False
        PictureBox4.Visible = True
    End Sub

    Private Sub PictureBox5_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseUp
        PictureBox4.Visible = False
        PictureBox5.Visible = True
        ' Releasing the mouse opens Panel2, the menu. Each of Button1 to Button7 hides Panel2
        ' again when it opens a subject screen.
        Panel2.Visible = True
    End Sub

#Region "Sistema Solare"
#Region "Sole"
    'SISTEMA SOLARE
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'CLOSE INFO
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Reads sys.txt from the program folder every time the panel opens, so changes to the file
    ''' appear on the next click. If the file is missing, the StreamReader constructor throws and
    ''' nothing here catches it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'SISTEM INFO
        Panel1.Visible = True
        ' Hiding the menu here leaves Panel1 as the only screen seen, because the panels are
        ' stacked.
        Panel2.Visible = False

        Dim sr As New StreamReader(dir & "\sys.txt")
        TextBox1.Text = sr.ReadToEnd
        sr.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'SOLE
        Panel2.Visible = False
        Panel3.Visible = True
        ' Setting foto back to 0 makes the next press of Button12 show sole1, instead of going on
        ' from where the last visit stopped.
        foto = 0
        ' old is captured before the new Bitmap is assigned, so the earlier image can still be
        ' reached and released once the PictureBox points to the new one.
        Dim old As Image = PictureBox6.Image
        ' Image paths join with / and text paths with \. Windows accepts both separators, so both
        ' forms resolve inside dir.
        PictureBox6.Image = New Bitmap(dir & "/sole0.jpg")
        ' The replaced photo is disposed now, so its memory and file are not held until a collection.
        If old IsNot Nothing Then old.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'PIANETI
        Panel6.Visible = True
        Panel2.Visible = False
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'SATELLITI
        Panel9.Visible = True
        Panel2.Visible = False
        ' Each combo is reset to its placeholder item. Its SelectedIndexChanged handler returns
        ' early on that value, so the reset opens no satellite panel, even when it changes the
        ' selection.
        ComboBox3.SelectedItem = "<EARTH>"
        ComboBox4.SelectedItem = "<MARS>"
        ComboBox5.SelectedItem = "<JUPITER>"
        ComboBox6.SelectedItem = "<SATURN>"
        ComboBox7.SelectedItem = "<URANUS>"
        ComboBox8.SelectedItem = "<NEPTUNE>"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'VISCOMETE
        Panel12.Visible = True
        Panel2.Visible = False
        ' foto is shared with the sun and planet screens, so it is set to zero before vicomete is
        ' called; otherwise it would keep the index left by those screens.
        foto = 0
        vicomete()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'ASTEROIDI
        Panel14.Visible = True
        Panel2.Visible = False
        ' ComboBox1 is set back to its placeholder item every time this screen opens, in the same
        ' way as the satellite combos.
        ComboBox1.SelectedItem = "<Asteroids>"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Panel2.Visible = False
        ' Panel16 holds this screen's own set of buttons, and this handler only makes it visible.
        Panel16.Visible = True
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel2.Visible = False
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'SOLE CLOSE
        Panel3.Visible = False
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        'SOLE PICTURE +
        foto += 1
        If foto = 5 Then
            foto = 0
        End If
        vissole()
    End Sub

    ''' <summary>
    ''' Loads sole0.jpg to sole4.jpg into PictureBox6 according to foto. It is called after foto
    ''' changes, so foto must already hold the wanted index.
    ''' </summary>
    Private Sub vissole()
        Dim old As Image = PictureBox6.Image
        ' A foto outside 0 to 4 matches no case and leaves the current image in place. That is why
        ' the dispose below checks that old is not still the image on display.
        Select Case foto
            Case 0
                PictureBox6.Image = New Bitmap(dir & "/sole0.jpg")
            Case 1
                PictureBox6.Image = New Bitmap(dir & "/sole1.jpg")
            Case 2
                PictureBox6.Image = New Bitmap(dir & "/sole2.jpg")
            Case 3
                PictureBox6.Image = New Bitmap(dir & "/sole3.jpg")
            Case 4
                PictureBox6.Image = New Bitmap(dir & "/sole4.jpg")
        End Select
        ' The replaced photo is disposed now, so its memory and file are not held until a collection.
        If old IsNot Nothing AndAlso old IsNot PictureBox6.Image Then old.Dispose()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Only shows Panel4. Nothing here loads TextBox2, so it keeps whatever text it already
        ' had.
        Panel4.Visible = True
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        'INFO SOL
        Panel5.Visible = True
        ' Rereads sol.txt into TextBox3 on every click, so the text always matches the file on
        ' disk at that moment.
        Dim sr As New StreamReader(dir & "\sol.txt")
        TextBox3.Text = sr.ReadToEnd
        sr.Close()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        'INFO SOL CLOSE
        Panel4.Visible = False
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        'INFO SOL CLOSE
        Panel5.Visible = False
    End Sub
#End Region
#Region "Pianeti"

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        'PIANETI CLOSE
        Panel6.Visible = False

    End Sub

    ''' <summary>
    ''' Each planet picture follows the same order: set pianeta, zero foto, set the title, show
    ''' Panel7, then call vispianet. That order matters because vispianet builds the file name from
    ''' pianeta. The key must also match one of the Case strings in Button18_Click and
    ''' Button19_Click, or their panels open empty.
    ''' </summary>
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        '*****MERCURIO******
        pianeta = "mercurio"
        foto = 0
        Label16.Text = "Mercury"
        Panel7.Visible = True
        ' For example, with pianeta set to mercurio and foto at 0, vispianet loads mercurio0.jpg.
        vispianet()
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        '******VENERE******
        pianeta = "venere"
        foto = 0
        Label16.Text = "Venus"
        Panel7.Visible = True
        vispianet()
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        '******TERRA******
        pianeta = "terra"
        foto = 0
        Label16.Text = "Earth"
        Panel7.Visible = True
        vispianet()
    End Sub

    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        '******MARTE*****
        pianeta = "marte"
        foto = 0
        Label16.Text = "Mars"
        Panel7.Visible = True
        vispianet()
    End Sub

    ''' <summary>
    ''' Uses the same sequence as PictureBox7_Click. The picture numbers do not follow the planets'
    ''' order: PictureBox8 sets giove, while PictureBox9 sets venere.
    ''' </summary>
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        '*****GIOVE******
        pianeta = "giove"
        foto = 0
        Label16.Text = "Jupiter"
        Panel7.Visible = True
        vispianet()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        '****SATURNO*****
        pianeta = "saturno"
        foto = 0
        Label16.Text = "Saturn"
        Panel7.Visible = True
        vispianet()
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        '****URANO****
        pianeta = "urano"
        foto = 0
        Label16.Text = "Uranus"
        Panel7.Visible = True
        vispianet()
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        '******NETTUNO*****
        pianeta = "nettuno"
        foto = 0
        Label16.Text = "Neptune"
        Panel7.Visible = True
        vispianet()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        'CLOSE PIANETA
        Panel7.Visible = False
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        'VIEW MORE
        foto += 1
        ' Wraps at 5 back to 0, in the same way as Button12_Click. With pianeta set to saturno and
        ' foto at 2, this step moves foto to 3, and vispianet then loads saturno3.jpg.
        If foto = 5 Then
            foto = 0
        End If
        vispianet()
    End Sub

    ''' <summary>
    ''' Shows the data text for the planet picked last. The file name is a three-letter stem for
    ''' each planet followed by dat.txt.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        'INFO
        Panel8.Visible = True
        ' Clearing the box first means that if pianeta matches no Case, as before any planet is
        ' picked, the panel opens empty and Label17 keeps its previous title.
        TextBox4.Text = ""
        Select Case pianeta
            Case "mercurio"
                Label17.Text = "Mercury Data"
                Dim sr As New StreamReader(dir & "\merdat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "venere"
                Label17.Text = "Venus Data"
                Dim sr As New StreamReader(dir & "\vendat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "terra"
                Label17.Text = "Earth Data"
                Dim sr As New StreamReader(dir & "\terdat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "marte"
                Label17.Text = "Mars Data"
                Dim sr As New StreamReader(dir & "\mardat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "giove"
                Label17.Text = "Jupiter Data"
                Dim sr As New StreamReader(dir & "\giodat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "saturno"
                Label17.Text = "Saturn Data"
                Dim sr As New StreamReader(dir & "\satdat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "urano"
                Label17.Text = "Uranus Data"
                Dim sr As New StreamReader(dir & "\uradat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "nettuno"
                Label17.Text = "Neptune Data"
                Dim sr As New StreamReader(dir & "\netdat.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Follows the same pattern as Button18_Click but reads the inf.txt files. Both write into
    ''' Panel8, TextBox4 and Label17, so the panel shows whichever button was pressed last.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        'INFO
        Panel8.Visible = True
        TextBox4.Text = ""
        Select Case pianeta
            Case "mercurio"
                Label17.Text = "Mercury Info"
                Dim sr As New StreamReader(dir & "\merinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "venere"
                Label17.Text = "Venus Info"
                Dim sr As New StreamReader(dir & "\veninf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "terra"
                Label17.Text = "Earth Info"
                Dim sr As New StreamReader(dir & "\terinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "marte"
                Label17.Text = "Mars Info"
                Dim sr As New StreamReader(dir & "\marinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "giove"
                Label17.Text = "Jupiter Info"
                Dim sr As New StreamReader(dir & "\gioinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "saturno"
                Label17.Text = "Saturn Info"
                Dim sr As New StreamReader(dir & "\satinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "urano"
                Label17.Text = "Uranus Info"
                Dim sr As New StreamReader(dir & "\urainf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
            Case "nettuno"
                Label17.Text = "Neptune Info"
                Dim sr As New StreamReader(dir & "\netinf.txt")
                TextBox4.Text = sr.ReadToEnd
                sr.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Builds the path as dir, a slash, pianeta, the foto digit and .jpg; for pianeta urano and
    ''' foto 4 that gives urano4.jpg. A foto outside 0 to 4 loads nothing and keeps the current
    ''' photo, which is why the dispose test below checks for the same image.
    ''' </summary>
    Private Sub vispianet()
        'visualizza foto
        Dim old As Image = PictureBox15.Image
        Select Case foto
            Case 0
                PictureBox15.Image = New Bitmap(dir & "/" & pianeta & "0.jpg")
            Case 1
                PictureBox15.Image = New Bitmap(dir & "/" & pianeta & "1.jpg")
            Case 2
                PictureBox15.Image = New Bitmap(dir & "/" & pianeta & "2.jpg")
            Case 3
                PictureBox15.Image = New Bitmap(dir & "/" & pianeta & "3.jpg")
            Case 4
                PictureBox15.Image = New Bitmap(dir & "/" & pianeta & "4.jpg")
        End Select
        ' The replaced photo is disposed now, so its memory and file are not held until a collection.
        If old IsNot Nothing AndAlso old IsNot PictureBox15.Image Then old.Dispose()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        'CLOSE
        Panel8.Visible = False

    End Sub
#End Region
#Region "Satelliti"

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        'CLOSE
        Panel9.Visible = False
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        ' The placeholder check stops both the reset in Button4_Click and a user's choice of the
        ' placeholder from opening Panel10.
        If ComboBox3.SelectedItem = "<EARTH>" Then
            Exit Sub
        End If
        ' SelectedItem is an Object, so storing it in satellite and comparing it with a string
        ' depend on implicit conversion. satellite has to be set before vissatellite is called,
        ' and the same value titles Panel10 through Label19.
        satellite = ComboBox3.SelectedItem
        Panel10.Visible = True
        Label19.Text = satellite
        vissatellite()
    End Sub

    ''' <summary>
    ''' Takes the same steps as the ComboBox3 handler, with &lt;MARS&gt; as the placeholder. Both
    ''' handlers share satellite, Panel10 and Label19, so the latest choice in either box replaces
    ''' the earlier one.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.SelectedItem = "<MARS>" Then
            Exit Sub
        End If
        satellite = ComboBox4.SelectedItem
        Panel10.Visible = True
        Label19.Text = satellite
        vissatellite()
    End Sub
#End Region
#End Region
End Class
