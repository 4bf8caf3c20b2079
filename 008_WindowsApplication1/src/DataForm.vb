''' <summary>
''' Collects each student's first name, surname and ID number, then three subject scores, through
''' input boxes; it then works out each student's average and either shows it or saves everything to
''' a file. The buttons form a fixed sequence: each handler hides its own button and reveals the
''' next, so Start, Score and Calc run once each, in that order, before Display and Save appear. All
''' the handlers share the Data and Score arrays, which are matched by index, and every loop covers
''' indices 1 to 4. Numb is the display cursor, which Calc sets and Display advances.
''' </summary>
Public Class DataForm
    'create a user defined type that will store
    'we define 2 types - student and result
    Private Structure Student             'student detais type
        Dim FirstName As String
        Dim Surname As String
        Dim IdNumb As Integer
        Dim Average As Single
    End Structure
    Private Structure Result            'result type
        Dim Maths As Integer
        Dim English As Integer
        Dim Science As Integer
    End Structure

    Private Data(4) As Student   'create 5 students and 5 results
    Private Score(4) As Result
    ''' <summary>
    ''' Index of the student that Display shows next; it holds 1 to 4 once Calc has set it.
    ''' </summary>
    Private Numb As Integer

    Private Sub StartButton_Click(sender As System.Object, e As System.EventArgs) Handles StartButton.Click
        StartButton.Visible = False
        For Num As Integer = 1 To 4
            Data(Num).FirstName = InputBox("Enter first name", "Student " & Num)
            Data(Num).Surname = InputBox("Enter surname", "Student " & Num)
            ' Val gives 0 for Cancel, blank or non-numeric input, here and for the scores.
            Data(Num).IdNumb = Val(InputBox("Enter ID number", "Student " & Num))

        Next Num
        ScoreButton.Visible = True
    End Sub


    ''' <summary>
    ''' End stops the application at once, so nothing is kept unless Save was clicked first.
    ''' </summary>
    Private Sub ExitButton_Click(sender As System.Object, e As System.EventArgs) Handles ExitButton.Click
        End
    End Sub

    Private Sub ScoreButton_Click(sender As System.Object, e As System.EventArgs) Handles ScoreButton.Click
        Dim Name As String
        ScoreButton.Visible = False
        For Num As Integer = 1 To 4
            ' Names come from Start, and the button sequence ensures Start has already run.
            Name = Data(Num).FirstName & " " & Data(Num).Surname
            Score(Num).Maths = Val(InputBox("Enter Maths score for " & Name))
            Score(Num).English = Val(InputBox("Enter English score for " & Name))
            Score(Num).Science = Val(InputBox("Enter Science score for " & Name))
        Next Num
        CalcButton.Visible = True

    End Sub

    Private Sub CalcButton_Click(sender As System.Object, e As System.EventArgs) Handles CalcButton.Click
        'find the average for each student
        Dim Sum As Single
        CalcButton.Visible = False
        For Num As Integer = 1 To 4
            Sum = 0
            With Score(Num)
                ' For example, scores of 70, 80 and 90 give a Sum of 240 and an Average of 80.
                Sum = .Maths + .English + .Science
            End With
            Data(Num).Average = Sum / 3
        Next Num
        DisplayButton.Visible = True
        ' Resetting the cursor here makes the first Display click show student 1.
        Numb = 1
        SaveButton.Visible = True

    End Sub

    Private Sub DisplayButton_Click(sender As System.Object, e As System.EventArgs) Handles DisplayButton.Click
        DisplayText.Visible = True
        DisplayText.Text = Data(Numb).Surname & " " & Data(Numb).Average
        Numb += 1
        ' After the fourth student Numb reaches 5 and wraps back to 1, so repeated clicks cycle
        ' through 1, 2, 3, 4, 1.
        If Numb = 5 Then Numb = 1
    End Sub

    Private Sub SaveButton_Click(sender As System.Object, e As System.EventArgs) Handles SaveButton.Click
        'open a file
        Dim FileName As String = "C:\VB\Project 19\student.dat"
        ' Makes the folder if it is missing; "/" serves Windows and Mono alike.
        IO.Directory.CreateDirectory("C:/VB/Project 19")
        ' Creates the file or overwrites it, so each save replaces the previous one.
        Dim Writer As System.IO.StreamWriter = New System.IO.StreamWriter(FileName)
        ' Writes seven lines per student (ID, surname, first name, the three scores, then the
        ' average), 28 lines in all; anything reading the file must use the same order.
        For Num As Integer = 1 To 4
            With Data(Num)
                Writer.WriteLine(.IdNumb)
                Writer.WriteLine(.Surname)
                Writer.WriteLine(.FirstName)
            End With
            With Score(Num)
                Writer.WriteLine(.Maths)
                Writer.WriteLine(.English)
                Writer.WriteLine(.Science)
            End With
            With Data(Num)
                Writer.WriteLine(.Average)
            End With

        Next Num
        ' Closing flushes the buffered text, so the lines actually reach the file.
        Writer.Close()
    End Sub

End Class
