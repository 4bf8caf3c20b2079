Imports System.IO
Public Class DataForm

    ''' <summary>
    ''' This overwrites the whole file, dropping any appended line; the folder must already exist.
    ''' </summary>
    Private Sub WriteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteButton.Click
        ' Create a file to write to.
        Dim MyWriter As New StreamWriter("C:\VB\Project 19\test.txt")

        ' Write temp data to the writer.
        For intLop As Integer = 1 To 10
            MyWriter.WriteLine("Test File " & intLop)
        Next
        ' Close MyWriter.
        MyWriter.Close()

    End Sub

    ''' <summary>
    ''' The list is never cleared, so each click adds the file's lines again; the file must exist.
    ''' </summary>
    Private Sub ReadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadButton.Click

        Dim strData As String
        'open a stream reader
        Dim MyReader As New StreamReader("C:\VB\Project 19\test.txt")

        ' Get data from the file and put it into the listbox.
        While MyReader.Peek >= 0
            'assign the current line in the file to the variable
            strData = MyReader.ReadLine
            'put the data into the listbox
            DataList.Items.Add(strData)
        End While

        ' Close MyReader.
        MyReader.Close()
    End Sub

    ''' <summary>
    ''' AppendText creates the file if missing; each click adds one more line.
    ''' </summary>
    Private Sub AppendButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppendButton.Click

        'we use file.appendtext to open the file
        Dim MyWriter As StreamWriter = File.AppendText("C:\VB\Project 19\test.txt")
        'write the data to the file
        MyWriter.WriteLine("End of File")
        'close the file
        MyWriter.Close()
    End Sub

    ''' <summary>
    ''' End stops the process at once, so FormClosing and FormClosed handlers never run.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        End

    End Sub

End Class
