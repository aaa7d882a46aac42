''' <summary>
''' Each test opens MainForm as the program does. The run's HOME (Documents under Mono, read once
''' per process) is a scratch folder, and each test removes the notes folder it made.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run before the constructor body, so this path is ready for the check in
    ''' New; every test builds it the same way from the run's Documents folder.
    ''' </summary>
    Dim notes As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "BraraVex Interactive", "HibouNotes v2")
    Dim form As MainForm

    Public Sub New()
        ' A notes folder already there holds somebody's notes, which the tests must not touch.
        If Directory.Exists(notes) Then Throw New InvalidOperationException("Run the tests with HOME set to an empty folder.")
        ' The folder check has to come before the form exists, because once the form is shown the
        ' notes folder is expected to exist, as the first test asserts.
        form = New MainForm()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form goes first so it is finished with the folder before the folder is deleted; in
        ' QuitClosesAndSaves the form is already disposed, and disposing a form again does
        ' nothing.
        form.Dispose()
        ' The recursive delete takes prefs.ini and the tab files with it.
        Directory.Delete(notes, True)
    End Sub

    ''' <summary>
    ''' Pumps the form's messages until the two-second status timer has changed the line label.
    ''' </summary>
    Private Sub WaitForTick()
        ' The limit is five seconds, more than two ticks of the status timer, so a counter that
        ' never changes ends the wait instead of hanging the test.
        Dim limit As Date = Now.AddSeconds(5)
        ' The loop stops once the line count leaves "0" or the limit passes; DoEvents lets the
        ' timer's events run on this thread.
        Do While form.ToolStripStatusLabelNumberLineCount.Text = "0" And Now < limit
            Application.DoEvents()
        Loop
    End Sub

    <Fact>
    Public Sub StartSelectsDefaultsInEnglishAndCreatesTheNotesFolder()
        ' These are the values the form picks at start when nothing has been saved, since the
        ' scratch HOME holds no notes folder.
        Assert.Equal("Arial Narrow", form.ToolStripComboBox1.SelectedItem)
        Assert.Equal("Bold", form.ToolStripComboBox2.SelectedItem)
        Assert.Equal("12", form.ToolStripComboBox3.SelectedItem)
        Assert.Equal("File", form.FichierToolStripMenuItem1.Text)
        Assert.Equal("Lines : ", form.ToolStripStatusLabelNumberLine.Text)
        Assert.True(Directory.Exists(notes))
    End Sub

    <Fact>
    Public Sub SaveWritesPrefsAndTheFiveNotes()
        ' Each box gets a distinct text so that a box written to the wrong tab file would fail the
        ' check.
        form.RichTextBox1.Text = "one"
        form.RichTextBox2.Text = "two"
        form.RichTextBox3.Text = "three"
        form.RichTextBox4.Text = "four"
        form.RichTextBox5.Text = "five"
        form.TabControl1.SelectedIndex = 2
        form.EnregistrerToolStripMenuItem.PerformClick()
        ' prefs.ini holds seven lines in this order: window X, window Y, selected tab (2 here),
        ' status flag ("1" because the counter starts on), font family, style and size.
        Assert.Equal({form.Location.X.ToString, form.Location.Y.ToString, "2", "1", "Arial Narrow", "Bold", "12"}, File.ReadAllLines(Path.Combine(notes, "prefs.ini")))
        ' RichTextBox1 to RichTextBox5 are saved to tab1.txt to tab5.txt, so box i maps to file i.
        Assert.Equal({"one", "two", "three", "four", "five"}, {1, 2, 3, 4, 5}.Select(Function(i) File.ReadAllText(Path.Combine(notes, "tab" & i & ".txt"))))
    End Sub

    <Fact>
    Public Sub LoadBringsBackSettingsAndNotes()
        form.RichTextBox1.Text = "one"
        form.RichTextBox5.Text = "five"
        form.TabControl1.SelectedIndex = 3
        form.ToolStripComboBox1.SelectedItem = "Verdana"
        form.ToolStripComboBox2.SelectedItem = "Italic"
        form.ToolStripComboBox3.SelectedItem = "20"
        form.EnregistrerToolStripMenuItem.PerformClick()
        ' The counter is turned off only after saving, so Checked after the load proves the saved
        ' flag was read back.
        form.ActiverStatutToolStripMenuItem.PerformClick()
        ' Every saved value is changed before loading, so each assertion below can only pass if
        ' the load restored it.
        form.RichTextBox1.Text = "changed"
        form.RichTextBox5.Text = "changed"
        form.TabControl1.SelectedIndex = 0
        form.ToolStripComboBox1.SelectedItem = "Tahoma"
        form.ToolStripComboBox2.SelectedItem = "Normal"
        form.ToolStripComboBox3.SelectedItem = "8"
        form.ChargerToolStripMenuItem.PerformClick()
        Assert.Equal(3, form.TabControl1.SelectedIndex)
        Assert.Equal(CheckState.Checked, form.ActiverStatutToolStripMenuItem.CheckState)
        Assert.True(form.StatusTimer.Enabled)
        Assert.Equal("Verdana", form.ToolStripComboBox1.SelectedItem)
        Assert.Equal("Italic", form.ToolStripComboBox2.SelectedItem)
        Assert.Equal("20", form.ToolStripComboBox3.SelectedItem)
        Assert.Equal("one", form.RichTextBox1.Text)
        Assert.Equal("five", form.RichTextBox5.Text)
    End Sub

    <Fact>
    Public Sub QuitClosesAndSaves()
        form.RichTextBox4.Text = "kept"
        ' The quit item both closes the form and saves, so tab4.txt holds the last text typed.
        form.QuitterToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
        Assert.Equal("kept", File.ReadAllText(Path.Combine(notes, "tab4.txt")))
    End Sub

    <Fact>
    Public Sub StatusCounterShowsTheSelectedTab()
        ' RichTextBox1 would count as 1 line and 1 character, so the expected numbers can only
        ' come from RichTextBox3 on the selected tab.
        form.RichTextBox1.Text = "a"
        form.RichTextBox3.Text = "ab" & vbLf & "c"
        form.TabControl1.SelectedIndex = 2
        WaitForTick()
        Assert.Equal("2", form.ToolStripStatusLabelNumberLineCount.Text)
        ' "ab" & vbLf & "c" makes 2 lines and 4 characters, since the line feed is counted as a
        ' character.
        Assert.Equal("4", form.ToolStripStatusLabelNumberCharactersCount.Text)
    End Sub

    <Fact>
    Public Sub ActivateStatusTurnsTheCounterOffAndOn()
        form.RichTextBox1.Text = "abc"
        ' Waiting first lets the labels reach "1" and "3", so the "0" values seen after the click
        ' prove the click cleared them.
        WaitForTick()
        form.ActiverStatutToolStripMenuItem.PerformClick()
        Assert.False(form.StatusTimer.Enabled)
        Assert.Equal("0", form.ToolStripStatusLabelNumberLineCount.Text)
        Assert.Equal("0", form.ToolStripStatusLabelNumberCharactersCount.Text)
        form.ActiverStatutToolStripMenuItem.PerformClick()
        Assert.True(form.StatusTimer.Enabled)
        Assert.Equal(CheckState.Checked, form.ActiverStatutToolStripMenuItem.CheckState)
    End Sub

    ''' <summary>
    ''' The family handler keeps the size that RichTextBox1 has, so a size chosen first stays.
    ''' </summary>
    <Fact>
    Public Sub FontFamilyReachesAllNotesAndKeepsTheSize()
        form.ToolStripComboBox3.SelectedItem = "20"
        form.ToolStripComboBox1.SelectedItem = "Verdana"
        For Each box In {form.RichTextBox1, form.RichTextBox2, form.RichTextBox3, form.RichTextBox4, form.RichTextBox5}
            ' OriginalFontName is the name that was asked for, so this holds even where the system
            ' draws with another font.
            Assert.Equal("Verdana", box.Font.OriginalFontName)
            ' The literal is a Single because Font.Size is a Single.
            Assert.Equal(20.0!, box.Font.Size)
        Next
    End Sub

    <Fact>
    Public Sub FontStyleReachesAllNotes()
        form.ToolStripComboBox2.SelectedItem = "Underline"
        For Each box In {form.RichTextBox1, form.RichTextBox2, form.RichTextBox3, form.RichTextBox4, form.RichTextBox5}
            Assert.Equal(FontStyle.Underline, box.Font.Style)
            ' Changing the style leaves the family at its start value of Arial Narrow.
            Assert.Equal("Arial Narrow", box.Font.OriginalFontName)
        Next
    End Sub

    <Fact>
    Public Sub FontSizeReachesAllNotes()
        form.ToolStripComboBox3.SelectedItem = "26"
        For Each box In {form.RichTextBox1, form.RichTextBox2, form.RichTextBox3, form.RichTextBox4, form.RichTextBox5}
            Assert.Equal(26.0!, box.Font.Size)
            ' Changing the size leaves the style at its start value of Bold.
            Assert.Equal(FontStyle.Bold, box.Font.Style)
        Next
    End Sub

    ''' <summary>
    ''' A saved tab index outside 0 to 4 leaves the current tab, and a saved status of 0 turns the
    ''' counter off.
    ''' </summary>
    <Fact>
    Public Sub LoadKeepsTheTabForABadIndexAndTurnsTheCounterOffFromZero()
        File.WriteAllLines(Path.Combine(notes, "prefs.ini"), {"10", "20", "7", "0", "Georgia", "Normal", "14"})
        ' Tab 4 is chosen first so an index of 7 can be seen to change nothing, while Georgia
        ' shows that the rest of the file was still applied.
        form.TabControl1.SelectedIndex = 4
        form.ChargerToolStripMenuItem.PerformClick()
        Assert.Equal(4, form.TabControl1.SelectedIndex)
        Assert.Equal(CheckState.Unchecked, form.ActiverStatutToolStripMenuItem.CheckState)
        Assert.False(form.StatusTimer.Enabled)
        Assert.Equal("Georgia", form.ToolStripComboBox1.SelectedItem)
    End Sub

    ''' <summary>
    ''' About fills the second window with the English texts, then with the French ones once the
    ''' language check reads fr-FR; the close button closes it.
    ''' </summary>
    <Fact>
    Public Sub AboutOpensTheSecondWindowInEnglishOrFrench()
        form.AProposToolStripMenuItem.PerformClick()
        ' Single() also checks that only one OtherForm is open, so the second click below updates
        ' this same window.
        Dim other As OtherForm = Application.OpenForms.OfType(Of OtherForm).Single()
        Assert.True(other.Visible)
        Assert.Equal("About", other.Label1.Text)
        Assert.Equal("Close", other.Button1.Text)
        Assert.Equal(other.RichTextBoxAboutENG.Text, other.RichTextBox3.Text)
        Assert.Contains("2.0", other.RichTextBox3.Text)
        ' Langue is the language check the form reads when it fills the window; setting it to
        ' fr-FR switches the texts to French.
        form.Langue.Text = "fr-FR"
        form.AProposToolStripMenuItem.PerformClick()
        Assert.Equal("A Propos", other.Label1.Text)
        Assert.Equal("Fermer", other.Button1.Text)
        Assert.Equal(other.RichTextBoxAboutFR.Text, other.RichTextBox3.Text)
        other.Button1.PerformClick()
        Assert.True(other.IsDisposed)
    End Sub

    ''' <summary>
    ''' Help replaces About's texts in the same window, and after a close it opens anew.
    ''' </summary>
    <Fact>
    Public Sub HelpOpensTheSecondWindowInEnglishOrFrench()
        form.AProposToolStripMenuItem.PerformClick()
        form.AideToolStripMenuItem.PerformClick()
        ' Single() shows that Help reuses the window About opened rather than adding another.
        Dim other As OtherForm = Application.OpenForms.OfType(Of OtherForm).Single()
        Assert.Equal("Help", other.Label1.Text)
        Assert.Equal("Close", other.Button1.Text)
        Assert.Equal(other.RichTextBoxHelpENG.Text, other.RichTextBox3.Text)
        other.Button1.PerformClick()
        form.Langue.Text = "fr-FR"
        form.AideToolStripMenuItem.PerformClick()
        ' After the close the old reference points to a disposed window, so the new one is looked
        ' up again.
        other = Application.OpenForms.OfType(Of OtherForm).Single()
        Assert.True(other.Visible)
        Assert.Equal("Aide", other.Label1.Text)
        Assert.Equal("Fermer", other.Button1.Text)
        Assert.Equal(other.RichTextBoxHelpFR.Text, other.RichTextBox3.Text)
        other.Button1.PerformClick()
    End Sub
End Class
