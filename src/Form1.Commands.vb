' Lets the user pick a Flash effect from a library folder, preview it, fill in its text and layout
' fields, and write those settings as a text file beside a copy of the effect. Each effect menu
' handler points the preview at a movie under "effect lib" and puts its base name in file_tname,
' which the compile and save handlers use to name every file they read or write. Compiling
' rebuilds code_txt from the fields, writes it and a movie copy into "test", then reloads the
' preview from there. Saving writes code_txt as last built, at load or the last compile.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The text set here must match a movie in "effect lib" without its extension, since compile
    ''' and save append ".swf" and ".txt" to it; the other effect items follow the same pattern.
    ''' </summary>
    Private Sub UsstarsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsstarsToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\usstars.swf"
        file_tname.Text = "usstars"
    End Sub

    Private Sub ValentinesdayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValentinesdayToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\valentinesday.swf"
        file_tname.Text = "valentinesday"
    End Sub

    Private Sub WavesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WavesToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\waves.swf"
        file_tname.Text = "waves"
    End Sub

    Private Sub WorldmapToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WorldmapToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\worldmap.swf"
        file_tname.Text = "worldmap"
    End Sub

    Private Sub ZipperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZipperToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\zipper.swf"
        file_tname.Text = "zipper"
    End Sub

    Private Sub compilensee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles compilensee.Click

        ' CurDir() is the process's current directory, so "test" and "effect lib" are resolved
        ' from wherever the program was started.
        If My.Computer.FileSystem.FileExists(CurDir() & "\test\" & file_tname.Text & ".txt") Then
            My.Computer.FileSystem.DeleteFile(CurDir() & "\test\" & file_tname.Text & ".txt", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
        End If

        ' CopyFile below passes no overwrite flag, so an existing test .swf would make it fail;
        ' deleting it first lets every rerun copy again.
        If My.Computer.FileSystem.FileExists(CurDir() & "\test\" & file_tname.Text & ".swf") Then
            My.Computer.FileSystem.DeleteFile(CurDir() & "\test\" & file_tname.Text & ".swf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
        End If

        ' The settings are key=value pairs joined with "&", with field text inserted as typed;
        ' colour fields get a "0x" prefix, so entering FF0000 gives colorbackground=0xFF0000.
        code_txt.Text = "&label600=Matrix&constructor=[type Function]&__proto__=[object Object]&globalsound=[object Object]&freeze=false&url=" & linksto.Text & "&urljumpto=" & jumpsto.Text & "&loop=" & loop_no.Text & _
                        "&loaded=1&effect=600&colorbackground=0x" & back_color.Text & _
                        "&colortext=0x" & text_color.Text & _
                        "&line1=" & Text1.Text & _
                        "&line2=" & Text2.Text & _
                        "&line3=" & Text3.Text & _
                        "&line4=" & Text4.Text & _
                        "&line5=" & Text5.Text & _
                        "&x1=" & T1x.Text & _
                        "&x2=" & T2x.Text & _
                        "&x3=" & T3x.Text & _
                        "&x4=" & T4x.Text & _
                        "&x5=" & T5x.Text & _
                        "&y1=" & T1y.Text & _
                        "&y2=" & T2y.Text & _
                        "&y3=" & T3y.Text & _
                        "&y4=" & T4y.Text & _
                        "&y5=" & T5y.Text & _
                        "&vol=100&s1=" & T1size.Text & _
                        "&s2=" & T2size.Text & _
                        "&s3=" & T3size.Text & _
                        "&s4=" & T4size.Text & _
                        "&s5=" & T5size.Text & _
                        "&bg=&frameto=_level0.interfaceholder.frameonclick"
        ' Append mode is passed, but the old .txt was deleted above, so the file holds only the
        ' new string.
        My.Computer.FileSystem.WriteAllText(CurDir() & "\test\" & file_tname.Text & ".txt", code_txt.Text, True)
        My.Computer.FileSystem.CopyFile(CurDir() & "\effect lib\" & file_tname.Text & ".swf", CurDir() & "\test\" & file_tname.Text & ".swf")

        ' A stopped preview loads the new test copy straight away.
        If fxprev.Playing Then
            ' Loading blank.swf first means the next line always changes Movie to a different
            ' value while an effect is playing.
            fxprev.Movie = CurDir() & "\test\blank.swf"
        End If
        fxprev.Movie = CurDir() & "\test\" & file_tname.Text & ".swf"

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starts on the valentinesday effect, as its menu item would.
        fxprev.Movie = CurDir() & "\effect lib\valentinesday.swf"
        file_tname.Text = "valentinesday"

        ' Same string as the compile handler, built from the fields' initial values so saving has
        ' content before any compile.
        code_txt.Text = "&label600=Matrix&constructor=[type Function]&__proto__=[object Object]&globalsound=[object Object]&freeze=false&url=" & linksto.Text & "&urljumpto=" & jumpsto.Text & "&loop=" & loop_no.Text & _
                        "&loaded=1&effect=600&colorbackground=0x" & back_color.Text & _
                        "&colortext=0x" & text_color.Text & _
                        "&line1=" & Text1.Text & _
                        "&line2=" & Text2.Text & _
                        "&line3=" & Text3.Text & _
                        "&line4=" & Text4.Text & _
                        "&line5=" & Text5.Text & _
                        "&x1=" & T1x.Text & _
                        "&x2=" & T2x.Text & _
                        "&x3=" & T3x.Text & _
                        "&x4=" & T4x.Text & _
                        "&x5=" & T5x.Text & _
                        "&y1=" & T1y.Text & _
                        "&y2=" & T2y.Text & _
                        "&y3=" & T3y.Text & _
                        "&y4=" & T4y.Text & _
                        "&y5=" & T5y.Text & _
                        "&vol=100&s1=" & T1size.Text & _
                        "&s2=" & T2size.Text & _
                        "&s3=" & T3size.Text & _
                        "&s4=" & T4size.Text & _
                        "&s5=" & T5size.Text & _
                        "&bg=&frameto=_level0.interfaceholder.frameonclick"

    End Sub

    Private Sub save_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles save_btn.Click
        ' Cancelling the dialog leaves my_sav_path and all files untouched.
        If open_sav_folder.ShowDialog() <> DialogResult.OK Then Exit Sub
        my_sav_path.Text = open_sav_folder.SelectedPath

        ' Saving again into the same folder replaces the .txt and the .swf that are already there.
        My.Computer.FileSystem.WriteAllText(my_sav_path.Text & "\" & file_tname.Text & ".txt", code_txt.Text, False)
        ' The movie comes from the library, not the test folder, so saving works without a prior
        ' compile.
        My.Computer.FileSystem.CopyFile(CurDir() & "\effect lib\" & file_tname.Text & ".swf", my_sav_path.Text & "\" & file_tname.Text & ".swf", True)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Shown modally, so the main form waits until the about form closes.
        about.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub
End Class
