Imports System.Reflection

''' <summary>
''' Answers the dialogs that a test's clicks open, as a user would: while it lives, each open
''' InputBox gets the next answer typed into its text box and OK pressed, and each message box is
''' read into Messages and closed with OK.
''' </summary>
Public Class Prompts
    Implements IDisposable

    Private WithEvents Clock As New Timer With {.Interval = 20}
    Private ReadOnly Answers As Queue(Of String)
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(ParamArray Answers As String())
        Me.Answers = New Queue(Of String)(Answers)
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        For Each Dialog As Form In Application.OpenForms
            If Dialog.Modal Then
                Dim Box As TextBox = Dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                If Box Is Nothing Then
                    ' Mono's message box paints its text itself and keeps it in this field.
                    Messages.Add(Dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog))
                Else
                    Box.Text = Answers.Dequeue()
                End If
                Dialog.AcceptButton.PerformClick()
                Exit Sub
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class
