''' <summary>
''' Lets the customer chosen in VerifyForm check, deposit to and withdraw from a balance, then saves
''' the accounts on exit. Load copies Account(Cust).Balance into Bal, the deposit and withdrawal
''' handlers change only Bal, and exit writes records 1 to 10 to account.dat with Bal in the current
''' customer's slot before returning to MainForm.
''' </summary>
Public Class BankingForm
    ''' <summary>
    ''' Working balance; Account(Cust).Balance itself is never changed, so Bal reaches the file only
    ''' through ExitButton_Click.
    ''' </summary>
    Dim Bal As Single

    Private Sub BankingForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Bal = VerifyForm.Account(VerifyForm.Cust).Balance
    End Sub

    Private Sub BalanceButton_Click(sender As System.Object, e As System.EventArgs) Handles BalanceButton.Click
        MsgBox("Current account balance is " & Format(Bal, "$#,##0.00"), MsgBoxStyle.Information)
    End Sub

    Private Sub DepositButton_Click(sender As System.Object, e As System.EventArgs) Handles DepositButton.Click
        ' -1 forces at least one prompt; negative entries repeat it, while Val gives 0 for the
        ' default "$0.00" or Cancel, ending the loop with no change.
        Dim Amt As Single = -1

        While Amt < 0
            Amt = Val(InputBox("Enter amount to deposit", "Deposit", "$0.00"))
            If Amt >= 0 Then
                Bal = Bal + Amt
            End If
        End While
    End Sub

    Private Sub WithdrawalButton_Click(sender As System.Object, e As System.EventArgs) Handles WithdrawalButton.Click
        Dim Amt As Single = -1
        Dim Answer As String

        While Amt < 0 Or Amt > 500
            Answer = InputBox("Enter amount to withdraw", "Withdrawal", "$0.00")
            ' Cancel or text that is not a number gives 0, as in Deposit.
            Amt = If(IsNumeric(Answer), CSng(Answer), 0)
            ' With Bal 100, entering 200 shows this message and ends the loop with Bal unchanged,
            ' while 600 prompts again because it is over 500.
            If Amt > Bal Then
                MsgBox("Amount greater than balance of account", MsgBoxStyle.Exclamation)
            ElseIf Amt >= 0 And Amt <= 500 Then
                Bal = Bal - Amt
            End If
        End While
    End Sub

    Private Sub ExitButton_Click(sender As System.Object, e As System.EventArgs) Handles ExitButton.Click
        Dim Writer As New System.IO.StreamWriter("C:\VB\Project 20\account.dat")
        Dim i As Integer

        For i = 1 To VerifyForm.Cust - 1
            Writer.WriteLine(VerifyForm.Account(i).Surname)
            Writer.WriteLine(VerifyForm.Account(i).PIN)
            Writer.WriteLine(VerifyForm.Account(i).Balance)
        Next i
        Writer.Close()
        ' Reopened with append True so the current record, saved with Bal, follows records 1 to
        ' Cust-1 written above.
        Writer = New System.IO.StreamWriter("C:\VB\Project 20\account.dat", True)
        With VerifyForm.Account(VerifyForm.Cust)
            Writer.WriteLine(.Surname)
            Writer.WriteLine(.PIN)
            Writer.WriteLine(Bal)
        End With
        Writer.Close()
        Writer = New System.IO.StreamWriter("C:\VB\Project 20\account.dat", True)
        For i = VerifyForm.Cust + 1 To 10
            Writer.WriteLine(VerifyForm.Account(i).Surname)
            Writer.WriteLine(VerifyForm.Account(i).PIN)
            Writer.WriteLine(VerifyForm.Account(i).Balance)
        Next i
        Writer.Close()
        Me.Hide()
        MainForm.MessageLabel.Text = "Thank you for using the EastPac ATM"
        MainForm.ExitButton.Show()
    End Sub

End Class
