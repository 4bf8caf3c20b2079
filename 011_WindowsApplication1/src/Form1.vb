''' <summary>
''' A plain text editor form whose menu handlers move selected WPText content through the system
''' clipboard or replace the font of the whole control.
''' </summary>
Public Class Form1
 
    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        WPText.Text = ""

    End Sub

    ''' <summary>
    ''' End stops the program at once, so form closing events are not raised.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End

    End Sub

    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
        ' With nothing selected, Cut and Copy leave the clipboard as it was.
        If WPText.SelectedText <> "" Then
            Clipboard.Clear()
            Clipboard.SetText(WPText.SelectedText)
        End If
        ' Setting SelectedText to empty deletes the selection; with nothing selected it changes
        ' nothing.
        WPText.SelectedText = ""

    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        If WPText.SelectedText <> "" Then
            Clipboard.Clear()
            Clipboard.SetText(WPText.SelectedText)
        End If

    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        ' When the clipboard holds no text, GetText returns an empty string, so Paste just removes
        ' any selection.
        WPText.SelectedText = Clipboard.GetText()

    End Sub

    Private Sub TimesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TimesToolStripMenuItem.Click
        ' Choosing a family also resets size to 12 and style to regular, dropping bold or italic.
        WPText.Font = New Font("Times New Roman", 12)

    End Sub

    Private Sub ArialToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArialToolStripMenuItem.Click
        WPText.Font = New Font("Arial", 12)

    End Sub

    Private Sub BoldToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BoldToolStripMenuItem.Click
        ' The style replaces the current one rather than adding to it, so Bold after Italic gives
        ' bold only.
        WPText.Font = New Font(WPText.Font, FontStyle.Bold)

    End Sub

    Private Sub ItalicToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ItalicToolStripMenuItem.Click
        WPText.Font = New Font(WPText.Font, FontStyle.Italic)

    End Sub

    Private Sub PlainToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlainToolStripMenuItem.Click
        WPText.Font = New Font(WPText.Font, FontStyle.Regular)

    End Sub
End Class
