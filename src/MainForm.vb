''' <summary>
''' Lets the user pick a guitar chord with a button and plays its Flash animation in
''' AxShockwaveFlash1. Each chord handler builds a full path from the application's startup folder
''' and a fixed relative path, then assigns it to the control's Movie property, which makes the
''' control load that file. Because each chord handler overwrites the same property, the most recent
''' click decides what is shown. Buttons 1 to 8 read from Resources\Basic and buttons 9 to 16 from
''' Resources\Minor, so both folders must sit beside the executable. Menu items close the form, open
''' a web address, or show a separate about form, and no other state is kept between clicks.
''' </summary>
Public Class MainForm
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' StartupPath has no trailing backslash, so the literal begins with one. With a startup
        ' folder of C:\App, Movie becomes C:\App\Resources\Basic\A chord.swf. The file name on
        ' disk must match, including the space before the word chord.
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Basic\A chord.swf"
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Basic\B chord.swf"
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Basic\C chord.swf"
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Basic\D chord.swf"
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Basic\E chord.swf"
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Basic\F chord.swf"
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Basic\G chord.swf"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Basic\H chord.swf"
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Minor chords use their own folder and shorter file names without the word chord, so a
        ' new button must follow the naming used in the folder it points to.
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Minor\Am.swf"
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Minor\Bm.swf"
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Minor\Cm.swf"
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Minor\Dm.swf"
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Minor\Em.swf"
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Minor\Fm.swf"
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Minor\Gm.swf"
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        AxShockwaveFlash1.Movie = Application.StartupPath & "\Resources\Minor\Hm.swf"
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub MenuStrip1_ItemClicked_1(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs)
    End Sub
    Private Sub ExitToolStripMenuItem_Click_1(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click

    End Sub
    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click

    End Sub
    Private Sub FileToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles FileToolStripMenuItem1.Click

    End Sub
    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Closing goes through the form's normal FormClosing path, so a handler attached there can
        ' still cancel it.
        Me.Close()
    End Sub
    Private Sub VisitWebSiteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VisitWebSiteToolStripMenuItem.Click
        ' Passing an address string to Process.Start relies on shell execution to open it in the
        ' system's default browser.
        System.Diagnostics.Process.Start("http://www.chordstudio.example")
    End Sub
    Private Sub GuitarTeacherToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GuitarTeacherToolStripMenuItem.Click
        ' Aboutform is VB's default form instance, so repeated clicks reuse the same instance
        ' while it stays open. Show is modeless, which leaves this form usable while the about
        ' form is displayed.
        Aboutform.Show()
    End Sub
    Private Sub AxShockwaveFlash1_Enter(sender As System.Object, e As System.EventArgs) Handles AxShockwaveFlash1.Enter

    End Sub
    Private Sub AxShockwaveFlash2_Enter(sender As System.Object, e As System.EventArgs) Handles AxShockwaveFlash2.Enter

    End Sub
End Class
