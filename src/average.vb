''' <summary>
''' The Medium round. As in Easy and Hard, Label1's question text is the round's only state: every
''' answer handler matches it by exact, case-sensitive comparison, so each question string must be
''' identical in Load and in all four click handlers, or that question can never be left.
''' </summary>
Public Class average

    ''' <summary>
    ''' Three points per correct answer over five questions, so the value stays between 0 and 15.
    ''' </summary>
    Public Property Score As Integer = 0

    ''' <summary>
    ''' Question 1 and its options are set here, but Score is not reset, so a round starts from the
    ''' property's initial 0 and keeps whatever the answer handlers have added to it since.
    ''' </summary>
    Private Sub average_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = "1. Which testing checks the smallest units of code, such as one function?"
        ' The four options are joined with vbCrLf so they show one per line. The handlers only
        ' compare Label1, so this text can change freely as long as the button letters still match
        ' the options.
        Label2.Text = "A. Unit testing" + vbCrLf + "B. System testing" + vbCrLf + "C. Acceptance testing" + vbCrLf + "D. Beta testing"
        ' DONE stays hidden until question 5 is answered, and its handler is what returns the
        ' player to the menu.
        DoneButton.Visible = False
    End Sub

    ''' <summary>
    ''' A is right for questions 1 and 5, so only those branches add 3. Each branch matches one
    ''' distinct question string, so the order of the ElseIf tests does not matter. Answering A, A,
    ''' C, A, A scores 3 + 0 + 3 + 0 + 3 = 9.
    ''' </summary>
    Private Sub ButtonA_Click(sender As Object, e As EventArgs) Handles ButtonA.Click
        If String.Equals(Label1.Text, "1. Which testing checks the smallest units of code, such as one function?") Then
            Score = Score + 3
            Label1.Text = "2. Which model is also called the linear sequential model?"
            Label2.Text = "A. Spiral Model" + vbCrLf + "B. Waterfall Model" + vbCrLf + "C. Prototyping Model" + vbCrLf + "D. RAD Model"

        ElseIf String.Equals(Label1.Text, "2. Which model is also called the linear sequential model?") Then
            ' A wrong answer still moves on to the next question; it just adds nothing. There are
            ' no retries.
            Score = Score + 0
            Label1.Text = "3. Which of the following is a non-functional requirement?"
            Label2.Text = "A. The user can log in" + vbCrLf + "B. The system prints a monthly report" + vbCrLf + "C. Every page loads within two seconds" + vbCrLf + "D. The user can reset a password"

        ElseIf String.Equals(Label1.Text, "3. Which of the following is a non-functional requirement?") Then
            Score = Score + 0
            Label1.Text = "4. What does SRS stand for?"
            Label2.Text = "A. System Review Sheet" + vbCrLf + "B. Software Release Schedule" + vbCrLf + "C. Source Revision System" + vbCrLf + "D. Software Requirements Specification"

        ElseIf String.Equals(Label1.Text, "4. What does SRS stand for?") Then
            Score = Score + 0
            Label1.Text = "5. Which testing checks that a change has not broken what worked before?"
            Label2.Text = "A. Regression testing" + vbCrLf + "B. Load testing" + vbCrLf + "C. Usability testing" + vbCrLf + "D. Alpha testing"

        ElseIf String.Equals(Label1.Text, "5. Which testing checks that a change has not broken what worked before?") Then
            Score = Score + 3
            ' "Finished" equals none of the question strings in any of the four handlers, so every
            ' later answer click falls through to Else.
            Label1.Text = "Finished"
            DoneButton.Visible = True
        Else
            ' This branch is reached once Label1 reads "Finished" or holds any other unmatched
            ' text. The score and the labels stay as they are.
            Score = Score + 0
        End If

    End Sub

    ''' <summary>
    ''' B is right only for question 2. Every other question advances with 0, exactly as in the
    ''' other three handlers, so all four handlers must agree on which question follows which.
    ''' </summary>
    Private Sub ButtonB_Click(sender As Object, e As EventArgs) Handles ButtonB.Click
        If String.Equals(Label1.Text, "2. Which model is also called the linear sequential model?") Then
            Score = Score + 3
            Label1.Text = "3. Which of the following is a non-functional requirement?"
            Label2.Text = "A. The user can log in" + vbCrLf + "B. The system prints a monthly report" + vbCrLf + "C. Every page loads within two seconds" + vbCrLf + "D. The user can reset a password"

        ElseIf String.Equals(Label1.Text, "1. Which testing checks the smallest units of code, such as one function?") Then
            Score = Score + 0
            Label1.Text = "2. Which model is also called the linear sequential model?"
            Label2.Text = "A. Spiral Model" + vbCrLf + "B. Waterfall Model" + vbCrLf + "C. Prototyping Model" + vbCrLf + "D. RAD Model"

        ElseIf String.Equals(Label1.Text, "3. Which of the following is a non-functional requirement?") Then
            Score = Score + 0
            Label1.Text = "4. What does SRS stand for?"
            Label2.Text = "A. System Review Sheet" + vbCrLf + "B. Software Release Schedule" + vbCrLf + "C. Source Revision System" + vbCrLf + "D. Software Requirements Specification"

        ElseIf String.Equals(Label1.Text, "4. What does SRS stand for?") Then
            Score = Score + 0
            Label1.Text = "5. Which testing checks that a change has not broken what worked before?"
            Label2.Text = "A. Regression testing" + vbCrLf + "B. Load testing" + vbCrLf + "C. Usability testing" + vbCrLf + "D. Alpha testing"

        ElseIf String.Equals(Label1.Text, "5. Which testing checks that a change has not broken what worked before?") Then
            ' B on question 5 is wrong, but it still ends the round and reveals DONE, just as a
            ' right answer does.
            Score = Score + 0
            Label1.Text = "Finished"
            DoneButton.Visible = True
        Else
            Score = Score + 0
        End If

    End Sub

    ''' <summary>
    ''' C is right only for question 3. Pressing C throughout scores 3 and still reaches "Finished".
    ''' </summary>
    Private Sub ButtonC_Click(sender As Object, e As EventArgs) Handles ButtonC.Click
        If String.Equals(Label1.Text, "3. Which of the following is a non-functional requirement?") Then
            Score = Score + 3
            Label1.Text = "4. What does SRS stand for?"
            Label2.Text = "A. System Review Sheet" + vbCrLf + "B. Software Release Schedule" + vbCrLf + "C. Source Revision System" + vbCrLf + "D. Software Requirements Specification"

        ElseIf String.Equals(Label1.Text, "1. Which testing checks the smallest units of code, such as one function?") Then
            Score = Score + 0
            Label1.Text = "2. Which model is also called the linear sequential model?"
            Label2.Text = "A. Spiral Model" + vbCrLf + "B. Waterfall Model" + vbCrLf + "C. Prototyping Model" + vbCrLf + "D. RAD Model"

        ElseIf String.Equals(Label1.Text, "2. Which model is also called the linear sequential model?") Then
            Score = Score + 0
            Label1.Text = "3. Which of the following is a non-functional requirement?"
            Label2.Text = "A. The user can log in" + vbCrLf + "B. The system prints a monthly report" + vbCrLf + "C. Every page loads within two seconds" + vbCrLf + "D. The user can reset a password"

        ElseIf String.Equals(Label1.Text, "4. What does SRS stand for?") Then
            Score = Score + 0
            Label1.Text = "5. Which testing checks that a change has not broken what worked before?"
            Label2.Text = "A. Regression testing" + vbCrLf + "B. Load testing" + vbCrLf + "C. Usability testing" + vbCrLf + "D. Alpha testing"

        ElseIf String.Equals(Label1.Text, "5. Which testing checks that a change has not broken what worked before?") Then
            Score = Score + 0
            Label1.Text = "Finished"
            DoneButton.Visible = True
        Else
            Score = Score + 0
        End If

    End Sub

    ''' <summary>
    ''' D is right only for question 4. Answering A, B, C, D, A gets every question right: 3 × 5 =
    ''' 15, the top score.
    ''' </summary>
    Private Sub ButtonD_Click(sender As Object, e As EventArgs) Handles ButtonD.Click
        If String.Equals(Label1.Text, "4. What does SRS stand for?") Then
            Score = Score + 3
            Label1.Text = "5. Which testing checks that a change has not broken what worked before?"
            Label2.Text = "A. Regression testing" + vbCrLf + "B. Load testing" + vbCrLf + "C. Usability testing" + vbCrLf + "D. Alpha testing"

        ElseIf String.Equals(Label1.Text, "1. Which testing checks the smallest units of code, such as one function?") Then
            Score = Score + 0
            Label1.Text = "2. Which model is also called the linear sequential model?"
            Label2.Text = "A. Spiral Model" + vbCrLf + "B. Waterfall Model" + vbCrLf + "C. Prototyping Model" + vbCrLf + "D. RAD Model"

        ElseIf String.Equals(Label1.Text, "2. Which model is also called the linear sequential model?") Then
            Score = Score + 0
            Label1.Text = "3. Which of the following is a non-functional requirement?"
            Label2.Text = "A. The user can log in" + vbCrLf + "B. The system prints a monthly report" + vbCrLf + "C. Every page loads within two seconds" + vbCrLf + "D. The user can reset a password"

        ElseIf String.Equals(Label1.Text, "3. Which of the following is a non-functional requirement?") Then
            Score = Score + 0
            Label1.Text = "4. What does SRS stand for?"
            Label2.Text = "A. System Review Sheet" + vbCrLf + "B. Software Release Schedule" + vbCrLf + "C. Source Revision System" + vbCrLf + "D. Software Requirements Specification"

        ElseIf String.Equals(Label1.Text, "5. Which testing checks that a change has not broken what worked before?") Then
            Score = Score + 0
            Label1.Text = "Finished"
            DoneButton.Visible = True
        Else
            Score = Score + 0
        End If

    End Sub

    ''' <summary>
    ''' DONE hides this round, locks its menu button, writes the score under it and then shows the
    ''' menu. Form1 here is the program's default instance, so these changes appear on the menu the
    ''' player returns to.
    ''' </summary>
    Private Sub DoneButton_Click(sender As Object, e As EventArgs) Handles DoneButton.Click
        Hide()
        ' Disabling Button2 stops Medium from being started again from that menu, so ScoreLabel2
        ' is written only once per menu instance.
        Form1.Button2.Enabled = False
        ' The Integer score is converted implicitly to its decimal text, so a score of 9 shows as
        ' "9".
        Form1.ScoreLabel2.Text = Score
        ' The menu is shown only after its button and label have been updated, so it never appears
        ' with stale values.
        Form1.Show()
    End Sub

End Class
