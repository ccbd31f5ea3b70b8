Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ''' <summary>
    ''' Shows the form before returning it, so its controls exist and its Load event has already
    ''' run; each test disposes the form through Using.
    ''' </summary>
    Private Shared Function Shown() As WindowsApplication28.Form1
        Dim f As New WindowsApplication28.Form1()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartShowsTheParsedReview()
        Using f = Shown()
            Dim r1 = CType(f.Controls("R1"), RichTextBox)
            ' Only the opening text is checked, so the rest of the loaded review can change
            ' without failing this test.
            Assert.StartsWith("my movies", r1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MakeBoldTogglesAPlainWord()
        Using f = Shown()
            Dim r1 = CType(f.Controls("R1"), RichTextBox)
            Dim button1 = CType(f.Controls("Button1"), Button)
            ' Selects the four characters "Star", which this test treats as plain text before the
            ' first click.
            r1.Select(r1.Text.IndexOf("Star Wars"), 4)
            button1.PerformClick()
            Assert.True(r1.SelectionFont.Bold)
            ' The button's back colour acts as the bold indicator: green after bolding, and the
            ' form's own colour after unbolding.
            Assert.Equal(Color.Green, button1.BackColor)
            button1.PerformClick()
            Assert.False(r1.SelectionFont.Bold)
            Assert.Equal(f.BackColor, button1.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub BoldOnAndOffKeepsItalicAndUnderline()
        Using f = Shown()
            Dim r1 = CType(f.Controls("R1"), RichTextBox)
            Dim button1 = CType(f.Controls("Button1"), Button)
            r1.Select(r1.Text.IndexOf("Antyone"), 7)
            button1.PerformClick()
            ' Bold has to be added to the existing italic and underline styles, not replace them,
            ' and the second click must remove only bold.
            Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline, r1.SelectionFont.Style)
            button1.PerformClick()
            Assert.Equal(FontStyle.Italic Or FontStyle.Underline, r1.SelectionFont.Style)
        End Using
    End Sub
End Class
