<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OtherForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RichTextBoxAboutFR = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxAboutENG = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxHelpFR = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxHelpENG = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.White
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Location = New System.Drawing.Point(12, 40)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(420, 240)
        Me.RichTextBox3.TabIndex = 1
        Me.RichTextBox3.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(357, 290)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RichTextBoxAboutFR
        '
        Me.RichTextBoxAboutFR.Location = New System.Drawing.Point(12, 290)
        Me.RichTextBoxAboutFR.Name = "RichTextBoxAboutFR"
        Me.RichTextBoxAboutFR.Size = New System.Drawing.Size(20, 20)
        Me.RichTextBoxAboutFR.TabIndex = 3
        Me.RichTextBoxAboutFR.Text = "Bloc-notes à cinq onglets." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Chaque onglet garde une note ; les notes sont enregistrées avec les réglages de la fenêtre (position, onglet, statut et police)." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Version 2.0"
        Me.RichTextBoxAboutFR.Visible = False
        '
        'RichTextBoxAboutENG
        '
        Me.RichTextBoxAboutENG.Location = New System.Drawing.Point(38, 290)
        Me.RichTextBoxAboutENG.Name = "RichTextBoxAboutENG"
        Me.RichTextBoxAboutENG.Size = New System.Drawing.Size(20, 20)
        Me.RichTextBoxAboutENG.TabIndex = 4
        Me.RichTextBoxAboutENG.Text = "Notepad with five tabs." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Each tab holds one note; the notes are saved with the window's settings (position, tab, status and font)." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Version 2.0"
        Me.RichTextBoxAboutENG.Visible = False
        '
        'RichTextBoxHelpFR
        '
        Me.RichTextBoxHelpFR.Location = New System.Drawing.Point(64, 290)
        Me.RichTextBoxHelpFR.Name = "RichTextBoxHelpFR"
        Me.RichTextBoxHelpFR.Size = New System.Drawing.Size(20, 20)
        Me.RichTextBoxHelpFR.TabIndex = 5
        Me.RichTextBoxHelpFR.Text = "Le menu s'ouvre avec l'image en bas à gauche." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fichier : Enregistrer écrit les notes et les réglages, Charger les relit, Quitter ferme la fenêtre en enregistrant." & Global.Microsoft.VisualBasic.ChrW(10) & "Police d'écriture : police, style et taille des cinq notes." & Global.Microsoft.VisualBasic.ChrW(10) & "Autre : Activer statut compte les lignes et les lettres de l'onglet choisi ; A propos, Aide ; Faire un don ouvre la page de don." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Les notes (tab1.txt à tab5.txt) et les réglages (prefs.ini) sont gardés dans un dossier sous Documents."
        Me.RichTextBoxHelpFR.Visible = False
        '
        'RichTextBoxHelpENG
        '
        Me.RichTextBoxHelpENG.Location = New System.Drawing.Point(90, 290)
        Me.RichTextBoxHelpENG.Name = "RichTextBoxHelpENG"
        Me.RichTextBoxHelpENG.Size = New System.Drawing.Size(20, 20)
        Me.RichTextBoxHelpENG.TabIndex = 6
        Me.RichTextBoxHelpENG.Text = "The menu opens from the image at the bottom left." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "File: Save writes the notes and settings, Load reads them back, Quit closes the window and saves." & Global.Microsoft.VisualBasic.ChrW(10) & "Font: family, style and size of the five notes." & Global.Microsoft.VisualBasic.ChrW(10) & "Other: Activate status counts the lines and characters of the selected tab; About, Help; Make a donation opens the donation page." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "The notes (tab1.txt to tab5.txt) and settings (prefs.ini) are kept in a folder under Documents."
        Me.RichTextBoxHelpENG.Visible = False
        '
        'OtherForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(444, 325)
        Me.Controls.Add(Me.RichTextBoxHelpENG)
        Me.Controls.Add(Me.RichTextBoxHelpFR)
        Me.Controls.Add(Me.RichTextBoxAboutENG)
        Me.Controls.Add(Me.RichTextBoxAboutFR)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "OtherForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxAboutFR As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxAboutENG As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxHelpFR As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxHelpENG As System.Windows.Forms.RichTextBox
End Class
