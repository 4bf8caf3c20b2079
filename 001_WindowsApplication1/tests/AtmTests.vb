Imports System.Globalization
Imports Xunit

Public Class AtmTests
    Implements IDisposable

    ''' <summary>
    ''' This is where the test copy of account.dat is placed for the form to read when it loads.
    ''' </summary>
    Private Const Stored As String = "C:/VB/Project 20/account.dat"

    Public Sub New()
        IO.Directory.CreateDirectory("C:/VB/Project 20")
        ' The copy overwrites any file an earlier test left, including one that Exit rewrote, so
        ' every test starts from the same balances.
        IO.File.Copy("account.dat", Stored, True)
        ' The Withdrawal prompt's "$0.00" default needs a culture whose currency symbol is $.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("en-AU")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the default instances makes the next test's My.Forms access build new forms, so
        ' Cust and the loaded accounts don't carry over.
        My.Forms.BankingForm = Nothing
        My.Forms.VerifyForm = Nothing
        My.Forms.MainForm = Nothing
    End Sub

    ''' <summary>
    ''' Clicks Start on the main form before filling in the verify form's fields, the order a user
    ''' follows.
    ''' </summary>
    Private Shared Sub SignIn(Surname As String, PIN As String)
        My.Forms.MainForm.Show()
        My.Forms.MainForm.StartButton.PerformClick()
        My.Forms.VerifyForm.SurnameText.Text = Surname
        My.Forms.VerifyForm.PINText.Text = PIN
        My.Forms.VerifyForm.OKButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Reads the balance from the message box that the Balance button raises; Single throws unless
    ''' exactly one message was shown.
    ''' </summary>
    Private Shared Function Balance() As String
        Using Answer As New Prompts()
            My.Forms.BankingForm.BalanceButton.PerformClick()
            Return Answer.Messages.Single()
        End Using
    End Function

    <Fact>
    Public Sub ASurnameWithItsPINOpensBankingAndAWrongPINDoesNot()
        Using Answer As New Prompts()
            ' Jones's PIN is 2345, so 1111 matches no account and only the warning appears.
            SignIn("Jones", "1111")
            Assert.Equal({"Surname and PIN do not match an account"}, Answer.Messages)
        End Using
        Assert.False(My.Forms.BankingForm.Visible)

        ' The verify form stays open after the failed try, so a corrected PIN can be submitted on
        ' it directly.
        My.Forms.VerifyForm.PINText.Text = "2345"
        My.Forms.VerifyForm.OKButton.PerformClick()
        Assert.True(My.Forms.BankingForm.Visible)
        Assert.False(My.Forms.VerifyForm.Visible)
        Assert.Equal("Current account balance is $250.75", Balance())
    End Sub

    <Fact>
    Public Sub DepositAndWithdrawalChangeTheBalanceAndExitSavesIt()
        SignIn("Jones", "2345")
        Using New Prompts("50")
            My.Forms.BankingForm.DepositButton.PerformClick()
        End Using
        Using New Prompts("20")
            My.Forms.BankingForm.WithdrawalButton.PerformClick()
        End Using
        ' Depositing 50 and withdrawing 20 from 250.75 gives 280.75.
        Assert.Equal("Current account balance is $280.75", Balance())

        Dim Before As String() = IO.File.ReadAllLines(Stored)
        My.Forms.BankingForm.ExitButton.PerformClick()
        ' Index 5 is Jones's balance line (indices 3 to 5 hold account 2), and Exit is expected to
        ' change only that line.
        Before(5) = "280.75"
        Assert.Equal(Before, IO.File.ReadAllLines(Stored))
        Assert.Equal("Thank you for using the EastPac ATM", My.Forms.MainForm.MessageLabel.Text)
    End Sub

    <Fact>
    Public Sub AWithdrawalOverTheBalanceOrNotANumberTakesNothing()
        SignIn("Brown", "3456")
        ' Brown's balance is 100.00, so the 200 withdrawal is refused with this message.
        Using Answer As New Prompts("200")
            My.Forms.BankingForm.WithdrawalButton.PerformClick()
            Assert.Equal({"Amount greater than balance of account"}, Answer.Messages)
        End Using
        ' "abc" is not a number, and the balance check below shows that neither attempt took any
        ' money.
        Using New Prompts("abc")
            My.Forms.BankingForm.WithdrawalButton.PerformClick()
        End Using
        Assert.Equal("Current account balance is $100.00", Balance())
    End Sub
End Class
