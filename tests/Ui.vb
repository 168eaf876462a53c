' Drives Form1 as a user would: controls are found by name and their events raised.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    Function Open() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    Function Ctl(Of T As Control)(f As Form1, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    Sub Raise(f As Form1, name As String, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ctl(Of Control)(f, name), New Object() {e})
    End Sub

    Sub Press(f As Form1, name As String)
        Raise(f, name, "OnClick", EventArgs.Empty)
    End Sub

    Sub Mouse(f As Form1, name As String, method As String)
        Raise(f, name, method, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
    End Sub

    Sub Choose(f As Form1, combo As String, item As String)
        Ctl(Of ComboBox)(f, combo).SelectedItem = item
    End Sub

    Function Text(f As Form1, name As String) As String
        Return Ctl(Of Control)(f, name).Text
    End Function

    ' Presses a button, then checks the caption and the file's text that it shows.
    Sub ShowsText(f As Form1, button As String, label As String, caption As String, textBox As String, file As String)
        Press(f, button)
        Assert.Equal(caption, Text(f, label))
        Assert.Equal(FileText(f, file), Text(f, textBox))
    End Sub

    Function Shown(f As Form1, name As String) As Boolean
        Return Ctl(Of Control)(f, name).Visible
    End Function

    Function FileText(f As Form1, file As String) As String
        Return IO.File.ReadAllText(Path.Combine(f.dir, file))
    End Function

    ' The shipped pictures are alike, so a test paints its own over them, each with a red value of its own.
    Sub Paint(f As Form1, file As String, red As Integer)
        Using b As New Bitmap(2, 2)
            b.SetPixel(0, 0, Color.FromArgb(red, 0, 0))
            b.Save(Path.Combine(f.dir, file), Imaging.ImageFormat.Png)
        End Using
    End Sub

    Function Red(f As Form1, pictureBox As String) As Integer
        Return CType(Ctl(Of PictureBox)(f, pictureBox).Image, Bitmap).GetPixel(0, 0).R
    End Function
End Module
