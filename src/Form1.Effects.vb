Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Fx List"

    ''' <summary>
    ''' Every handler here loads the preview first and then sets the name. The path is built from
    ''' CurDir(), which is the process's current directory at the moment of the click, not the
    ''' folder the executable sits in. The "effect lib" folder must therefore be found under
    ''' whatever directory is current then. With a current directory of D:\App, this item loads
    ''' D:\App\effect lib\arrows.swf.
    ''' </summary>
    Private Sub ArrowsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArrowsToolStripMenuItem.Click
        ' Movie is assigned on every click, even when the same effect is picked twice in a row,
        ' because nothing compares it with the previous value.
        fxprev.Movie = CurDir() & "\effect lib\arrows.swf"
        ' The text is the movie's base name, without the folder or ".swf". Each handler keeps the
        ' two strings identical, so a renamed file needs both strings changed together.
        file_tname.Text = "arrows"
    End Sub
    ''' <summary>
    ''' Picking autumn and then running compile-and-see writes CurDir()\test\autumn.txt and copies
    ''' effect lib\autumn.swf to test\autumn.swf, both names built from file_tname.
    ''' </summary>
    Private Sub AutumnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutumnToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\autumn.swf"
        ' file_tname holds no extension because compilensee and save_btn append ".txt" and ".swf"
        ' themselves, so "autumn.swf" here would yield autumn.swf.swf.
        file_tname.Text = "autumn"
    End Sub
    ''' <summary>
    ''' After this pick, Save writes bang.txt and bang.swf into the chosen folder and replaces
    ''' earlier ones there; the .swf comes from effect lib, not from test.
    ''' </summary>
    Private Sub BangToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BangToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\bang.swf"
        file_tname.Text = "bang"
    End Sub
    ''' <summary>
    ''' A pick leaves code_txt untouched, so Save writes whatever Form1_Load or the last
    ''' compile-and-see built there, under the newly picked name.
    ''' </summary>
    Private Sub BeetlesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeetlesToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\beetles.swf"
        ' For example, compile with arrows, pick beetles, then save: beetles.txt receives the
        ' string built while arrows was loaded.
        file_tname.Text = "beetles"
    End Sub
    Private Sub BlindsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlindsToolStripMenuItem.Click
        ' Assigning Movie sets fxprev.Playing to True, so the next compile-and-see first loads
        ' test\blank.swf and only then test\blinds.swf.
        fxprev.Movie = CurDir() & "\effect lib\blinds.swf"
        file_tname.Text = "blinds"
    End Sub
    ''' <summary>
    ''' After compile-and-see, Movie points at the copy in test; picking blur again points it back
    ''' at effect lib, so the preview shows the unedited template.
    ''' </summary>
    Private Sub BlurToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlurToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\blur.swf"
        file_tname.Text = "blur"
    End Sub
    Private Sub BoxesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BoxesToolStripMenuItem.Click
        ' fxprev also takes this full path as its Text and invalidates itself, so the path it
        ' draws changes on the next paint rather than at once.
        fxprev.Movie = CurDir() & "\effect lib\boxes.swf"
        file_tname.Text = "boxes"
    End Sub
    ''' <summary>
    ''' The spelling bullit is used as written in both strings and must match the file in effect
    ''' lib; PickingAnEffectLoadsItsTemplate checks this pair.
    ''' </summary>
    Private Sub BullitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BullitToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\bullit.swf"
        file_tname.Text = "bullit"
    End Sub
    ''' <summary>
    ''' Only the Handles clause ties this handler to its menu item, so renaming
    ''' ButterfliesToolStripMenuItem means editing that clause as well.
    ''' </summary>
    Private Sub ButterfliesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButterfliesToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\butterflies.swf"
        file_tname.Text = "butterflies"
    End Sub
    ''' <summary>
    ''' compilensee and save_btn call CurDir() again, so the template they copy comes from the
    ''' directory current at that later click, which may differ from the one previewed here.
    ''' </summary>
    Private Sub CallingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallingToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\calling.swf"
        file_tname.Text = "calling"
    End Sub
    ''' <summary>
    ''' No text field is read here; lines, positions, sizes and colours reach the output only when
    ''' code_txt is rebuilt.
    ''' </summary>
    Private Sub ChristmasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChristmasToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\christmas.swf"
        file_tname.Text = "christmas"
    End Sub
    ''' <summary>
    ''' With connection picked and a folder chosen in the dialog, Save writes connection.txt and
    ''' connection.swf into that folder.
    ''' </summary>
    Private Sub ConnectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectionToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\connection.swf"
        file_tname.Text = "connection"
    End Sub

    ''' <summary>
    ''' The same name keys the delete step in compilensee, so an earlier test\cross.txt goes to the
    ''' Recycle Bin before the new one is written.
    ''' </summary>
    Private Sub CrossToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrossToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\cross.swf"
        file_tname.Text = "cross"
    End Sub
    ''' <summary>
    ''' That delete matters because compilensee writes the .txt in append mode; without it, a second
    ''' run would leave two parameter strings in cybersnow.txt.
    ''' </summary>
    Private Sub CybersnowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CybersnowToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\cybersnow.swf"
        file_tname.Text = "cybersnow"
    End Sub
    ''' <summary>
    ''' The .swf copy in compilensee has no overwrite flag, so an earlier test\cybertalk.swf has to
    ''' be deleted first or CopyFile throws.
    ''' </summary>
    Private Sub CybertalkToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CybertalkToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\cybertalk.swf"
        file_tname.Text = "cybertalk"
    End Sub
    ''' <summary>
    ''' Test files are named only by the current pick, so running arrows and then cybertrick leaves
    ''' both sets side by side in test.
    ''' </summary>
    Private Sub CybertrickToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CybertrickToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\cybertrick.swf"
        file_tname.Text = "cybertrick"
    End Sub
    ''' <summary>
    ''' Neither assignment depends on the other; both finish on the UI thread before any compile or
    ''' save click can read them.
    ''' </summary>
    Private Sub DotsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DotsToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\dots.swf"
        file_tname.Text = "dots"
    End Sub
    ''' <summary>
    ''' file_tname feeds every later path: test\doublewave.txt, test\doublewave.swf, and the .txt
    ''' and .swf written by Save.
    ''' </summary>
    Private Sub DoublewaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoublewaveToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\doublewave.swf"
        file_tname.Text = "doublewave"
    End Sub
    ''' <summary>
    ''' Selecting a menu item writes no file; only compilensee and save_btn touch the disk.
    ''' </summary>
    Private Sub EasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EasterToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\easter.swf"
        file_tname.Text = "easter"
    End Sub
    ''' <summary>
    ''' The preview path is absolute, for example D:\App\effect lib\elevator.swf, so it stays as set
    ''' even if the current directory changes after this click.
    ''' </summary>
    Private Sub ElevatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ElevatorToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\elevator.swf"
        file_tname.Text = "elevator"
    End Sub
    ''' <summary>
    ''' Deleted test files go to the Recycle Bin with only error dialogs shown, so repeated
    ''' compile-and-see runs on explosion keep filling it with old copies.
    ''' </summary>
    Private Sub ExplosionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExplosionToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\explosion.swf"
        file_tname.Text = "explosion"
    End Sub
    ''' <summary>
    ''' The template chosen here is copied byte for byte; compilensee leaves the .swf as it is and
    ''' only places the parameter .txt beside it.
    ''' </summary>
    Private Sub FenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FenceToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\fence.swf"
        file_tname.Text = "fence"
    End Sub
    ''' <summary>
    ''' Form1_Load starts on valentinesday, so until an item such as this one is clicked, file_tname
    ''' names that template.
    ''' </summary>
    Private Sub FireToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\fire.swf"
        file_tname.Text = "fire"
    End Sub
    Private Sub FlareToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlareToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\flare.swf"
        file_tname.Text = "flare"
    End Sub
    ''' <summary>
    ''' Save copies effect lib\flash.swf even when a test copy exists, so the file in test never
    ''' reaches the saved folder.
    ''' </summary>
    Private Sub FlashToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\flash.swf"
        file_tname.Text = "flash"
    End Sub
    ''' <summary>
    ''' Save keeps the chosen folder in my_sav_path, but file names still follow the current pick,
    ''' so saving flip after bang into one folder leaves both sets there.
    ''' </summary>
    Private Sub FlipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlipToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\flip.swf"
        file_tname.Text = "flip"
    End Sub
    ''' <summary>
    ''' Save overwrites forward.txt rather than appending, unlike compilensee, whose delete step
    ''' gives the same end result in test.
    ''' </summary>
    Private Sub ForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForwardToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\forward.swf"
        file_tname.Text = "forward"
    End Sub
    Private Sub FutureToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FutureToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\future.swf"
        file_tname.Text = "future"
    End Sub
    ''' <summary>
    ''' The .txt written for globe holds one line with no line break, since compilensee and Save
    ''' write code_txt as it stands.
    ''' </summary>
    Private Sub GlobeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GlobeToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\globe.swf"
        file_tname.Text = "globe"
    End Sub
    ''' <summary>
    ''' After a compile-and-see on halloween, test holds halloween.txt and halloween.swf, and
    ''' fxprev.Movie ends in test\halloween.swf.
    ''' </summary>
    Private Sub HalloweenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HalloweenToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\halloween.swf"
        file_tname.Text = "halloween"
    End Sub
    ''' <summary>
    ''' The parameter string always has label600=Matrix and effect=600, whichever template is
    ''' picked; only the file names change with file_tname.
    ''' </summary>
    Private Sub MatrixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatrixToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\matrix.swf"
        file_tname.Text = "matrix"
    End Sub
    Private Sub PartyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PartyToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\party.swf"
        file_tname.Text = "party"
    End Sub
    ''' <summary>
    ''' Form1_Load builds code_txt once from the fields' starting values; typing into them later
    ''' changes nothing until compile-and-see runs.
    ''' </summary>
    Private Sub PhotocopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PhotocopyToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\photocopy.swf"
        file_tname.Text = "photocopy"
    End Sub
    Private Sub PingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PingToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\ping.swf"
        file_tname.Text = "ping"
    End Sub
    ''' <summary>
    ''' A second compile-and-see right after the first deletes and rebuilds test\powerzoom.* and
    ''' again reloads through blank.swf, because the Movie setter left Playing True.
    ''' </summary>
    Private Sub PowerzoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerzoomToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\powerzoom.swf"
        file_tname.Text = "powerzoom"
    End Sub
    ''' <summary>
    ''' blank.swf is read from test, not from effect lib, so that folder must already hold it before
    ''' the first compile-and-see on radio.
    ''' </summary>
    Private Sub RadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\radio.swf"
        file_tname.Text = "radio"
    End Sub
    Private Sub ReflectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReflectionToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\reflection.swf"
        file_tname.Text = "reflection"
    End Sub

    ''' <summary>
    ''' Besides fxprev.Movie, file_tname is the only state this pick leaves for later clicks;
    ''' compilensee and save_btn read nothing else about the effect.
    ''' </summary>
    Private Sub ShamrockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShamrockToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\shamrock.swf"
        file_tname.Text = "shamrock"
    End Sub
    Private Sub ShockingsnowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShockingsnowToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\shockingsnow.swf"
        file_tname.Text = "shockingsnow"
    End Sub
    ''' <summary>
    ''' Movie alone decides what the preview shows; file_tname is read only by later steps, never by
    ''' fxprev.
    ''' </summary>
    Private Sub SilentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SilentToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\silent.swf"
        file_tname.Text = "silent"
    End Sub
    Private Sub SmoothToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmoothToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\smooth.swf"
        file_tname.Text = "smooth"
    End Sub
    ''' <summary>
    ''' When Playing is False, as the stopped-preview test sets it, compilensee skips blank.swf and
    ''' loads test\speed.swf directly.
    ''' </summary>
    Private Sub SpeedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\speed.swf"
        file_tname.Text = "speed"
    End Sub
    Private Sub SpinnerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinnerToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\spinner.swf"
        file_tname.Text = "spinner"
    End Sub
    Private Sub SpookyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpookyToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\spooky.swf"
        file_tname.Text = "spooky"
    End Sub
    ''' <summary>
    ''' The folder dialog in save_btn can be cancelled, in which case technoballs, picked here, is
    ''' neither saved nor recorded in my_sav_path.
    ''' </summary>
    Private Sub TechnoballsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnoballsToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\technoballs.swf"
        file_tname.Text = "technoballs"
    End Sub
    Private Sub TechnoburstToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnoburstToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\technoburst.swf"
        file_tname.Text = "technoburst"
    End Sub
    Private Sub TelephoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelephoneToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\telephone.swf"
        file_tname.Text = "telephone"
    End Sub
    Private Sub TravelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TravelToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\travel.swf"
        file_tname.Text = "travel"
    End Sub
    Private Sub TriplecharToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriplecharToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\triplechar.swf"
        file_tname.Text = "triplechar"
    End Sub
    Private Sub TriplezoomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriplezoomToolStripMenuItem.Click
        fxprev.Movie = CurDir() & "\effect lib\triplezoom.swf"
        file_tname.Text = "triplezoom"
    End Sub
    ' The effects under U to Z are handled in Form1.Commands.vb.
    Private Sub TurnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnToolStripMenuItem.Click
        ' Like each handler in this region, turn changes only the preview and the name; the next
        ' compile-and-see builds test\turn.txt and test\turn.swf.
        fxprev.Movie = CurDir() & "\effect lib\turn.swf"
        file_tname.Text = "turn"
    End Sub
#End Region

End Class
