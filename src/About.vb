''' <summary>
''' Loads RTF help text from resources into a rich text box on load; Back closes the form.
''' </summary>
Public Class About
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Close()
    End Sub

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RichTextBox1.Rtf = My.Resources.abouthelp

    End Sub
End Class
