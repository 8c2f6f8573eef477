''' <summary>
''' Serves as a menu: each of three buttons hides it and opens a quiz form, and the fourth adds the
''' three score labels and appends the total to the list.
''' </summary>
Public Class Form1
    Public Property point As Integer
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hiding rather than closing keeps this form and its score labels alive for when it is
        ' shown again.
        Me.Hide()
        QuizForm.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
        average.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Hide()
        Hard.Show()


    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' A round not played yet still shows its designer text "SCORE", which Val reads as 0.
        Dim easyScore As Integer = Val(ScoreLabel1.Text)
        Dim mediumScore As Integer = Val(ScoreLabel2.Text)
        Dim hardScore As Integer = Val(ScoreLabel3.Text)

        Dim total As Integer = easyScore + mediumScore + hardScore
        ' Each click appends a new entry, so clicking again adds another total instead of
        ' replacing the last one.
        ListBox1.Items.Add(total)
    End Sub

    Private Sub ScoreLabel2_Click(sender As Object, e As EventArgs) Handles ScoreLabel2.Click

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
