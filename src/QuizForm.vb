''' <summary>
''' Runs a fixed five-question multiple-choice quiz where the text in Label1 is the only record of
''' which question is showing. Each of the four answer handlers compares Label1.Text with the exact
''' question strings. It adds one to Score when its letter is the scoring choice for the shown
''' question, and it moves on to the next question whether the answer scored or not. After question
''' 5 the label reads "Finished", so no branch matches and further answer clicks change nothing. The
''' done handler then passes Score to Form1 and shows that form again.
''' </summary>
Public Class QuizForm
    ''' <summary>
    ''' Only ever raised by 1 or by 0 per answered question, so it runs from 0 to at most 5 and
    ''' never falls.
    ''' </summary>
    Public Property Score As Integer = 0
    ''' <summary>
    ''' Load puts question 1 into Label1 so the handlers' first comparisons can match; otherwise
    ''' every click would fall to the Else branches.
    ''' </summary>
    Private Sub QuizForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' String.Equals here is an ordinal, case-sensitive match, so this text must stay
        ' character-for-character identical to the copies in all four click handlers.
        Label1.Text = "1. Identify the disadvantage of Spiral Model.?"
        ' vbCrLf puts each option on its own line of the auto-sized label.
        Label2.Text = "A. Doesn’t work well for smaller projects" & vbCrLf &
            "B. High amount of risk analysis" & vbCrLf &
            "C. Strong approval and documentation control" & vbCrLf &
            "D. Additional Functionality can be added at a later date"
        ' DONE stays hidden until question 5 is answered.
        DoneButton.Visible = False
    End Sub
    ''' <summary>
    ''' A is the scoring choice for questions 1 and 5; its other branches only advance. Example:
    ''' clicking A on every question ends with Score 2.
    ''' </summary>
    Private Sub ButtonA_Click(sender As Object, e As EventArgs) Handles ButtonA.Click

        ' Label1 holds one question at a time, so at most one branch fires per click and the
        ' ElseIf order has no effect.
        If String.Equals(Label1.Text, "1. Identify the disadvantage of Spiral Model.?") Then
            Score = Score + 1
            ' Each branch sets Label1 and Label2 together, so the options on screen always belong
            ' to the question the next click will test.
            Label1.Text = "2. Which one of the following is not a software process quality?"
            Label2.Text = "A. Productivity" & vbCrLf &
            "B. Portability" & vbCrLf &
            "C. Timeliness" & vbCrLf &
            "D. Visibility"
        ElseIf String.Equals(Label1.Text, "2. Which one of the following is not a software process quality?") Then
            ' Adding 0 leaves Score as it was, yet the wrong answer still advances to question 3.
            Score = Score + 0
            Label1.Text = "3. _____________&_____________ are two kinds of software products.?"
            Label2.Text = "A. CAD, CAM" & vbCrLf &
            "B. Firmware, Embedded" & vbCrLf &
            "C. Generic, Customised" & vbCrLf &
            "D. None of the mentioned"

        ElseIf String.Equals(Label1.Text, "3. _____________&_____________ are two kinds of software products.?") Then
            Score = Score + 0
            Label1.Text = "4. Purpose of process is to deliver software?"
            Label2.Text = "A. in time" & vbCrLf &
            "B. with acceptable quality" & vbCrLf &
            "C. that is cost efficient" & vbCrLf &
            "D. both in time & with acceptable quality"
        ElseIf String.Equals(Label1.Text, "4. Purpose of process is to deliver software?") Then
            Score = Score + 0
            Label1.Text = "5. How is Incremental Model different from Spiral Model?"
            Label2.Text = "A. Progress can be measured for Incremental Model" & vbCrLf &
            "B. Changing requirements can be accommodated in Incremental Model" & vbCrLf &
            "C. Users can see the system early in Incremental Model" & vbCrLf &
            "D. All of the mentioned"
        ElseIf String.Equals(Label1.Text, "5. How is Incremental Model different from Spiral Model?") Then
            ' The question-5 branch is the one place besides question 1 where A scores.
            Score = Score + 1
            ' "Finished" equals none of the question strings, so from now on every answer button
            ' falls through to its Else branch.
            Label1.Text = "Finished"
            ' Each of the four handlers reveals DoneButton only in its question-5 branch, so it
            ' appears exactly when the last answer is given, whichever letter it was.
            DoneButton.Visible = True

        Else
            ' Reached after "Finished" or if Label1 holds any unexpected text; the click leaves
            ' Score and both labels unchanged.
            Score = Score + 0
        End If

    End Sub

    ''' <summary>
    ''' B is the scoring choice only for question 2, tested first here.
    ''' </summary>
    Private Sub ButtonB_Click(sender As Object, e As EventArgs) Handles ButtonB.Click

        If String.Equals(Label1.Text, "2. Which one of the following is not a software process quality?") Then
            Score = Score + 1
            Label1.Text = "3. _____________&_____________ are two kinds of software products.?"
            Label2.Text = "A. CAD, CAM" & vbCrLf &
            "B. Firmware, Embedded" & vbCrLf &
            "C. Generic, Customised" & vbCrLf &
            "D. None of the mentioned"
        ElseIf String.Equals(Label1.Text, "1. Identify the disadvantage of Spiral Model.?") Then
            ' A wrong answer on question 1 still moves to question 2, with the same text ButtonA's
            ' scoring branch sets.
            Score = Score + 0
            Label1.Text = "2. Which one of the following is not a software process quality?"
            Label2.Text = "A. Productivity" & vbCrLf &
            "B. Portability" & vbCrLf &
            "C. Timeliness" & vbCrLf &
            "D. Visibility"

        ElseIf String.Equals(Label1.Text, "3. _____________&_____________ are two kinds of software products.?") Then
            Score = Score + 0
            Label1.Text = "4. Purpose of process is to deliver software?"
            Label2.Text = "A. in time" & vbCrLf &
            "B. with acceptable quality" & vbCrLf &
            "C. that is cost efficient" & vbCrLf &
            "D. both in time & with acceptable quality"
        ElseIf String.Equals(Label1.Text, "4. Purpose of process is to deliver software?") Then
            Score = Score + 0
            Label1.Text = "5. How is Incremental Model different from Spiral Model?"
            Label2.Text = "A. Progress can be measured for Incremental Model" & vbCrLf &
            "B. Changing requirements can be accommodated in Incremental Model" & vbCrLf &
            "C. Users can see the system early in Incremental Model" & vbCrLf &
            "D. All of the mentioned"
        ElseIf String.Equals(Label1.Text, "5. How is Incremental Model different from Spiral Model?") Then
            Score = Score + 0
            Label1.Text = "Finished"
            DoneButton.Visible = True

        Else
            Score = Score + 0
        End If
    End Sub

    ''' <summary>
    ''' C is the scoring choice only for question 3.
    ''' </summary>
    Private Sub ButtonC_Click(sender As Object, e As EventArgs) Handles ButtonC.Click

        If String.Equals(Label1.Text, "3. _____________&_____________ are two kinds of software products.?") Then
            Score = Score + 1
            Label1.Text = "4. Purpose of process is to deliver software?"
            Label2.Text = "A. in time" & vbCrLf &
            "B. with acceptable quality" & vbCrLf &
            "C. that is cost efficient" & vbCrLf &
            "D. both in time & with acceptable quality"
        ElseIf String.Equals(Label1.Text, "1. Identify the disadvantage of Spiral Model.?") Then
            Score = Score + 0
            Label1.Text = "2. Which one of the following is not a software process quality?"
            Label2.Text = "A. Productivity" & vbCrLf &
            "B. Portability" & vbCrLf &
            "C. Timeliness" & vbCrLf &
            "D. Visibility"
        ElseIf String.Equals(Label1.Text, "2. Which one of the following is not a software process quality?") Then
            Score = Score + 0
            Label1.Text = "3. _____________&_____________ are two kinds of software products.?"
            Label2.Text = "A. CAD, CAM" & vbCrLf &
            "B. Firmware, Embedded" & vbCrLf &
            "C. Generic, Customised" & vbCrLf &
            "D. None of the mentioned"

        ElseIf String.Equals(Label1.Text, "4. Purpose of process is to deliver software?") Then
            Score = Score + 0
            Label1.Text = "5. How is Incremental Model different from Spiral Model?"
            Label2.Text = "A. Progress can be measured for Incremental Model" & vbCrLf &
            "B. Changing requirements can be accommodated in Incremental Model" & vbCrLf &
            "C. Users can see the system early in Incremental Model" & vbCrLf &
            "D. All of the mentioned"
        ElseIf String.Equals(Label1.Text, "5. How is Incremental Model different from Spiral Model?") Then
            Score = Score + 0
            Label1.Text = "Finished"
            DoneButton.Visible = True

        Else
            Score = Score + 0
        End If
    End Sub

    ''' <summary>
    ''' D is the scoring choice only for question 4. Example: answering A, B, C, D, A scores on
    ''' every question and ends with Score 5.
    ''' </summary>
    Private Sub ButtonD_Click(sender As Object, e As EventArgs) Handles ButtonD.Click

        If String.Equals(Label1.Text, "4. Purpose of process is to deliver software?") Then
            Score = Score + 1
            Label1.Text = "5. How is Incremental Model different from Spiral Model?"
            Label2.Text = "A. Progress can be measured for Incremental Model" & vbCrLf &
            "B. Changing requirements can be accommodated in Incremental Model" & vbCrLf &
            "C. Users can see the system early in Incremental Model" & vbCrLf &
            "D. All of the mentioned"
        ElseIf String.Equals(Label1.Text, "1. Identify the disadvantage of Spiral Model.?") Then
            Score = Score + 0
            Label1.Text = "2. Which one of the following is not a software process quality?"
            Label2.Text = "A. Productivity" & vbCrLf &
            "B. Portability" & vbCrLf &
            "C. Timeliness" & vbCrLf &
            "D. Visibility"
        ElseIf String.Equals(Label1.Text, "3. _____________&_____________ are two kinds of software products.?") Then
            Score = Score + 0
            Label1.Text = "4. Purpose of process is to deliver software?"
            Label2.Text = "A. in time" & vbCrLf &
            "B. with acceptable quality" & vbCrLf &
            "C. that is cost efficient" & vbCrLf &
            "D. both in time & with acceptable quality"
        ElseIf String.Equals(Label1.Text, "2. Which one of the following is not a software process quality?") Then
            Score = Score + 0
            Label1.Text = "3. _____________&_____________ are two kinds of software products.?"
            Label2.Text = "A. CAD, CAM" & vbCrLf &
            "B. Firmware, Embedded" & vbCrLf &
            "C. Generic, Customised" & vbCrLf &
            "D. None of the mentioned"

        ElseIf String.Equals(Label1.Text, "5. How is Incremental Model different from Spiral Model?") Then
            ' Choosing D on the last question adds nothing but still finishes the quiz and reveals
            ' DoneButton.
            Score = Score + 0
            Label1.Text = "Finished"
            DoneButton.Visible = True

        Else
            Score = Score + 0
        End If
    End Sub

    ''' <summary>
    ''' Can only be clicked after question 5, because DoneButton is hidden in Load and shown only in
    ''' the question-5 branches.
    ''' </summary>
    Private Sub DoneButton_Click(sender As Object, e As EventArgs) Handles DoneButton.Click
        ' Hide leaves this form instance in place instead of closing it.
        Me.Hide()
        ' Form1 is used through its default instance, so these changes apply to the same Form1
        ' that Show displays below.
        Form1.Button1.Enabled = False
        ' The Integer Score is converted implicitly to its decimal text for the label, so a Score
        ' of 3 appears as "3".
        Form1.ScoreLabel1.Text = Score
        Form1.Show()
    End Sub
End Class
