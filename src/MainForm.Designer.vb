<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.IconToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FichierToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChargerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PoliceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBox3 = New System.Windows.Forms.ToolStripComboBox()
        Me.AutreToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiverStatutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaireUnDonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelNumberLine = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelNumberLineCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelNumberCharacters = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelNumberCharactersCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.HibouNote1 = New System.Windows.Forms.TabPage()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.HibouNote2 = New System.Windows.Forms.TabPage()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.HibouNote3 = New System.Windows.Forms.TabPage()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.HibouNote4 = New System.Windows.Forms.TabPage()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.HibouNote5 = New System.Windows.Forms.TabPage()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.StatusTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Langue = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.HibouNote1.SuspendLayout()
        Me.HibouNote2.SuspendLayout()
        Me.HibouNote3.SuspendLayout()
        Me.HibouNote4.SuspendLayout()
        Me.HibouNote5.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IconToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 400)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(36, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip"
        '
        'IconToolStripMenuItem
        '
        Me.IconToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.IconToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IconToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem1, Me.PoliceToolStripMenuItem, Me.AutreToolStripMenuItem1})
        Me.IconToolStripMenuItem.Image = CType(resources.GetObject("IconToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IconToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.White
        Me.IconToolStripMenuItem.Name = "IconToolStripMenuItem"
        Me.IconToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'FichierToolStripMenuItem1
        '
        Me.FichierToolStripMenuItem1.BackColor = System.Drawing.Color.Transparent
        Me.FichierToolStripMenuItem1.BackgroundImage = CType(resources.GetObject("FichierToolStripMenuItem1.BackgroundImage"), System.Drawing.Image)
        Me.FichierToolStripMenuItem1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FichierToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnregistrerToolStripMenuItem, Me.ChargerToolStripMenuItem, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem1.Name = "FichierToolStripMenuItem1"
        Me.FichierToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.FichierToolStripMenuItem1.Text = "Fichier"
        Me.FichierToolStripMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.BackgroundImage = CType(resources.GetObject("EnregistrerToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.EnregistrerToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.EnregistrerToolStripMenuItem.Text = "Enregistrer"
        '
        'ChargerToolStripMenuItem
        '
        Me.ChargerToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ChargerToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ChargerToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ChargerToolStripMenuItem.Name = "ChargerToolStripMenuItem"
        Me.ChargerToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ChargerToolStripMenuItem.Text = "Charger"
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.BackgroundImage = CType(resources.GetObject("QuitterToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.QuitterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.QuitterToolStripMenuItem.Text = "Quitter"
        '
        'PoliceToolStripMenuItem
        '
        Me.PoliceToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.PoliceToolStripMenuItem.BackgroundImage = CType(resources.GetObject("PoliceToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.PoliceToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PoliceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox1, Me.ToolStripComboBox2, Me.ToolStripComboBox3})
        Me.PoliceToolStripMenuItem.Name = "PoliceToolStripMenuItem"
        Me.PoliceToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PoliceToolStripMenuItem.Text = "Police d'écriture"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.AutoCompleteCustomSource.AddRange(New String() {"Segoe UI"})
        Me.ToolStripComboBox1.BackColor = System.Drawing.Color.White
        Me.ToolStripComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Arial", "Arial Narrow", "Comic Sans MS", "Courier New", "Georgia", "Microsoft Sans Serif", "Segoe UI", "Tahoma", "Times New Roman", "Trebuchet MS", "Verdana"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 23)
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripComboBox2.Items.AddRange(New Object() {"Normal", "Bold", "Italic", "Underline"})
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(121, 23)
        '
        'ToolStripComboBox3
        '
        Me.ToolStripComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ToolStripComboBox3.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26"})
        Me.ToolStripComboBox3.Name = "ToolStripComboBox3"
        Me.ToolStripComboBox3.Size = New System.Drawing.Size(121, 23)
        '
        'AutreToolStripMenuItem1
        '
        Me.AutreToolStripMenuItem1.BackColor = System.Drawing.Color.Transparent
        Me.AutreToolStripMenuItem1.BackgroundImage = CType(resources.GetObject("AutreToolStripMenuItem1.BackgroundImage"), System.Drawing.Image)
        Me.AutreToolStripMenuItem1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AutreToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActiverStatutToolStripMenuItem, Me.AProposToolStripMenuItem, Me.AideToolStripMenuItem, Me.FaireUnDonToolStripMenuItem})
        Me.AutreToolStripMenuItem1.Name = "AutreToolStripMenuItem1"
        Me.AutreToolStripMenuItem1.Size = New System.Drawing.Size(159, 22)
        Me.AutreToolStripMenuItem1.Text = "Autre"
        '
        'ActiverStatutToolStripMenuItem
        '
        Me.ActiverStatutToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ActiverStatutToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ActiverStatutToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActiverStatutToolStripMenuItem.Checked = True
        Me.ActiverStatutToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ActiverStatutToolStripMenuItem.Name = "ActiverStatutToolStripMenuItem"
        Me.ActiverStatutToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ActiverStatutToolStripMenuItem.Text = "Activer statut"
        '
        'AProposToolStripMenuItem
        '
        Me.AProposToolStripMenuItem.BackgroundImage = CType(resources.GetObject("AProposToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.AProposToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AProposToolStripMenuItem.Name = "AProposToolStripMenuItem"
        Me.AProposToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.AProposToolStripMenuItem.Text = "A propos"
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.BackgroundImage = CType(resources.GetObject("AideToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.AideToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.AideToolStripMenuItem.Text = "Aide"
        '
        'FaireUnDonToolStripMenuItem
        '
        Me.FaireUnDonToolStripMenuItem.BackgroundImage = CType(resources.GetObject("FaireUnDonToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.FaireUnDonToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FaireUnDonToolStripMenuItem.Name = "FaireUnDonToolStripMenuItem"
        Me.FaireUnDonToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.FaireUnDonToolStripMenuItem.Text = "Faire un don"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelNumberLine, Me.ToolStripStatusLabelNumberLineCount, Me.ToolStripStatusLabelNumberCharacters, Me.ToolStripStatusLabelNumberCharactersCount})
        Me.StatusStrip1.Location = New System.Drawing.Point(36, 400)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(144, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabelNumberLine
        '
        Me.ToolStripStatusLabelNumberLine.Name = "ToolStripStatusLabelNumberLine"
        Me.ToolStripStatusLabelNumberLine.Size = New System.Drawing.Size(50, 17)
        Me.ToolStripStatusLabelNumberLine.Text = "Lignes : "
        '
        'ToolStripStatusLabelNumberLineCount
        '
        Me.ToolStripStatusLabelNumberLineCount.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabelNumberLineCount.Name = "ToolStripStatusLabelNumberLineCount"
        Me.ToolStripStatusLabelNumberLineCount.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabelNumberLineCount.Text = "0"
        '
        'ToolStripStatusLabelNumberCharacters
        '
        Me.ToolStripStatusLabelNumberCharacters.Name = "ToolStripStatusLabelNumberCharacters"
        Me.ToolStripStatusLabelNumberCharacters.Size = New System.Drawing.Size(51, 17)
        Me.ToolStripStatusLabelNumberCharacters.Text = "Lettres : "
        '
        'ToolStripStatusLabelNumberCharactersCount
        '
        Me.ToolStripStatusLabelNumberCharactersCount.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabelNumberCharactersCount.Name = "ToolStripStatusLabelNumberCharactersCount"
        Me.ToolStripStatusLabelNumberCharactersCount.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabelNumberCharactersCount.Text = "0"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.HibouNote1)
        Me.TabControl1.Controls.Add(Me.HibouNote2)
        Me.TabControl1.Controls.Add(Me.HibouNote3)
        Me.TabControl1.Controls.Add(Me.HibouNote4)
        Me.TabControl1.Controls.Add(Me.HibouNote5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(594, 397)
        Me.TabControl1.TabIndex = 2
        '
        'HibouNote1
        '
        Me.HibouNote1.Controls.Add(Me.RichTextBox1)
        Me.HibouNote1.Location = New System.Drawing.Point(4, 22)
        Me.HibouNote1.Name = "HibouNote1"
        Me.HibouNote1.Size = New System.Drawing.Size(586, 371)
        Me.HibouNote1.TabIndex = 0
        Me.HibouNote1.Text = "HibouNote 1"
        Me.HibouNote1.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(586, 371)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'HibouNote2
        '
        Me.HibouNote2.Controls.Add(Me.RichTextBox2)
        Me.HibouNote2.Location = New System.Drawing.Point(4, 22)
        Me.HibouNote2.Name = "HibouNote2"
        Me.HibouNote2.Size = New System.Drawing.Size(586, 371)
        Me.HibouNote2.TabIndex = 1
        Me.HibouNote2.Text = "HibouNote 2"
        Me.HibouNote2.UseVisualStyleBackColor = True
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox2.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(586, 371)
        Me.RichTextBox2.TabIndex = 1
        Me.RichTextBox2.Text = ""
        '
        'HibouNote3
        '
        Me.HibouNote3.Controls.Add(Me.RichTextBox3)
        Me.HibouNote3.Location = New System.Drawing.Point(4, 22)
        Me.HibouNote3.Name = "HibouNote3"
        Me.HibouNote3.Size = New System.Drawing.Size(586, 371)
        Me.HibouNote3.TabIndex = 2
        Me.HibouNote3.Text = "HibouNote 3"
        Me.HibouNote3.UseVisualStyleBackColor = True
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox3.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(586, 371)
        Me.RichTextBox3.TabIndex = 1
        Me.RichTextBox3.Text = ""
        '
        'HibouNote4
        '
        Me.HibouNote4.Controls.Add(Me.RichTextBox4)
        Me.HibouNote4.Location = New System.Drawing.Point(4, 22)
        Me.HibouNote4.Name = "HibouNote4"
        Me.HibouNote4.Size = New System.Drawing.Size(586, 371)
        Me.HibouNote4.TabIndex = 3
        Me.HibouNote4.Text = "HibouNote 4"
        Me.HibouNote4.UseVisualStyleBackColor = True
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox4.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(586, 371)
        Me.RichTextBox4.TabIndex = 1
        Me.RichTextBox4.Text = ""
        '
        'HibouNote5
        '
        Me.HibouNote5.Controls.Add(Me.RichTextBox5)
        Me.HibouNote5.Location = New System.Drawing.Point(4, 22)
        Me.HibouNote5.Name = "HibouNote5"
        Me.HibouNote5.Size = New System.Drawing.Size(586, 371)
        Me.HibouNote5.TabIndex = 4
        Me.HibouNote5.Text = "HibouNote 5"
        Me.HibouNote5.UseVisualStyleBackColor = True
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox5.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RichTextBox5.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(586, 371)
        Me.RichTextBox5.TabIndex = 1
        Me.RichTextBox5.Text = ""
        '
        'StatusTimer
        '
        Me.StatusTimer.Enabled = True
        Me.StatusTimer.Interval = 2000
        '
        'Langue
        '
        Me.Langue.AutoSize = True
        Me.Langue.Location = New System.Drawing.Point(543, 409)
        Me.Langue.Name = "Langue"
        Me.Langue.Size = New System.Drawing.Size(43, 13)
        Me.Langue.TabIndex = 3
        Me.Langue.Text = "Langue"
        Me.Langue.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(594, 422)
        Me.Controls.Add(Me.Langue)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 450)
        Me.Name = "MainForm"
        Me.Opacity = 0.98R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HibouNotes 2.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.HibouNote1.ResumeLayout(False)
        Me.HibouNote2.ResumeLayout(False)
        Me.HibouNote3.ResumeLayout(False)
        Me.HibouNote4.ResumeLayout(False)
        Me.HibouNote5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents StatusTimer As System.Windows.Forms.Timer
    Friend WithEvents ToolStripStatusLabelNumberLineCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelNumberCharactersCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HibouNote1 As System.Windows.Forms.TabPage
    Friend WithEvents HibouNote2 As System.Windows.Forms.TabPage
    Friend WithEvents HibouNote3 As System.Windows.Forms.TabPage
    Friend WithEvents HibouNote4 As System.Windows.Forms.TabPage
    Friend WithEvents HibouNote5 As System.Windows.Forms.TabPage
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents IconToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelNumberLine As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelNumberCharacters As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FichierToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PoliceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutreToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChargerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActiverStatutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AProposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaireUnDonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripComboBox3 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Langue As System.Windows.Forms.Label
End Class
