''' <summary>
''' Checks that Button1 opens an RPTViewer over the form's values and refuses while a question is
''' unanswered; the report's text is read from the control inside ReportViewer1.
''' </summary>
Public Class ReportTests

    <Fact>
    Sub GeneratePdfReportShowsTheFormsValuesInPlaceOfAnEarlierReport()
        UI.Run(Sub()
                   Using form As New globalfrm()
                       form.Show()
                       UI.Fill(form)
                       Assert.Empty(UI.Answering(AddressOf form.Button1.PerformClick))
                       form.cmbCarrier.SelectedItem = "VERIZON"
                       ' A second report after changing the carrier must replace the first, not
                       ' add to it, and neither click opens a message box.
                       Assert.Empty(UI.Answering(AddressOf form.Button1.PerformClick))
                       Dim viewer = Application.OpenForms.OfType(Of RPTViewer)().Single()
                       Dim report = viewer.ReportViewer1.Controls(0).Text
                       viewer.Close()
                       Assert.Contains("Carrier: VERIZON", report)
                       Assert.DoesNotContain("AT&T", report)
                       ' Question 14's row pairs its label text with NO, the last of UI.Answers.
                       Assert.Contains("Question: " & form.lblq14.Text & Environment.NewLine & "Answer: NO", report)
                       Assert.Contains("LivePerson: Hello, who is this?", report)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub GeneratePdfReportWithAnUnansweredQuestionAsksForAllAnswers()
        UI.Run(Sub()
                   Using form As New globalfrm()
                       form.Show()
                       UI.Fill(form)
                       form.CBanswer5.SelectedIndex = -1
                       Assert.Equal({"Please complete all questions."}, UI.Answering(AddressOf form.Button1.PerformClick, "OK"))
                       ' After the warning no viewer is open.
                       Assert.Empty(Application.OpenForms.OfType(Of RPTViewer)())
                   End Using
               End Sub)
    End Sub
End Class
