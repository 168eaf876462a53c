' Shows Panel18 with a title and the whole text of the info file for the dwarf planet named in
' pianetinani, read from the folder in dir, and a second button hides the panel.
Imports System.IO
Imports System.Math
Imports System.Data.OleDb
Imports System.Windows.Forms


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public dir, pianetinani, pianeta, satellite As String
    Public foto As Integer

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click

        Panel18.Visible = True
        Label29.Text = pianetinani & " Info "
        ' The name must match one of the five cases exactly, including letter case; any other
        ' value leaves the panel shown with its new title while TextBox8 keeps its earlier text.
        Select Case pianetinani
            Case "Ceres"
                ' Each path is dir, a backslash and a fixed file name, so a dir of C:\Data gives
                ' C:\Data\Plutoinf.txt for Pluto.
                Dim cerereinfo As New IO.StreamReader(dir & "\Cererenaninf.txt")
                TextBox8.Text = cerereinfo.ReadToEnd
                cerereinfo.Close()
            Case "Pluto"
                Dim plutoinfo As New IO.StreamReader(dir & "\Plutoinf.txt")
                TextBox8.Text = plutoinfo.ReadToEnd
                plutoinfo.Close()
            Case "Haumea"
                Dim haumeainfo As New IO.StreamReader(dir & "\Haumeainf.txt")
                TextBox8.Text = haumeainfo.ReadToEnd
                haumeainfo.Close()
            Case "Makemake"
                Dim makemakeinfo As New IO.StreamReader(dir & "\Makemakeinf.txt")
                TextBox8.Text = makemakeinfo.ReadToEnd
                makemakeinfo.Close()
            Case "Eris"
                Dim erisinfo As New IO.StreamReader(dir & "\Erisinf.txt")
                TextBox8.Text = erisinfo.ReadToEnd
                erisinfo.Close()
        End Select

    End Sub

    ''' <summary>
    ''' This only hides Panel18, and its label and text stay until the info button fills them again.
    ''' </summary>
    Private Sub Button44_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Panel18.Visible = False
    End Sub
End Class
