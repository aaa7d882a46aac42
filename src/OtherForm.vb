''' <summary>
''' Second window: MainForm fills its title, button and RichTextBox3 with the About or Help text.
''' </summary>
Public Class OtherForm
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' fermeture de la fenetre
        Close()
    End Sub
End Class
