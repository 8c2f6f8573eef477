''' <summary>
''' Runs a five-question multiple-choice quiz in which Label1's text is the only record of which
''' question is on screen. Each of the four answer handlers compares Label1 against the question
''' strings and adds 5 to Score when its letter is the one rewarded for that question. Whatever
''' letter was picked, it then writes the next question into Label1 and its options into Label2.
''' Load must run first to put question 1 in place. After question 5 the label reads "Finished" and
''' DoneButton appears, which hands Score to Form1 and switches back to it.
''' </summary>
Public Class Hard

    ''' <summary>
    ''' Public running total, raised only in steps of 5, so one pass ends between 0 and 25. For
    ''' example, answering A, B, C, A, A earns 5+5+5+0+5 = 20. Load does not reset it.
    ''' </summary>
    Public Property Score As Integer = 0

    ''' <summary>
    ''' Seeds question 1 and hides DoneButton, so the way back through DoneButton opens only after
    ''' question 5 is answered.
    ''' </summary>
    Private Sub Hard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This exact text, including the two spaces after "1.", must match the strings compared in
        ' every answer handler. Otherwise no branch recognises the question and the quiz stops
        ' advancing.
        Label1.Text = "1.  Which three framework activities are present in Adaptive Software Development(ASD)?"
        ' Label2 holds all four options in one string, with each option on its own line via
        ' vbCrLf.
        Label2.Text = "A. speculation, collaboration, learning" + vbCrLf + "B. analysis, design, coding" + vbCrLf + "C. requirements gathering, adaptive cycle planning, iterative development" + vbCrLf + "D. all of the mentioned"
        DoneButton.Visible = False
    End Sub

    ''' <summary>
    ''' Answer A is rewarded only on question 1 and question 5. On questions 2 to 4 it still
    ''' advances but adds nothing.
    ''' </summary>
    Private Sub ButtonA_Click(sender As Object, e As EventArgs) Handles ButtonA.Click
        ' The comparison is ordinal and case-sensitive. Each question string can match at most one
        ' branch, so the order of the ElseIf chain does not change the result.
        If String.Equals(Label1.Text, "1.  Which three framework activities are present in Adaptive Software Development(ASD)?") Then
            Score = Score + 5
            Label1.Text = "2. How many phases are there in Scrum ?"
            Label2.Text = "A. Two" + vbCrLf + "B. Three" + vbCrLf + "C. Four" + vbCrLf + "D. Scrum is an agile method which means it does not have phases"

        ElseIf String.Equals(Label1.Text, "2. How many phases are there in Scrum ?") Then
            ' A wrong answer leaves Score as it is but still moves on to question 3, so each
            ' question is answered once per pass.
            Score = Score + 0
            Label1.Text = "3. Which of the following does not apply to agility to a software process?"
            Label2.Text = "A. Uses incremental product delivery strategy" + vbCrLf + "B. Only essential work products are produced" + vbCrLf + "C. Eliminate the use of project planning and testing" + vbCrLf + "D. All of the mentioned"

        ElseIf String.Equals(Label1.Text, "3. Which of the following does not apply to agility to a software process?") Then
            Score = Score + 0
            Label1.Text = "4. Agile Software Development is based on?"
            Label2.Text = "A. Incremental Development" + vbCrLf + "B. Iterative Development" + vbCrLf + "C. Linear Development" + vbCrLf + "D. Both Incremental and Iterative Development"

        ElseIf String.Equals(Label1.Text, "4. Agile Software Development is based on?") Then
            Score = Score + 0
            Label1.Text = "5. Which on of the following is not an agile method?"
            Label2.Text = "A. 4GT" + vbCrLf + "B. XP" + vbCrLf + "C. AUP" + vbCrLf + "D. All of the mentioned"

        ElseIf String.Equals(Label1.Text, "5. Which on of the following is not an agile method?") Then
            Score = Score + 5
            ' "Finished" matches none of the question strings. Further clicks on any answer button
            ' therefore fall to the Else branch and change nothing.
            Label1.Text = "Finished"
            DoneButton.Visible = True
        Else
            ' Reached once Label1 reads "Finished", or if it holds any text other than the five
            ' questions.
            Score = Score + 0
        End If

    End Sub

    ''' <summary>
    ''' B is rewarded only on question 2. The branches are listed in a different order from
    ''' ButtonA's, but the conditions exclude one another, so the outcome per question is the same.
    ''' </summary>
    Private Sub ButtonB_Click(sender As Object, e As EventArgs) Handles ButtonB.Click
        If String.Equals(Label1.Text, "2. How many phases are there in Scrum ?") Then
            Score = Score + 5
            Label1.Text = "3. Which of the following does not apply to agility to a software process?"
            Label2.Text = "A. Uses incremental product delivery strategy" + vbCrLf + "B. Only essential work products are produced" + vbCrLf + "C. Eliminate the use of project planning and testing" + vbCrLf + "D. All of the mentioned"

        ElseIf String.Equals(Label1.Text, "1.  Which three framework activities are present in Adaptive Software Development(ASD)?") Then
            Score = Score + 0
            Label1.Text = "2. How many phases are there in Scrum ?"
            Label2.Text = "A. Two" + vbCrLf + "B. Three" + vbCrLf + "C. Four" + vbCrLf + "D. Scrum is an agile method which means it does not have phases"

        ElseIf String.Equals(Label1.Text, "3. Which of the following does not apply to agility to a software process?") Then
            Score = Score + 0
            Label1.Text = "4. Agile Software Development is based on?"
            Label2.Text = "A. Incremental Development" + vbCrLf + "B. Iterative Development" + vbCrLf + "C. Linear Development" + vbCrLf + "D. Both Incremental and Iterative Development"

        ElseIf String.Equals(Label1.Text, "4. Agile Software Development is based on?") Then
            Score = Score + 0
            Label1.Text = "5. Which on of the following is not an agile method?"
            Label2.Text = "A. 4GT" + vbCrLf + "B. XP" + vbCrLf + "C. AUP" + vbCrLf + "D. All of the mentioned"

        ElseIf String.Equals(Label1.Text, "5. Which on of the following is not an agile method?") Then
            Score = Score + 0
            Label1.Text = "Finished"
            DoneButton.Visible = True
        Else
            Score = Score + 0
        End If

    End Sub

    ''' <summary>
    ''' C is rewarded only on question 3, and otherwise just advances.
    ''' </summary>
    Private Sub ButtonC_Click(sender As Object, e As EventArgs) Handles ButtonC.Click
        If String.Equals(Label1.Text, "3. Which of the following does not apply to agility to a software process?") Then
            Score = Score + 5
            Label1.Text = "4. Agile Software Development is based on?"
            Label2.Text = "A. Incremental Development" + vbCrLf + "B. Iterative Development" + vbCrLf + "C. Linear Development" + vbCrLf + "D. Both Incremental and Iterative Development"

        ElseIf String.Equals(Label1.Text, "1.  Which three framework activities are present in Adaptive Software Development(ASD)?") Then
            Score = Score + 0
            Label1.Text = "2. How many phases are there in Scrum ?"
            Label2.Text = "A. Two" + vbCrLf + "B. Three" + vbCrLf + "C. Four" + vbCrLf + "D. Scrum is an agile method which means it does not have phases"

        ElseIf String.Equals(Label1.Text, "2. How many phases are there in Scrum ?") Then
            Score = Score + 0
            Label1.Text = "3. Which of the following does not apply to agility to a software process?"
            Label2.Text = "A. Uses incremental product delivery strategy" + vbCrLf + "B. Only essential work products are produced" + vbCrLf + "C. Eliminate the use of project planning and testing" + vbCrLf + "D. All of the mentioned"

        ElseIf String.Equals(Label1.Text, "4. Agile Software Development is based on?") Then
            Score = Score + 0
            Label1.Text = "5. Which on of the following is not an agile method?"
            Label2.Text = "A. 4GT" + vbCrLf + "B. XP" + vbCrLf + "C. AUP" + vbCrLf + "D. All of the mentioned"

        ElseIf String.Equals(Label1.Text, "5. Which on of the following is not an agile method?") Then
            Score = Score + 0
            Label1.Text = "Finished"
            DoneButton.Visible = True
        Else
            Score = Score + 0
        End If

    End Sub

    ''' <summary>
    ''' D is rewarded only on question 4, and otherwise just advances.
    ''' </summary>
    Private Sub ButtonD_Click(sender As Object, e As EventArgs) Handles ButtonD.Click
        If String.Equals(Label1.Text, "4. Agile Software Development is based on?") Then
            Score = Score + 5
            Label1.Text = "5. Which on of the following is not an agile method?"
            Label2.Text = "A. 4GT" + vbCrLf + "B. XP" + vbCrLf + "C. AUP" + vbCrLf + "D. All of the mentioned"

        ElseIf String.Equals(Label1.Text, "1.  Which three framework activities are present in Adaptive Software Development(ASD)?") Then
            Score = Score + 0
            Label1.Text = "2. How many phases are there in Scrum ?"
            Label2.Text = "A. Two" + vbCrLf + "B. Three" + vbCrLf + "C. Four" + vbCrLf + "D. Scrum is an agile method which means it does not have phases"

        ElseIf String.Equals(Label1.Text, "3. Which of the following does not apply to agility to a software process?") Then
            Score = Score + 0
            Label1.Text = "4. Agile Software Development is based on?"
            Label2.Text = "A. Incremental Development" + vbCrLf + "B. Iterative Development" + vbCrLf + "C. Linear Development" + vbCrLf + "D. Both Incremental and Iterative Development"

        ElseIf String.Equals(Label1.Text, "2. How many phases are there in Scrum ?") Then
            Score = Score + 0
            Label1.Text = "3. Which of the following does not apply to agility to a software process?"
            Label2.Text = "A. Uses incremental product delivery strategy" + vbCrLf + "B. Only essential work products are produced" + vbCrLf + "C. Eliminate the use of project planning and testing" + vbCrLf + "D. All of the mentioned"

        ElseIf String.Equals(Label1.Text, "5. Which on of the following is not an agile method?") Then
            Score = Score + 0
            Label1.Text = "Finished"
            DoneButton.Visible = True
        Else
            Score = Score + 0
        End If

    End Sub

    Private Sub DoneButton_Click(sender As Object, e As EventArgs) Handles DoneButton.Click
        ' Hide leaves this form instance, and so its Score, in existence rather than closing it.
        Hide()
        ' Button3 on Form1 is disabled before that form is shown again.
        Form1.Button3.Enabled = False
        ' The Integer is converted implicitly to text, e.g. 20 becomes "20", which depends on
        ' Option Strict being off.
        Form1.ScoreLabel3.Text = Score
        Form1.Show()
    End Sub

End Class
