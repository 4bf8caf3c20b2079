Imports Xunit

Public Class WordTests
    <Fact>
    Public Sub CutCopyAndPasteGoThroughTheClipboardAndNewClears()
        Dim Main As New Form1
        Main.Show()
        Main.WPText.Text = "Hello world"
        ' Selecting (0, 6) covers "Hello " with its trailing space, so Cut leaves "world".
        Main.WPText.Select(0, 6)
        Main.CutToolStripMenuItem.PerformClick()
        Assert.Equal("world", Main.WPText.Text)
        Assert.Equal("Hello ", Clipboard.GetText())

        ' The caret sits at 5, the end of "world", with nothing selected, so Paste inserts rather
        ' than replaces.
        Main.WPText.Select(5, 0)
        Main.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("worldHello ", Main.WPText.Text)

        Main.WPText.Select(0, 5)
        Main.CopyToolStripMenuItem.PerformClick()
        Assert.Equal("world", Clipboard.GetText())
        ' Copy changes only the clipboard and leaves the text as it was.
        Assert.Equal("worldHello ", Main.WPText.Text)

        Main.NewToolStripMenuItem.PerformClick()
        Assert.Equal("", Main.WPText.Text)
    End Sub

    <Fact>
    Public Sub FontItemsSetTheFamilyAndStyleItemsTheStyle()
        Dim Main As New Form1
        Main.Show()
        ' The family is taken from a built Font so that it compares against the same resolved
        ' family the text box uses.
        Dim Arial As FontFamily = New Font("Arial", 12).FontFamily
        Main.ArialToolStripMenuItem.PerformClick()
        Assert.Equal(Arial, Main.WPText.Font.FontFamily)
        Main.BoldToolStripMenuItem.PerformClick()
        Assert.Equal(FontStyle.Bold, Main.WPText.Font.Style)
        Main.ItalicToolStripMenuItem.PerformClick()
        ' Italic alone is expected, so a style item replaces the style rather than adding to Bold.
        Assert.Equal(FontStyle.Italic, Main.WPText.Font.Style)
        Main.PlainToolStripMenuItem.PerformClick()
        Assert.Equal(FontStyle.Regular, Main.WPText.Font.Style)
        ' Plain changes only the style and keeps the Arial family.
        Assert.Equal(Arial, Main.WPText.Font.FontFamily)
        Main.TimesToolStripMenuItem.PerformClick()
        Assert.Equal(New Font("Times New Roman", 12).FontFamily, Main.WPText.Font.FontFamily)
        ' A missing font name resolves to a fallback family, so this confirms that Times gave a
        ' family different from Arial.
        Assert.NotEqual(Arial, Main.WPText.Font.FontFamily)
    End Sub
End Class
