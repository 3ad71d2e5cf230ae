<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainMenuFormTests

    <Fact>
    Public Sub EachButtonOpensItsWindowAndBackClosesIt()
        Using menu As New RF_Circuit_Assistant.MainMenuForm()
            menu.Show()
            ' The count of 13 keeps the loop's cast to Button valid: the menu must hold only its
            ' buttons.
            Assert.Equal(13, menu.Controls.Count)
            For Each button As Button In menu.Controls
                button.PerformClick()
                ' Single finds exactly one other window because each one is disposed before the
                ' next click and tests run one at a time.
                Dim opened As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f IsNot menu)
                Assert.True(opened.Visible)
                ' A doubled ampersand in a button's text displays as one.
                Assert.Equal(button.Text.Replace("&&", "&"), opened.Text)
                CType(opened.Controls.Find("btnBack", True)(0), Button).PerformClick()
                Assert.True(opened.IsDisposed)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheHelpTextFormatted()
        Using about As New RF_Circuit_Assistant.About()
            about.Show()
            Assert.Contains("Coax Stub Notch & Pass", about.RichTextBox1.Text)
            Assert.Contains("Stub Length (cm)", about.RichTextBox1.Text)
            Assert.DoesNotContain("\par", about.RichTextBox1.Text)
            Assert.DoesNotContain("rtf1", about.RichTextBox1.Text)
        End Using
    End Sub
End Class
