''' <summary>
''' Holds a random range in two fields, set at load and by New Range, and Submit reports whether a
''' typed number lies strictly inside it.
''' </summary>
Public Class frmMain

    Private randNum1 As Single
    Private randNum2 As Single

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Randomize()
        ' Seeding before clicking shows a first question without any user action.
        btnNewRange.PerformClick()

    End Sub

    Private Sub btnNewRange_Click(sender As System.Object, e As System.EventArgs) Handles btnNewRange.Click

        randNum1 = Rnd()
        ' The upper bound adds a second draw to the first, so it never falls below it and stays
        ' under 2.
        randNum2 = randNum1 + Rnd()

        lblQuestion.Text = "Please enter a number between " & randNum1 & " and " & randNum2

    End Sub

    Private Sub btnSubmit_Click(sender As System.Object, e As System.EventArgs) Handles btnSubmit.Click
        Dim userAnswer As Double

        If IsNumeric(txtAnswer.Text) Then

            userAnswer = CDbl(txtAnswer.Text)
            ' Both bounds are exclusive, so for a range of 0.3 to 0.8 the answer 0.3 is incorrect.
            If userAnswer > randNum1 And userAnswer < randNum2 Then
                MessageBox.Show("You are correct!", "You are correct!")
            Else
                MessageBox.Show("You are incorrect...", "You are incorrect...")
            End If
        Else
            MessageBox.Show("Please Enter a Valid Number", "Please Enter a Valid Number")
        End If


    End Sub
End Class
