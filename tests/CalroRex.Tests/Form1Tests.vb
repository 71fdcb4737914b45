<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts the main window as the program does, in a temporary current directory that
' holds the "effect lib" and "test" folders of the build.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' A random folder under the temp path gives each test its own current directory, so files
    ''' written by one test cannot meet another's.
    ''' </summary>
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly _form As CalroRex.Form1

    ''' <summary>
    ''' The folders are copied before the form exists because Form1_Load reads CurDir() and loads
    ''' effect lib\valentinesday.swf at once.
    ''' </summary>
    Public Sub New()
        For Each folder In {"effect lib", "test"}
            Directory.CreateDirectory(Path.Combine(_dir, folder))
            For Each source In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, folder))
                File.Copy(source, Path.Combine(_dir, folder, Path.GetFileName(source)))
            Next
        Next
        ' Set before New, so every path the form builds from CurDir() lands inside _dir.
        Directory.SetCurrentDirectory(_dir)
        _form = New CalroRex.Form1()
        ' Show raises Load, which sets fxprev.Movie, file_tname and code_txt before any test reads
        ' them.
        _form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
        ' The current directory moves off _dir first, since a folder in use as the current
        ' directory cannot be deleted.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(_dir, True)
    End Sub

    ' Runs open, which shows a modal dialog, and hands that dialog to answer once it is up.
    Private Sub Answer(ByVal open As Action, ByVal answer As Action(Of Form))
        ' A WinForms timer ticks on the UI thread, and the modal dialog's own message loop keeps
        ' pumping those ticks while open() waits.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms
                                       If dialog IsNot _form AndAlso dialog.Visible Then
                                           ' Stopped before answer runs, so the same dialog is not
                                           ' answered again on later ticks.
                                           timer.Stop()
                                           answer(dialog)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        open()
        ' open() returns only after the dialog closes, so the timer is disposed once its work is
        ' done.
        timer.Dispose()
    End Sub

    Private Shared Function FindButton(ByVal parent As Control, ByVal text As String) As Button
        For Each child As Control In parent.Controls
            ' Depth-first: a matching Button is returned at once, otherwise its children are
            ' searched before later siblings; Nothing means no match anywhere below parent.
            Dim found = If(TypeOf child Is Button AndAlso child.Text = text, DirectCast(child, Button), FindButton(child, text))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Function Template(ByVal name As String) As String
        ' Built with "\" concatenation like the form, so the string equals fxprev.Movie exactly,
        ' for example _dir & "\effect lib\bullit.swf".
        Return _dir & "\effect lib\" & name & ".swf"
    End Function

    <Fact>
    Public Sub StartLoadsValentinesdayAndBuildsParametersFromDefaults()
        Assert.Equal(Template("valentinesday"), _form.fxprev.Movie)
        Assert.True(File.Exists(_form.fxprev.Movie))
        Assert.Equal("valentinesday", _form.file_tname.Text)
        Assert.Contains("&line1=" & _form.Text1.Text & "&line2=" & _form.Text2.Text, _form.code_txt.Text)
        Assert.Contains("&colorbackground=0x" & _form.back_color.Text & "&colortext=0x" & _form.text_color.Text, _form.code_txt.Text)
        Assert.EndsWith("&s5=" & _form.T5size.Text & "&bg=&frameto=_level0.interfaceholder.frameonclick", _form.code_txt.Text)
    End Sub

    <Fact>
    Public Sub PickingAnEffectLoadsItsTemplate()
        _form.BullitToolStripMenuItem.PerformClick()
        Assert.Equal(Template("bullit"), _form.fxprev.Movie)
        Assert.True(File.Exists(_form.fxprev.Movie))
        Assert.Equal("bullit", _form.file_tname.Text)
    End Sub

    <Fact>
    Public Sub SaveAsOkWritesParametersAndTemplateIntoTheFolder()
        Dim folder = Directory.CreateDirectory(Path.Combine(_dir, "saved")).FullName
        _form.BangToolStripMenuItem.PerformClick()
        _form.open_sav_folder.SelectedPath = folder
        ' Two saves into the same folder show that the second overwrites bang.txt instead of
        ' appending to it.
        For saved = 1 To 2
            _form.code_txt.Text = "&line1=Save" & saved
            Answer(AddressOf _form.save_btn.PerformClick, Sub(dialog) FindButton(dialog, "OK").PerformClick())
            Assert.Equal("&line1=Save" & saved, File.ReadAllText(Path.Combine(folder, "bang.txt")))
            Assert.Equal(File.ReadAllBytes(Template("bang")), File.ReadAllBytes(Path.Combine(folder, "bang.swf")))
        Next
    End Sub

    <Fact>
    Public Sub SaveAsCancelWritesNothing()
        Dim folder = Directory.CreateDirectory(Path.Combine(_dir, "saved")).FullName
        _form.open_sav_folder.SelectedPath = folder
        Answer(AddressOf _form.save_btn.PerformClick, Sub(dialog) FindButton(dialog, "Cancel").PerformClick())
        Assert.Empty(Directory.GetFiles(folder))
        ' Cancel exits before my_sav_path is set, so it keeps its empty starting text.
        Assert.Equal("", _form.my_sav_path.Text)
    End Sub

    Private Function TestFile(ByVal name As String) As String
        Return Path.Combine(_dir, "test", name)
    End Function

    <Fact>
    Public Sub CompileAndSeeWritesTypedValuesAndPreviewsTheCopy()
        _form.ArrowsToolStripMenuItem.PerformClick()
        _form.Text1.Text = "Hello"
        _form.back_color.Text = "FF0000"
        _form.compilensee.PerformClick()
        Dim parameters = File.ReadAllText(TestFile("arrows.txt"))
        Assert.Contains("&line1=Hello&", parameters)
        Assert.Contains("&colorbackground=0xFF0000&", parameters)
        Assert.Equal(File.ReadAllBytes(Template("arrows")), File.ReadAllBytes(TestFile("arrows.swf")))
        Assert.Equal(_dir & "\test\arrows.swf", _form.fxprev.Movie)
    End Sub

    <Fact>
    Public Sub CompileAndSeeTwiceKeepsOnlyTheNewerParameters()
        _form.ArrowsToolStripMenuItem.PerformClick()
        _form.compilensee.PerformClick()
        _form.Text1.Text = "Newer"
        _form.compilensee.PerformClick()
        Dim parameters = File.ReadAllText(TestFile("arrows.txt"))
        ' Equality with the whole code_txt, not just Contains, proves the first run's string was
        ' removed rather than appended to.
        Assert.Equal(_form.code_txt.Text, parameters)
        Assert.Contains("&line1=Newer&", parameters)
        Assert.True(File.Exists(TestFile("arrows.swf")))
    End Sub

    <Fact>
    Public Sub CompileAndSeeReloadsAStoppedPreviewFromTheCopy()
        ' Setting Playing False sends compilensee down the branch that skips test\blank.swf.
        _form.fxprev.Playing = False
        _form.compilensee.PerformClick()
        Assert.True(File.Exists(TestFile("valentinesday.txt")))
        Assert.Equal(_dir & "\test\valentinesday.swf", _form.fxprev.Movie)
    End Sub

    <Fact>
    Public Sub AboutOkReturnsToAnEnabledMainWindowAndOpensAgain()
        For opened = 1 To 2
            Dim shown As Form = Nothing
            Answer(AddressOf _form.AboutToolStripMenuItem.PerformClick,
                   Sub(dialog)
                       shown = dialog
                       Dim ok = DirectCast(dialog, CalroRex.about).ok_btn
                       ' Raises ok_btn's Click through Control's protected OnClick method, found
                       ' by reflection.
                       GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(ok, {EventArgs.Empty})
                   End Sub)
            Assert.IsType(Of CalroRex.about)(shown)
            ' The second pass checks that about can be shown again after being closed this way.
            Assert.False(shown.Visible)
            Assert.True(_form.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        _form.ExitToolStripMenuItem.PerformClick()
        ' Close on a shown, non-modal form disposes it, which IsDisposed confirms.
        Assert.True(_form.IsDisposed)
    End Sub
End Class
