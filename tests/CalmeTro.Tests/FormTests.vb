''' <summary>
''' Exercises globalfrm's clear, exit, live-person box, blinking instructions and help on the window
''' thread through UI.Run, reading controls directly and answering message boxes through
''' UI.Answering.
''' </summary>
Public Class FormTests

    <Fact>
    Sub ClearResetsOnlyTheAnswersOnYesAndNothingOnNo()
        UI.Run(Sub()
                   Using form As New globalfrm()
                       form.Show()
                       UI.Fill(form)
                       Dim filled = UI.State(form)
                       ' BtnClear_Click is private, so it is invoked through reflection with the
                       ' clear button as sender.
                       Dim clear = Sub() GetType(globalfrm).GetMethod("BtnClear_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form.btnClear, EventArgs.Empty})
                       Assert.Equal({"Confirm clear?"}, UI.Answering(clear, "No"))
                       ' No leaves every field exactly as filled.
                       Assert.Equal(filled, UI.State(form))
                       Assert.Equal({"Confirm clear?"}, UI.Answering(clear, "Yes"))
                       ' Yes empties every answer box but keeps the call's details, and the number
                       ' Fill typed as 5551234567 reads formatted as (555) 123-4567.
                       Assert.All(UI.AnswerBoxes(form), Sub(box) Assert.Equal(-1, box.SelectedIndex))
                       Assert.Equal({True, "AT&T", "(555) 123-4567", "Rang twice"},
                                    {form.rbtMobileLine.Checked, form.cmbCarrier.Text, form.txtTelephoneNumber.Text, form.txtComments.Text})
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub ExitClosesTheForm()
        UI.Run(Sub()
                   Dim form As New globalfrm()
                   form.Show()
                   form.ExitToolStripMenuItem.PerformClick()
                   ' Closing a shown form that is not modal disposes it, so IsDisposed shows the
                   ' form closed.
                   Assert.True(form.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub AClickInTheLivePersonBoxClearsOnlyThePrompt()
        UI.Run(Sub()
                   Using form As New globalfrm()
                       form.Show()
                       ' OnMouseClick is protected, so reflection raises a left click at 5,5 on
                       ' the box.
                       Dim click = Sub() GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.txtLivePerson, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
                       click()
                       ' The first click finds the prompt and empties it; the second finds typed
                       ' text and keeps it.
                       Assert.Equal("", form.txtLivePerson.Text)
                       form.txtLivePerson.Text = "Hello?"
                       click()
                       Assert.Equal("Hello?", form.txtLivePerson.Text)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub LeavingTheLivePersonBoxBlankBringsBackThePrompt()
        UI.Run(Sub()
                   Using form As New globalfrm()
                       form.Show()
                       For Each typed In {" ", "Hello?"}
                           ' Setting ActiveControl moves focus into the box and then out of it, so
                           ' a box left with only a space shows the prompt again.
                           form.ActiveControl = form.txtLivePerson
                           form.txtLivePerson.Text = typed
                           form.ActiveControl = form.txtComments
                           Assert.Equal(If(typed = " ", "If so, what did they say?", typed), form.txtLivePerson.Text)
                       Next
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub TheInstructionsBlinkOnceASecondFromTheStartAndAfterATestIsLoaded()
        UI.Run(Sub()
                   Using form As New globalfrm()
                       form.Show()
                       ' A blink each second changes visibility two or three times in 2.5 seconds,
                       ' depending on where the form's timer stands when counting starts.
                       Assert.InRange(Blinks(form), 2, 3)
                       ' Loading a test must not stop the blinking.
                       UI.Answering(AddressOf form.btnOpen.PerformClick, UI.TestFile())
                       Assert.InRange(Blinks(form), 2, 3)
                   End Using
               End Sub)
    End Sub

    'how often the instructions change in two and a half seconds
    Private Function Blinks(form As globalfrm) As Integer
        Dim count = 0
        AddHandler form.lblInstructions1.VisibleChanged, Sub() count += 1
        ' Wait pumps messages, letting the form's timer fire meanwhile.
        UI.Wait(2500)
        Return count
    End Function

    <Fact>
    Sub ViewHelpShowsTheStepsOfATest()
        UI.Run(Sub()
                   Using form As New globalfrm()
                       ' Help is one message box, closed with OK, whose text must name each step.
                       Dim help = UI.Answering(AddressOf form.ViewHelpToolStripMenuItem.PerformClick, "OK").Single()
                       Assert.All({"Load Test", "call", "Answer every question", "Save File", "Generate PDF Report"}, Sub(stepName) Assert.Contains(stepName, help))
                   End Using
               End Sub)
    End Sub
End Class
