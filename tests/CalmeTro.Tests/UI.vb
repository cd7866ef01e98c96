''' <summary>
''' Runs the tests' window work on one thread, as the program does, and answers the message
''' boxes and file dialogs that the form opens, as a user would.
''' </summary>
Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly windowThread As Threading.Thread = StartWindowThread()

    Private Function StartWindowThread() As Threading.Thread
        Dim t As New Threading.Thread(Sub()
                                For Each job In work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    'runs test on the window thread and hands back what it throws
    Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Using done As New Threading.ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             test()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    'lets the window thread handle its messages for the given time
    Sub Wait(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>
    ''' Runs action and answers each dialog that it opens with the next reply: a message box by
    ''' clicking the button of that text, a file dialog by typing the reply as the file name and
    ''' accepting it. Returns what each dialog said: a message box's text, a file dialog's title.
    ''' </summary>
    Function Answering(action As Action, ParamArray replies() As String) As List(Of String)
        Dim said As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().ToArray()
                    If dialog.GetType().Assembly IsNot GetType(Form).Assembly OrElse Not dialog.Visible Then Continue For
                    Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    said.Add(If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog))))
                    If said.Count > replies.Length Then
                        dialog.Close()
                        Continue For
                    End If
                    Dim reply = replies(said.Count - 1)
                    Dim button = dialog.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = reply)
                    If button Is Nothing Then
                        'the file name box is the combo box level with the "File name:" label
                        Dim label = dialog.Controls.OfType(Of Label)().First(Function(l) l.Text = "File name:")
                        dialog.Controls.OfType(Of ComboBox)().OrderBy(Function(c) Math.Abs(c.Top - label.Top)).First().Text = reply
                        button = CType(dialog.AcceptButton, Button)
                    End If
                    button.PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return said
    End Function

    'the thirteen answers that the tests give, question 14's last
    Friend ReadOnly Answers As String() = {"YES", "NO", "YES", "NO", "YES", "NO", "YES", "NO", "YES", "NO", "YES", "YES", "NO"}

    Function AnswerBoxes(form As globalfrm) As ComboBox()
        Return {form.CBanswer1, form.CBanswer2, form.CBanswer3, form.CBanswer4, form.CBanswer5, form.CBanswer6, form.CBanswer7,
                form.CBanswer8, form.CBanswer9, form.CBanswer10, form.CBanswer11, form.CBanswer12, form.CBanswer14}
    End Function

    'fills every field of the form as a tester does
    Sub Fill(form As globalfrm)
        form.txtTelephoneNumber.Text = "5551234567"
        form.txtTimeToMake.Text = "3 to 5 PM"
        form.txtComments.Text = "Rang twice"
        form.rbtMobileLine.Checked = True
        form.txtFromLine.Text = "5559876543"
        form.cmbCarrier.SelectedItem = "AT&T"
        form.txtLivePerson.Text = "Hello, who is this?"
        For i = 0 To 12
            AnswerBoxes(form)(i).SelectedItem = Answers(i)
        Next
    End Sub

    'an assigned test as a file with the nodes that openXml needs and the given ones
    Function TestFile(ParamArray nodes() As XElement) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Dim test = <Test><Test_Date/><Local_Time/><%= nodes %>
                       <%= From i In Enumerable.Range(0, 13) Select <<%= "Cbanswer" & If(i < 12, i + 1, 14) %>><%= Answers(i) %></> %>
                   </Test>
        test.Save(path)
        Return path
    End Function

    'what a user sees of each field: its name, text, whether it is enabled, checked and selected
    Function State(parent As Control) As List(Of String)
        Dim seen As New List(Of String)
        For Each field As Control In parent.Controls
            If TypeOf field Is DateTimePicker Then Continue For
            seen.Add(String.Join("|", field.Name, field.Text, field.Enabled, TryCast(field, RadioButton)?.Checked, TryCast(field, ComboBox)?.SelectedIndex))
            seen.AddRange(State(field))
        Next
        Return seen
    End Function
End Module
