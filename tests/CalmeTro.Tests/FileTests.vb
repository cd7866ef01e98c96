''' <summary>
''' Checks how globalfrm loads and saves test files and resets on New, each test running on the
''' window thread through UI.Run. UI.TestFile writes an assigned test as XML, and UI.Answering
''' clicks a button or menu item, types the path into the file dialog and answers message boxes with
''' the remaining replies. The assertions read the form's controls directly or compare UI.State
''' snapshots of two forms.
''' </summary>
Public Class FileTests

    <Fact>
    Sub LoadTestFillsTheFormFromTheFileAndRejectsOneThatIsNotXml()
        UI.Run(Sub()
                   ' The given nodes sit beside the empty Test_Date and Local_Time nodes and the
                   ' thirteen Cbanswer nodes that TestFile always writes.
                   Dim path = UI.TestFile(<Number_To_Call>(555) 123-4567</Number_To_Call>, <testCountry>USA</testCountry>,
                                          <testDate>March 2025</testDate>, <testType>Quality</testType>,
                                          <From_Mobile_Or_land>Testing Landline</From_Mobile_Or_land>, <From_Line>(555) 987-6543</From_Line>,
                                          <Line_Carrier>Sprint</Line_Carrier>, <What_Happened_During_Call>Rang twice</What_Happened_During_Call>,
                                          <Time_To_Make_Call>3 to 5 PM</Time_To_Make_Call>, <Did_Live_Person_Answered>Hello?</Did_Live_Person_Answered>)
                   Dim test = XDocument.Load(path)
                   test.Root.Element("Test_Date").Value = "2025-03-04"
                   test.Root.Element("Local_Time").Value = "2025-03-04 14:05:06"
                   test.Save(path)
                   Using form As New globalfrm()
                       form.Show()
                       Assert.Equal({"Please select a XML file"}, UI.Answering(AddressOf form.btnOpen.PerformClick, path))
                       ' The number and the time window are expected to load locked, and Testing
                       ' Landline in From_Mobile_Or_land is expected to check the land line
                       ' button.
                       Assert.Equal({"(555) 123-4567", False, "USA", "March 2025", "Quality", True, "(555) 987-6543", "Sprint", "Rang twice", "3 to 5 PM", False, "Hello?"},
                                    {form.txtTelephoneNumber.Text, form.txtTelephoneNumber.Enabled, form.lblCountry.Text, form.lblDate.Text, form.lblType.Text,
                                     form.rbtLandLine.Checked, form.txtFromLine.Text, form.cmbCarrier.Text, form.txtComments.Text, form.txtTimeToMake.Text,
                                     form.txtTimeToMake.Enabled, form.txtLivePerson.Text})
                       ' Local_Time keeps its time of day, 14:05:06, in the time picker, while
                       ' Test_Date is compared by date only.
                       Assert.Equal(#3/4/2025 2:05:06 PM#, form.DateTimePicker2.Value)
                       Assert.Equal(#3/4/2025#, form.DateTimePicker1.Value.Date)
                       Assert.Equal(UI.Answers, UI.AnswerBoxes(form).Select(Function(box) CStr(box.SelectedItem)))

                       ' Plain text at the same path makes the load fail, and the second reply,
                       ' OK, closes the Could not open file box.
                       File.WriteAllText(path, "not a test")
                       Assert.Equal({"Please select a XML file", "Could not open file"}, UI.Answering(AddressOf form.OpenToolStripMenuItem.PerformClick, path, "OK"))

                       'a file without the dates, or without the answers, loads all that it gives
                       For Each missing In {"Test_Date", "Local_Time", "Cbanswer"}
                           ' Each pass starts from a fresh file and removes every node whose name
                           ' begins with the prefix, so Cbanswer takes away all thirteen answers.
                           test = XDocument.Load(UI.TestFile())
                           test.Root.Elements().Where(Function(node) node.Name.LocalName.StartsWith(missing)).Remove()
                           test.Save(path)
                           Assert.Equal({"Please select a XML file"}, UI.Answering(AddressOf form.btnOpen.PerformClick, path))
                           ' New String(12) {} is thirteen Nothings, so a file with no answers
                           ' must leave every box unselected even though the earlier load filled
                           ' them.
                           Assert.Equal(If(missing = "Cbanswer", New String(12) {}, UI.Answers), UI.AnswerBoxes(form).Select(Function(box) CStr(box.SelectedItem)))
                       Next
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub LoadTestShowsAnAssignedWindowInHoursAsPmAndLocksIt()
        UI.Run(Sub()
                   Using form As New globalfrm()
                       form.Show()
                       ' Hours 3 and 5 come without AM or PM and are expected to read as 3 to 5 PM
                       ' in a locked box.
                       UI.Answering(AddressOf form.btnOpen.PerformClick, UI.TestFile(<timeToCall_From>3</timeToCall_From>, <timeToCall_To>5</timeToCall_To>))
                       Assert.Equal("3 to 5 PM", form.txtTimeToMake.Text)
                       Assert.False(form.txtTimeToMake.Enabled)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub SaveFileWritesWhatLoadTestReadsBack()
        UI.Run(Sub()
                   Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
                   Dim saved As List(Of String)
                   Using form As New globalfrm()
                       form.Show()
                       UI.Fill(form)
                       form.DateTimePicker1.Value = #3/4/2025#
                       form.DateTimePicker2.Value = #3/4/2025 2:05:06 PM#
                       Assert.Equal("Save successfull!", UI.Answering(AddressOf form.btnSave.PerformClick, path, "OK").Last())
                       saved = UI.State(form)
                   End Using
                   Using form As New globalfrm()
                       form.Show()
                       UI.Answering(AddressOf form.btnOpen.PerformClick, path)
                       ' Loading locks these two boxes, so they are unlocked before comparing
                       ' against the snapshot of the filled form.
                       form.txtTelephoneNumber.Enabled = True
                       form.txtTimeToMake.Enabled = True
                       Assert.Equal(saved, UI.State(form))
                       ' State skips date pickers, so the time picker is checked on its own.
                       Assert.Equal(#3/4/2025 2:05:06 PM#, form.DateTimePicker2.Value)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Sub SaveFileWithAMissingAnswerLineFromLineOrCarrierAsksForAllAnswers()
        ' Each action spoils one part of a filled form: question 14's answer, the line type, a
        ' from line of three digits, or the carrier, put back to its prompt text with nothing
        ' selected.
        Dim gaps As Action(Of globalfrm)() = {
            Sub(form) form.CBanswer14.SelectedIndex = -1,
            Sub(form) form.rbtMobileLine.Checked = False,
            Sub(form) form.txtFromLine.Text = "555",
            Sub(form)
                form.cmbCarrier.SelectedIndex = -1
                form.cmbCarrier.Text = "Select or type carrier"
            End Sub}
        UI.Run(Sub()
                   For Each gap In gaps
                       Using form As New globalfrm()
                           form.Show()
                           UI.Fill(form)
                           gap(form)
                           ' A single message box means the save dialog never opens when any of
                           ' these is missing.
                           Assert.Equal({"Please answer all questions."}, UI.Answering(AddressOf form.SaveToolStripMenuItem.PerformClick, "OK"))
                       End Using
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub NewResetsEveryFieldToItsDesignerValue()
        UI.Run(Sub()
                   ' fresh is never shown or changed, so its State stands for the designer's
                   ' values.
                   Using form As New globalfrm(), fresh As New globalfrm()
                       form.Show()
                       UI.Fill(form)
                       ' A locked number box checks that New unlocks it too, since State records
                       ' Enabled.
                       form.txtTelephoneNumber.Enabled = False
                       form.NewToolStripMenuItem.PerformClick()
                       Assert.Equal(UI.State(fresh), UI.State(form))
                   End Using
               End Sub)
    End Sub
End Class
