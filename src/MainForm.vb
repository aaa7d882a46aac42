Imports System.IO

''' <summary>
''' Main notepad window: five tabbed notes saved as text files, plus a prefs.ini holding position,
''' tab, status toggle and font choices.
''' </summary>
Public Class MainForm
    ''' <summary>
    ''' All six files sit in one folder under Documents, which LoadPrefs creates.
    ''' </summary>
    Dim prefs As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\HibouNotes v2\prefs.ini"
    ''' <summary>
    ''' Each tab file holds only the plain Text of its box, so formatting is not kept.
    ''' </summary>
    Dim tab1 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\HibouNotes v2\tab1.txt"
    Dim tab2 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\HibouNotes v2\tab2.txt"
    Dim tab3 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\HibouNotes v2\tab3.txt"
    Dim tab4 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\HibouNotes v2\tab4.txt"
    Dim tab5 As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\HibouNotes v2\tab5.txt"

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' détection de la langue du système
        Langue.Text = My.Computer.Info.InstalledUICulture.ToString
        ' choix des paramètres par défaut
        ToolStripComboBox1.SelectedItem = "Arial Narrow"
        ToolStripComboBox2.SelectedItem = "Bold"
        ToolStripComboBox3.SelectedItem = "12"
        ' vérification de la langue choisie et modification des textes en anglais si nécessaire
        If Not (Langue.Text = "fr-FR" Or Langue.Text = "fr-CA" Or Langue.Text = "fr-BE" Or Langue.Text = "fr-CH") Then
            ToolStripStatusLabelNumberCharacters.Text = "Characters : "
            ToolStripStatusLabelNumberLine.Text = "Lines : "
            FichierToolStripMenuItem1.Text = "File"
            EnregistrerToolStripMenuItem.Text = "Save"
            ChargerToolStripMenuItem.Text = "Load"
            QuitterToolStripMenuItem.Text = "Quit"
            PoliceToolStripMenuItem.Text = "Font"
            AutreToolStripMenuItem1.Text = "Other"
            ActiverStatutToolStripMenuItem.Text = "Activate status"
            AProposToolStripMenuItem.Text = "About"
            AideToolStripMenuItem.Text = "Help"
            FaireUnDonToolStripMenuItem.Text = "Make a donation"
        End If
        ' chargement des preferences
        LoadPrefs()
    End Sub

    ''' <summary>
    ''' Closing by any route, the Quit menu included, passes through here, so notes and settings are
    ''' saved on every normal exit.
    ''' </summary>
    Private Sub MainForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' enregistreemnt des préférences
        SavePrefs()
    End Sub

    ''' <summary>
    ''' Writes prefs.ini and then the five tab files. It is called from the Save menu and on close.
    ''' </summary>
    Public Sub SavePrefs()
        ' One Try covers all six files, so the first failure shows one message and the remaining
        ' files are not written. prefs.ini is written first, so a failure there leaves all five
        ' notes unsaved.
        Try
            ' enregistrement des propriétés globales de l'application
            Using prefsWriter As New StreamWriter(prefs, False)
                ' The line order here is the file format and must match the ReadLine order in
                ' LoadPrefs: X, Y, tab index, status check state, font, style, size. Example file,
                ' one value per line: 120, 80, 2, 1, Verdana, Italic, 14.
                ' A minimized window's Location lies off screen, so its normal place is saved.
                Dim myPoint As Point = If(WindowState = FormWindowState.Minimized, RestoreBounds.Location, Location)
                prefsWriter.WriteLine(myPoint.X.ToString)
                prefsWriter.WriteLine(myPoint.Y.ToString)
                ' Exactly one line must be written for the tab index. Without it, LoadPrefs reads
                ' every later line into the wrong field. Only indexes 0 to 4 write one.
                If TabControl1.SelectedIndex = 0 Then
                    prefsWriter.WriteLine(0)
                ElseIf TabControl1.SelectedIndex = 1 Then
                    prefsWriter.WriteLine(1)
                ElseIf TabControl1.SelectedIndex = 2 Then
                    prefsWriter.WriteLine(2)
                ElseIf TabControl1.SelectedIndex = 3 Then
                    prefsWriter.WriteLine(3)
                ElseIf TabControl1.SelectedIndex = 4 Then
                    prefsWriter.WriteLine(4)
                End If
                ' LoadPrefs reads this line back as a number, compares it with 0 and assigns it to
                ' the check state, so it must stay in numeric form.
                prefsWriter.WriteLine(ActiverStatutToolStripMenuItem.CheckState)
                ' SelectedItem.ToString throws when nothing is selected, which sends the whole
                ' save to the Catch.
                prefsWriter.WriteLine(ToolStripComboBox1.SelectedItem.ToString)
                prefsWriter.WriteLine(ToolStripComboBox2.SelectedItem.ToString)
                prefsWriter.WriteLine(ToolStripComboBox3.SelectedItem.ToString)
            End Using
            ' enregistrement du contenu de l'onglet 1
            Using tab1Writer As New StreamWriter(tab1)
                ' StreamWriter with only a path replaces the file's content, so the file holds
                ' just the current text.
                tab1Writer.Write(RichTextBox1.Text)
            End Using
            ' enregistrement du contenu de l'onglet 2
            Using tab2Writer As New StreamWriter(tab2)
                tab2Writer.Write(RichTextBox2.Text)
            End Using
            ' enregistrement du contenu de l'onglet 3
            Using tab3Writer As New StreamWriter(tab3)
                tab3Writer.Write(RichTextBox3.Text)
            End Using
            ' enregistrement du contenu de l'onglet 4
            Using tab4Writer As New StreamWriter(tab4)
                tab4Writer.Write(RichTextBox4.Text)
            End Using
            ' enregistrement du contenu de l'onglet 5
            Using tab5Writer As New StreamWriter(tab5)
                tab5Writer.Write(RichTextBox5.Text)
            End Using
        Catch ex As Exception
            MsgBox("ERROR : An error has occured while saving informations." + vbCrLf + vbCrLf + ex.Message, MsgBoxStyle.Exclamation, "ERROR - SAVER")
        End Try
    End Sub

    ''' <summary>
    ''' Creates the save folder if needed, then restores the settings and the five notes. It is
    ''' called on load and from the Load menu.
    ''' </summary>
    Public Sub LoadPrefs()
        ' Any failing statement is skipped and the next one runs, so a missing prefs.ini or tab
        ' file on first start does not stop the form from loading.
        On Error Resume Next
        ' creation du dossier de sauvegarde des préférences (si il n'existe pas encore)
        If Not IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\HibouNotes v2\") Then
            IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\BraraVex Interactive\HibouNotes v2\")
        End If
        Dim myLocationX As String
        Dim myLocationY As String
        Dim myTabIndex As String
        Dim myActiverStatut As String
        Dim myFont As String
        Dim myFontStyle As String
        Dim myFontSize As String
        ' chargement des préférences globale de l'application
        Using prefsReader As New StreamReader(prefs)
            myLocationX = prefsReader.ReadLine
            myLocationY = prefsReader.ReadLine()
            myTabIndex = prefsReader.ReadLine()
            myActiverStatut = prefsReader.ReadLine
            myFont = prefsReader.ReadLine
            myFontStyle = prefsReader.ReadLine
            myFontSize = prefsReader.ReadLine
            ' The coordinates are read as strings and converted to integers implicitly.
            Location = New Point(myLocationX, myLocationY)
            ' The stored index is a string compared with numbers. A value outside 0 to 4 leaves
            ' the current tab selected.
            If myTabIndex = 0 Then
                TabControl1.SelectedIndex = 0
            ElseIf myTabIndex = 1 Then
                TabControl1.SelectedIndex = 1
            ElseIf myTabIndex = 2 Then
                TabControl1.SelectedIndex = 2
            ElseIf myTabIndex = 3 Then
                TabControl1.SelectedIndex = 3
            ElseIf myTabIndex = 4 Then
                TabControl1.SelectedIndex = 4
            End If
            ActiverStatutToolStripMenuItem.CheckState = myActiverStatut
            ' The timer follows the saved state, as the Load menu may find it turned off.
            If myActiverStatut = 0 Then
                StatusTimer.Enabled = False
            Else
                StatusTimer.Enabled = True
            End If
            ' The font comes first, as in MainForm_Load, since the style and size handlers read
            ' ToolStripComboBox1.
            ToolStripComboBox1.SelectedItem = myFont
            ToolStripComboBox2.SelectedItem = myFontStyle
            ToolStripComboBox3.SelectedItem = myFontSize
        End Using
        ' chargement du contenu de l'onglet 1
        Using tab1Reader As New StreamReader(tab1)
            RichTextBox1.Text = tab1Reader.ReadToEnd()
        End Using
        ' chargement du contenu de l'onglet 2
        Using tab2Reader As New StreamReader(tab2)
            RichTextBox2.Text = tab2Reader.ReadToEnd()
        End Using
        ' chargement du contenu de l'onglet 3
        Using tab3Reader As New StreamReader(tab3)
            RichTextBox3.Text = tab3Reader.ReadToEnd()
        End Using
        ' chargement du contenu de l'onglet 4
        Using tab4Reader As New StreamReader(tab4)
            RichTextBox4.Text = tab4Reader.ReadToEnd()
        End Using
        ' chargement du contenu de l'onglet 5
        Using tab5Reader As New StreamReader(tab5)
            RichTextBox5.Text = tab5Reader.ReadToEnd()
        End Using
    End Sub

    ''' <summary>
    ''' Refreshes the line and character counters for the selected tab.
    ''' </summary>
    Private Sub StatusTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusTimer.Tick
        ' affichage du nombre de lignes et characteres en cours de rafraichissement toutes les deux secondes
        ' onglet 1 (RichTextBox1)
        If TabControl1.SelectedIndex = 0 Then
            ' Only the selected tab is counted. After a tab switch the labels show the old tab
            ' until the next tick, at most two seconds later (Interval is 2000 ms).
            ToolStripStatusLabelNumberLineCount.Text = RichTextBox1.Lines.Count
            ' Counts every character, line breaks included. RichTextBox stores a break as one
            ' character, so "ab", a break, then "c" gives 2 lines and 4 characters.
            ToolStripStatusLabelNumberCharactersCount.Text = RichTextBox1.Text.Count
        End If
        ' onglet 2 (RichTextBox2)
        If TabControl1.SelectedIndex = 1 Then
            ToolStripStatusLabelNumberLineCount.Text = RichTextBox2.Lines.Count
            ToolStripStatusLabelNumberCharactersCount.Text = RichTextBox2.Text.Count
        End If
        ' onglet 3 (RichTextBox3)
        If TabControl1.SelectedIndex = 2 Then
            ToolStripStatusLabelNumberLineCount.Text = RichTextBox3.Lines.Count
            ToolStripStatusLabelNumberCharactersCount.Text = RichTextBox3.Text.Count
        End If
        ' onglet 4 (RichTextBox4)
        If TabControl1.SelectedIndex = 3 Then
            ToolStripStatusLabelNumberLineCount.Text = RichTextBox4.Lines.Count
            ToolStripStatusLabelNumberCharactersCount.Text = RichTextBox4.Text.Count
        End If
        ' onglet 5 (RichTextBox5)
        If TabControl1.SelectedIndex = 4 Then
            ToolStripStatusLabelNumberLineCount.Text = RichTextBox5.Lines.Count
            ToolStripStatusLabelNumberCharactersCount.Text = RichTextBox5.Text.Count
        End If
    End Sub

    Private Sub ActiverStatutToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiverStatutToolStripMenuItem.Click
        ' activer/déactiver le statut des lignes et characteres
        If ActiverStatutToolStripMenuItem.CheckState = CheckState.Unchecked Then
            StatusTimer.Enabled = True
            ActiverStatutToolStripMenuItem.CheckState = CheckState.Checked
        ElseIf ActiverStatutToolStripMenuItem.CheckState = CheckState.Checked Then
            StatusTimer.Enabled = False
            ActiverStatutToolStripMenuItem.CheckState = CheckState.Unchecked
            ' remise des labels à 0
            ToolStripStatusLabelNumberCharactersCount.Text = "0"
            ToolStripStatusLabelNumberLineCount.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Saves the five notes as well as the settings.
    ''' </summary>
    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripMenuItem.Click
        ' bouton "enregistrer" dans le menu Fichier, sauvegarde des préférences
        SavePrefs()
    End Sub

    ''' <summary>
    ''' Reloading replaces the text in all five boxes with the files on disk, so edits made since
    ''' the last save are lost.
    ''' </summary>
    Private Sub ChargerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChargerToolStripMenuItem.Click
        ' bouton "charger" dans le menu Fichier, chargement des préférences
        LoadPrefs()
    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        ' bouton "quitter" dans le menu Fichier, fermeture de l'application
        Close()
    End Sub

    ''' <summary>
    ''' Opens the donation page in the default browser.
    ''' </summary>
    Private Sub FaireUnDonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaireUnDonToolStripMenuItem.Click
        ' Ouverture du site de don
        Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=YOUR_PAYPAL_ACCOUNT_ID&lc=FR&item_name=BraraVex%20Interactive&currency_code=EUR&bn=PP%2dDonationsBF%3abtn_donate_LG%2egif%3aNonHosted")
    End Sub

    ''' <summary>
    ''' OtherForm is used as a shared default instance, so About and Help fill the same window. The
    ''' last call's title, button and text replace the previous ones.
    ''' </summary>
    Private Sub AProposToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProposToolStripMenuItem.Click
        ' affichage du contenu de l'autre fenetre
        OtherForm.Show()
        ' This list must match the one in MainForm_Load so the window language agrees with the
        ' menus.
        If Langue.Text = "fr-FR" Or Langue.Text = "fr-CA" Or Langue.Text = "fr-BE" Or Langue.Text = "fr-CH" Then
            OtherForm.Label1.Text = "A Propos"
            OtherForm.Button1.Text = "Fermer"
            OtherForm.RichTextBox3.Text = OtherForm.RichTextBoxAboutFR.Text
        Else
            OtherForm.Label1.Text = "About"
            OtherForm.Button1.Text = "Close"
            OtherForm.RichTextBox3.Text = OtherForm.RichTextBoxAboutENG.Text
        End If
    End Sub

    Private Sub AideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AideToolStripMenuItem.Click
        ' affichage du contenu de l'autre fenetre
        OtherForm.Show()
        If Langue.Text = "fr-FR" Or Langue.Text = "fr-CA" Or Langue.Text = "fr-BE" Or Langue.Text = "fr-CH" Then
            OtherForm.Label1.Text = "Aide"
            OtherForm.Button1.Text = "Fermer"
            OtherForm.RichTextBox3.Text = OtherForm.RichTextBoxHelpFR.Text
        Else
            OtherForm.Label1.Text = "Help"
            OtherForm.Button1.Text = "Close"
            OtherForm.RichTextBox3.Text = OtherForm.RichTextBoxHelpENG.Text
        End If
    End Sub

    ''' <summary>
    ''' Applies the chosen font family to all five boxes at once.
    ''' </summary>
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' activation de menu Police/texte/ToolStripComboBox1 (police dec caractères)
        Dim myFont As String = ToolStripComboBox1.SelectedItem.ToString
        ' The size is taken from RichTextBox1 and converted to a whole number, so all five boxes
        ' get RichTextBox1's size.
        Dim myFontSize As Integer = RichTextBox1.Font.Size
        ' The fonts below are built without a style, so RichTextBox1's style is put back after them.
        Dim myFontStyle As FontStyle = RichTextBox1.Font.Style
        ' Arial
        If ToolStripComboBox1.SelectedItem.ToString = "Arial" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' Arial Narrow
        If ToolStripComboBox1.SelectedItem.ToString = "Arial Narrow" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' ComicSansMS
        If ToolStripComboBox1.SelectedItem.ToString = "Comic Sans MS" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' Courrier New
        If ToolStripComboBox1.SelectedItem.ToString = "Courier New" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' Georgia
        If ToolStripComboBox1.SelectedItem.ToString = "Georgia" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' Microsoft Sans Serif
        If ToolStripComboBox1.SelectedItem.ToString = "Microsoft Sans Serif" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' Segoe UI
        If ToolStripComboBox1.SelectedItem.ToString = "Segoe UI" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' Tahoma
        If ToolStripComboBox1.SelectedItem.ToString = "Tahoma" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' Times New Roman
        If ToolStripComboBox1.SelectedItem.ToString = "Times New Roman" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' Trebuchet MS
        If ToolStripComboBox1.SelectedItem.ToString = "Trebuchet MS" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        ' Verdana
        If ToolStripComboBox1.SelectedItem.ToString = "Verdana" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
        RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
        RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
        RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
        RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
    End Sub

    ''' <summary>
    ''' Applies the chosen style to all five boxes, keeping the family from ToolStripComboBox1.
    ''' </summary>
    Private Sub ToolStripComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox2.SelectedIndexChanged
        ' activation de menu Police/style des caractères/ToolStripComboBox2 (style du text)
        Dim myFont As String = ToolStripComboBox1.SelectedItem.ToString
        ' As in the font handler, RichTextBox1's size, as a whole number, applies to all five
        ' boxes.
        Dim myFontSize As Integer = RichTextBox1.Font.Size
        ' Normal
        If ToolStripComboBox2.SelectedItem.ToString = "Normal" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Regular)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Regular)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Regular)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Regular)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Regular)
        End If
        ' Gras
        If ToolStripComboBox2.SelectedItem.ToString = "Bold" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Bold)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Bold)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Bold)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Bold)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Bold)
        End If
        ' Italique
        If ToolStripComboBox2.SelectedItem.ToString = "Italic" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Italic)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Italic)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Italic)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Italic)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Italic)
        End If
        ' Souligné
        If ToolStripComboBox2.SelectedItem.ToString = "Underline" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Underline)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Underline)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Underline)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Underline)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize, FontStyle.Underline)
        End If
    End Sub

    ''' <summary>
    ''' Applies the chosen size to all five boxes, keeping the family from ToolStripComboBox1.
    ''' </summary>
    Private Sub ToolStripComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox3.SelectedIndexChanged
        ' activation de menu Police/taille des caractères/ToolStripComboBox3 (taille du text)
        Dim myFont As String = ToolStripComboBox1.SelectedItem.ToString
        ' The selected text is converted to Integer by implicit conversion. The list only holds
        ' whole sizes from 8 to 26.
        Dim myFontSize As Integer = ToolStripComboBox3.SelectedItem.ToString
        ' As in the font handler, RichTextBox1's style is put back after the branches.
        Dim myFontStyle As FontStyle = RichTextBox1.Font.Style
        ' Each size in the designer list has its own branch, so a size added to the list needs one
        ' here too.
        If ToolStripComboBox3.SelectedItem.ToString = "8" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "9" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "10" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "11" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "12" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "14" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "16" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "18" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "20" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "22" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "24" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        If ToolStripComboBox3.SelectedItem.ToString = "26" Then
            RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize)
            RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize)
        End If
        RichTextBox1.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
        RichTextBox2.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
        RichTextBox3.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
        RichTextBox4.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
        RichTextBox5.Font = New System.Drawing.Font(myFont, myFontSize, myFontStyle)
    End Sub
End Class
