' Drives frmMain as the program does: Show runs its Load handler, the buttons are clicked and
' each message box is read by its caption and closed by a timer while its modal loop runs.
Public Class FormTests

    ' Submits an answer and returns the caption of the message box that it shows.
    Private Function Submit(form As frmMain, answer As String) As String
        Dim caption As String = Nothing
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    If box IsNot form Then
                        caption = box.Text
                        closer.Stop()
                        box.Close()
                        Exit For
                    End If
                Next
            End Sub
        form.Controls("txtAnswer").Text = answer
        closer.Start()
        CType(form.Controls("btnSubmit"), Button).PerformClick()
        closer.Dispose()
        Return caption
    End Function

    <Fact>
    Public Sub StartAndGenerateNewRangeShowARange()
        ' Rnd(-1) puts the generator in one fixed state before each start, as a new run has it; the
        ' pause before the second start lets the clock that seeds it move on.
        Rnd(-1)
        Using form As New frmMain
            form.Show()
            Dim first = form.Controls("lblQuestion").Text
            Dim words = first.Split(" "c)
            Assert.Equal("Please enter a number between", String.Join(" ", words, 0, 5))
            Assert.Equal("and", words(6))
            Assert.True(CDbl(words(5)) <= CDbl(words(7)))
            CType(form.Controls("btnNewRange"), Button).PerformClick()
            Assert.NotEqual(first, form.Controls("lblQuestion").Text)
            Threading.Thread.Sleep(50)
            Rnd(-1)
            Using again As New frmMain
                again.Show()
                Assert.NotEqual(first, again.Controls("lblQuestion").Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SubmitAnswerJudgesTheNumber()
        Using form As New frmMain
            form.Show()
            ' Rnd with a negative argument repeats its sequence, so the range is known exactly.
            Rnd(-1)
            Dim low As Single = Rnd()
            Dim high As Single = low + Rnd()
            Rnd(-1)
            CType(form.Controls("btnNewRange"), Button).PerformClick()

            Assert.Equal("You are correct!", Submit(form, CStr((low + high) / 2)))
            Assert.Equal("You are incorrect...", Submit(form, CStr(high + 1)))
            Assert.Equal("You are incorrect...", Submit(form, CDbl(low).ToString("R")))
            Assert.Equal("Please Enter a Valid Number", Submit(form, ""))
            Assert.Equal("Please Enter a Valid Number", Submit(form, "abc"))
        End Using
    End Sub
End Class
