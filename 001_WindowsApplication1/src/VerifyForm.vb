''' <summary>
''' Reads ten accounts from account.dat when the form loads. On OK, it searches those accounts for
''' one whose surname and PIN both equal the text boxes. A match stores that account's number in
''' Cust, hides this form and shows the banking form. With no match, a warning appears and this form
''' stays open for another try.
''' </summary>
Public Class VerifyForm
    Structure AccountRecord
        Dim Surname As String
        Dim PIN As String
        Dim Balance As Single
    End Structure

    ''' <summary>
    ''' Accounts 1 to 10 as account.dat holds them, three lines each; slot 0 is unused.
    ''' </summary>
    Public Account(10) As AccountRecord
    ''' <summary>
    ''' The number of the signed-in customer's account.
    ''' </summary>
    Public Cust As Integer

    Private Sub VerifyForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Reader As New System.IO.StreamReader("C:\VB\Project 20\account.dat")
        Dim i As Integer

        For i = 1 To 10
            Account(i).Surname = Reader.ReadLine()
            Account(i).PIN = Reader.ReadLine()
            Account(i).Balance = Reader.ReadLine()
        Next i
        Reader.Close()
    End Sub

    Private Sub OKButton_Click(sender As System.Object, e As System.EventArgs) Handles OKButton.Click
        Dim i As Integer

        For i = 1 To 10
            If SurnameText.Text = Account(i).Surname And PINText.Text = Account(i).PIN Then
                Cust = i
                Me.Hide()
                BankingForm.Show()
                Exit Sub
            End If
        Next i
        MsgBox("Surname and PIN do not match an account", MsgBoxStyle.Exclamation)
    End Sub

End Class
