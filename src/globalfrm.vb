' The form records the result of a telephone test call. It loads an assigned test from an XML file
' into its controls, lets the tester fill thirteen answer combo boxes and the calling-line
' details, and then writes everything back to XML or hands it to a report viewer. openFile reads
' the chosen file, rebuilds the controls, reruns the load handler and then calls openXml, which
' copies child elements of the Test root into the fields. Saving and reporting both run validation
' first and continue only when it passes. The answer boxes are numbered 1 to 12 and 14, so
' saveFile and openXml both skip 13 in the element names.
Imports System.Xml
Public Class globalfrm

    ''' <summary>
    ''' This handler also runs from openFile after the controls are rebuilt, because Load does not
    ''' fire again then. That way the new pickers also start at the current time, and the
    ''' live-person box starts visible until a loaded file or CBanswer11 changes it.
    ''' </summary>
    Private Sub Globalfrm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Set the value of datetime picker to our current datetime
        DateTimePicker1.Value = DateTime.Now
        DateTimePicker2.Value = DateTime.Now
        txtLivePerson.Visible = True
        ' Focus goes to the open button, since loading a test is the first step of the workflow.
        btnOpen.Select()

    End Sub

    ''' <summary>
    ''' Shown is not raised again when openFile rebuilds the controls, so only one Flash loop is
    ''' started.
    ''' </summary>
    Private Sub Globalfrm_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        'start the blinking of the call instructions once, when the window first opens
        Flash()
    End Sub
    'function used when opening a file. 
    Public Sub openXml(ByVal xmlDoc As XmlDocument)
        'save the Test nodes in an XML Node List to iterate through the elements
        Dim testNodes As XmlNodeList = xmlDoc.SelectNodes("Test")
        ' Called on the document, SelectNodes("Test") only matches a root element named Test, so a
        ' file written by saveFile yields exactly one node here.
        Dim x As XmlNode
        'save each cb into an array so we can itereate through them.
        Dim AnswersList() As ComboBox = {CBanswer1, CBanswer2, CBanswer3, CBanswer4, CBanswer5, CBanswer6, CBanswer7, CBanswer8,
                                        CBanswer9, CBanswer10, CBanswer11, CBanswer12, CBanswer14}
        'cycle through
        For Each x In testNodes

            ' Each field is copied only when its element exists, so a partial file leaves the
            ' other controls at their freshly built values. The number to call is locked once
            ' loaded, so the tester cannot change it.
            If Not x.SelectSingleNode("Number_To_Call") Is Nothing Then
                txtTelephoneNumber.Text = x.SelectSingleNode("Number_To_Call").InnerText
                txtTelephoneNumber.Enabled = False
            End If
            ' testCountry, testDate and testType are never written by saveFile, so these labels
            ' are filled only from assigned test files.
            If Not x.SelectSingleNode("testCountry") Is Nothing Then
                lblCountry.Text = x.SelectSingleNode("testCountry").InnerText
            End If
            If Not x.SelectSingleNode("testDate") Is Nothing Then
                lblDate.Text = x.SelectSingleNode("testDate").InnerText
            End If
            If Not x.SelectSingleNode("testType") Is Nothing Then
                lblType.Text = x.SelectSingleNode("testType").InnerText
            End If
            If Not x.SelectSingleNode("Did_Live_Person_Answered") Is Nothing Then
                txtLivePerson.Text = x.SelectSingleNode("Did_Live_Person_Answered").InnerText
            End If
            ' Only the exact text "Testing Landline" selects landline; any other value, including
            ' the "Testing Mobile" that saveFile writes, selects mobile.
            If Not x.SelectSingleNode("From_Mobile_Or_land") Is Nothing Then
                If x.SelectSingleNode("From_Mobile_Or_land").InnerText = "Testing Landline" Then
                    rbtLandLine.Checked = True
                Else
                    rbtMobileLine.Checked = True
                End If


            End If
            If Not x.SelectSingleNode("From_Line") Is Nothing Then
                txtFromLine.Text = x.SelectSingleNode("From_Line").InnerText
            End If
            If Not x.SelectSingleNode("Line_Carrier") Is Nothing Then
                cmbCarrier.Text = x.SelectSingleNode("Line_Carrier").InnerText
            End If
            If Not x.SelectSingleNode("What_Happened_During_Call") Is Nothing Then
                txtComments.Text = x.SelectSingleNode("What_Happened_During_Call").InnerText
            End If

            ' Test_Date was written with the current culture's default date format, and the
            ' implicit string-to-Date conversion here also uses the current culture. Empty text is
            ' skipped, so the picker keeps the current date set by the load handler.
            If Not x.SelectSingleNode("Test_Date") Is Nothing AndAlso Not x.SelectSingleNode("Test_Date").InnerText Is "" Then
                DateTimePicker1.Value = x.SelectSingleNode("Test_Date").InnerText
            End If
            If Not x.SelectSingleNode("Local_Time") Is Nothing AndAlso Not x.SelectSingleNode("Local_Time").InnerText Is "" Then
                ' saveFile writes this month first, whatever the culture, so it is read the same way.
                DateTimePicker2.Value = Date.Parse(x.SelectSingleNode("Local_Time").InnerText, Globalization.CultureInfo.InvariantCulture)
            End If

            ' Time_To_Make_Call holds the text that saveFile stored. The box is locked once it is
            ' filled.
            If x.SelectSingleNode("Time_To_Make_Call") IsNot Nothing Then
                txtTimeToMake.Text = x.SelectSingleNode("Time_To_Make_Call").InnerText
                txtTimeToMake.Enabled = False
            End If
            ' An assigned window given in hours is shown as text such as "3 to 5 PM".
            If x.SelectSingleNode("timeToCall_From") IsNot Nothing And x.SelectSingleNode("timeToCall_To") IsNot Nothing Then
                ' timeToMake scans the whole node list, not just x. When both forms are present,
                ' the hour pair wins over Time_To_Make_Call because it is applied later.
                txtTimeToMake.Text = timeToMake(testNodes)
                txtTimeToMake.Enabled = False
            End If

            ' k is the number suffix of the element that matches the current box in AnswersList.
            Dim k = 1
            For Each y In AnswersList
                If x.SelectSingleNode("Cbanswer" & k.ToString) IsNot Nothing Then
                    y.SelectedItem = x.SelectSingleNode("Cbanswer" & k.ToString).InnerText
                Else
                    y.SelectedItem = ""
                End If
                ' There is no CBanswer13, so after box 12 (k = 12) k is bumped twice to 14.
                ' CBanswer14 then reads element Cbanswer14, matching what saveFile wrote.
                If k = 12 Then
                    k = k + 1
                End If
                k = k + 1

            Next

        Next

    End Sub

    ''' <summary>
    ''' Keeps the hour pair from the last node that has both elements, converting their text to
    ''' Integer implicitly. For example, From 3 and To 5 give "3 to 5 PM". With no such node both
    ''' stay 0, which gives "0 to 0 PM". Non-numeric text throws, and openFile's Catch then reports
    ''' that the file could not be opened.
    ''' </summary>
    Private Function timeToMake(nodeList As XmlNodeList) As String
        'node used to iterate through the list
        Dim x As XmlNode
        Dim timeFrom As Integer
        Dim timeTo As Integer
        'cycle through the nodelist
        For Each x In nodeList
            If x.SelectSingleNode("timeToCall_From") IsNot Nothing And x.SelectSingleNode("timeToCall_To") IsNot Nothing Then
                timeFrom = x.SelectSingleNode("timeToCall_From").InnerText
                timeTo = x.SelectSingleNode("timeToCall_To").InnerText
            End If

        Next
        ' The PM suffix is fixed whatever the hour values are.
        Return timeFrom.ToString + " to " + timeTo.ToString + " PM"
    End Function

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

    End Sub

    ''' <summary>
    ''' The Save button and the Save menu item both go through saveFile, so both apply the same
    ''' validation.
    ''' </summary>
    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        'event for button
        saveFile()

    End Sub

    Private Function createXml() As XmlDocument
        Dim xmlSettings As New XmlWriterSettings With {.Indent = True}
        'Create XML, root node and add a sub node as description.
        Dim writer As XmlWriter
        With writer
            'up top
            .WriteStartDocument()
            'open Test Node
            .WriteStartElement("Test")
            .WriteStartElement("From_Line")
            .WriteString(txtFromLine.Text)
            'close Test Node
            .WriteEndElement()

        End With
    End Function

    ''' <summary>
    ''' Returns True only when every answer box has a list selection and the line section is
    ''' complete. On any other path the function ends without a Return, which gives the Boolean
    ''' default False.
    ''' </summary>
    Private Function validation() As Boolean
        'create a function that will be called to validate input before we save.
        Dim allAnswered As Boolean
        ' SelectedIndex > -1 means an item from the list is chosen, so text typed into an answer
        ' box without a selection does not count as an answer.
        If (CBanswer1.SelectedIndex > -1 And CBanswer2.SelectedIndex > -1 And CBanswer3.SelectedIndex > -1 And CBanswer4.SelectedIndex > -1 And CBanswer5.SelectedIndex > -1 And
            CBanswer6.SelectedIndex > -1 And CBanswer7.SelectedIndex > -1 And CBanswer8.SelectedIndex > -1 And CBanswer9.SelectedIndex > -1 And CBanswer10.SelectedIndex > -1 And
            CBanswer11.SelectedIndex > -1 And CBanswer12.SelectedIndex > -1 And CBanswer14.SelectedIndex > -1) _
            Then
            'check if everything is filled in
            allAnswered = True
        End If
        Dim lineComplete As Boolean
        ' The line is complete when a line type is chosen, the from line is exactly 14 characters,
        ' and the carrier is either picked from the list or typed as anything other than the
        ' prompt text. A 13-character from line fails whatever the carrier is.
        If (rbtLandLine.Checked = True Or rbtMobileLine.Checked = True) And txtFromLine.Text.Length = 14 And (cmbCarrier.SelectedIndex > -1 _
            Or cmbCarrier.Text <> "Select or type carrier") Then
            lineComplete = True
        End If

        If allAnswered = True And lineComplete = True Then
            Return True
        Else
        End If
    End Function

    Private Sub CBanswer1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBanswer1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' After a Yes, only the answer boxes are reset; line details, comments and dates stay. If
    ''' CBanswer11 had a selection, setting it to -1 raises its handler, which hides txtLivePerson.
    ''' </summary>
    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Dim response As DialogResult = MessageBox.Show("Confirm clear?", "Clear", MessageBoxButtons.YesNo)

        If response = DialogResult.Yes Then
            CBanswer1.SelectedIndex = -1
            CBanswer2.SelectedIndex = -1
            CBanswer3.SelectedIndex = -1
            CBanswer4.SelectedIndex = -1
            CBanswer5.SelectedIndex = -1
            CBanswer6.SelectedIndex = -1
            CBanswer7.SelectedIndex = -1
            CBanswer8.SelectedIndex = -1
            CBanswer9.SelectedIndex = -1
            CBanswer10.SelectedIndex = -1
            CBanswer11.SelectedIndex = -1
            CBanswer12.SelectedIndex = -1
            CBanswer14.SelectedIndex = -1

        Else

        End If

    End Sub

    ''' <summary>
    ''' The menu item and btnOpen share openFile. sender and e are only passed on to the load
    ''' handler.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenToolStripMenuItem.Click
        openFile(sender, e)
    End Sub

    Private Sub BtnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        'Call the read function
        openFile(sender, e)

    End Sub

    'create a function where it can be called when using the menu strip item or open
    Private Sub openFile(sender As Object, e As EventArgs)
        ' Any failure in the dialog, loading, parsing or filling of fields ends in this one Catch.
        ' Because the controls are rebuilt before openXml runs, an error inside openXml leaves a
        ' fresh, partly filled form.
        Try
            'create variable to hold xml document
            Dim xmlDoc As XmlDataDocument

            'create a stream to read the file
            Dim fs As System.IO.FileStream

            OpenFileDialog1.Title = "Please select a XML file"
            OpenFileDialog1.InitialDirectory = "Desktop"
            OpenFileDialog1.Filter = "Tests|*.xml"
            If (OpenFileDialog1.ShowDialog() = DialogResult.OK) Then
                'Assign the new xml document
                xmlDoc = New XmlDataDocument()
                ' With no resolver, Load does not fetch external resources such as DTDs that the
                ' file refers to.
                xmlDoc.XmlResolver = Nothing
                'Read the xml document
                fs = New System.IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                Using fs
                    xmlDoc.Load(fs)
                    fs.Close()
                End Using
                ' Each old control is disposed, the collection is cleared, and InitializeComponent
                ' then builds a fresh set, so values from a previous test do not carry over.
                ' ToArray takes a copy first, because disposing a child control removes it from
                ' Controls during the loop.
                For Each removed As Control In Me.Controls.Cast(Of Control).ToArray()
                    removed.Dispose()
                Next
                'call the read method
                Me.Controls.Clear()
                InitializeComponent()
                ' Load is not raised for the rebuilt controls, so the handler is called directly
                ' to reset the pickers and focus before the file's values are applied.
                Globalfrm_Load(sender, e)
                openXml(xmlDoc)

            End If

        Catch ex As Exception
            MessageBox.Show("Could not open file")
        End Try
    End Sub

    ''' <summary>
    ''' Hiding the box does not clear its text, so saveFile and the report still include whatever it
    ''' holds.
    ''' </summary>
    Private Sub CBanswer11_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBanswer11.SelectedIndexChanged
        If CBanswer11.SelectedItem = "YES" Then
            txtLivePerson.Visible = True
        Else

            txtLivePerson.Visible = False
        End If
    End Sub
    Sub saveFile()
        ' The save dialog only opens after validation passes. Errors while writing are shown as
        ' "Save failed."
        Try
            'first change answers to yes/no
            If validation() Then
                'check if landline/mobile radio button is selected
                Dim lineFromType As String
                ' The stored text must match the value openXml compares against, so that a reload
                ' selects the same radio button.
                If rbtLandLine.Checked = True Then
                    lineFromType = "Testing Landline"
                Else
                    lineFromType = "Testing Mobile"
                End If
                'Create filters for file. Set it only to xml documents.
                SaveFileDialog1.Filter = "XML-File | *.xml"
                If (SaveFileDialog1.ShowDialog() = DialogResult.OK) Then
                    Dim xmlSettings As New XmlWriterSettings With {.Indent = True}
                    ' XmlWriter.Create opens the chosen path for writing, creating or replacing
                    ' the file. Indent puts each element on its own line.
                    Dim writer As XmlWriter = XmlWriter.Create(SaveFileDialog1.FileName, xmlSettings)
                    Dim AnswersList() As ComboBox = {CBanswer1, CBanswer2, CBanswer3, CBanswer4, CBanswer5, CBanswer6, CBanswer7, CBanswer8,
                        CBanswer9, CBanswer10, CBanswer11, CBanswer12, CBanswer14}
                    'Create XML, root node and add a sub node as description.
                    With writer
                        'up top
                        .WriteStartDocument()
                        'open Test Node
                        .WriteStartElement("Test")
                        .WriteStartElement("From_Mobile_Or_land")
                        .WriteString(lineFromType)
                        'close Line node
                        .WriteEndElement()
                        .WriteStartElement("From_Line")
                        .WriteString(txtFromLine.Text)
                        'close Line node
                        .WriteEndElement()
                        .WriteStartElement("Line_Carrier")
                        .WriteString(cmbCarrier.Text)
                        'close Carrier node
                        .WriteEndElement()
                        .WriteStartElement("Test_Date")
                        ' Test_Date uses the current culture's default date-time text, while
                        ' Local_Time below uses an invariant month-first date, so the two can look
                        ' different for the same day.
                        .WriteString(DateTimePicker1.Value.Date.ToString)
                        'close Line node
                        .WriteEndElement()
                        .WriteStartElement("Local_Time")
                        ' Local_Time joins the date from picker 1, as MM/dd/yyyy, to the time of
                        ' day from picker 2, written as TimeSpan text of hours, minutes and
                        ' seconds with a fraction when there is one. openXml parses this with the
                        ' invariant culture.
                        .WriteString(DateTimePicker1.Value.Date.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & " " & DateTimePicker2.Value.TimeOfDay.ToString)
                        .WriteEndElement()
                        .WriteStartElement("Number_To_Call")
                        .WriteString(txtTelephoneNumber.Text)
                        'close Line node
                        .WriteEndElement()
                        .WriteStartElement("Time_To_Make_Call")
                        .WriteString(txtTimeToMake.Text)
                        'close Line node
                        .WriteEndElement()
                        .WriteStartElement("What_Happened_During_Call")
                        .WriteString(txtComments.Text)
                        'close Line node
                        .WriteEndElement()
                        .WriteStartElement("Did_Live_Person_Answered")
                        ' The live-person text is written exactly as shown, which can be the
                        ' prompt text, and openXml loads it back unchanged.
                        .WriteString(txtLivePerson.Text)
                        'close Line node
                        .WriteEndElement()
                        ' j follows the same numbering as k in openXml, skipping 13, so element
                        ' names line up on reload.
                        Dim j = 1
                        For Each i In AnswersList
                            .WriteStartElement("Cbanswer" & j.ToString)
                            ' SelectedItem is not Nothing here, because validation passed only
                            ' when every box had a selection.
                            .WriteString(i.SelectedItem.ToString)
                            .WriteEndElement()
                            If j = 12 Then
                                j = j + 1
                            End If
                            j = j + 1
                        Next
                        'close Test Node
                        .WriteEndElement()
                        ' Close finishes the document and releases the file. The success message
                        ' appears only after that.
                        .Close()
                        MessageBox.Show("Save successfull!")
                    End With
                End If
            Else
                MessageBox.Show("Please answer all questions.")
            End If
        Catch ex As Exception
            MessageBox.Show("Save failed.")
        End Try


    End Sub

    ''' <summary>
    ''' The box is cleared only when it holds exactly the prompt text, so a click never erases text
    ''' the tester typed.
    ''' </summary>
    Sub RemoveText()
        If txtLivePerson.Text = "If so, what did they say?" Then
            txtLivePerson.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' The prompt comes back when the box is left empty or holding only whitespace.
    ''' </summary>
    Sub AddText()
        If String.IsNullOrWhiteSpace(txtLivePerson.Text) Then
            txtLivePerson.Text = "If so, what did they say?"

        End If

    End Sub

    Private Sub TxtLivePerson_MouseClick(sender As Object, e As MouseEventArgs) Handles txtLivePerson.MouseClick
        'call the removeText function
        RemoveText()
    End Sub

    Private Sub TxtLivePerson_Leave(sender As Object, e As EventArgs) Handles txtLivePerson.Leave
        'call the addText function
        AddText()
    End Sub

    ''' <summary>
    ''' The controls are rebuilt the same way as in openFile, but the load handler is not called, so
    ''' the pickers are not set to the current time here.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        'Call the clear method
        For Each removed As Control In Me.Controls.Cast(Of Control).ToArray()
            removed.Dispose()
        Next
        Me.Controls.Clear()
        InitializeComponent()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        'Call to save file function
        saveFile()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        'Close the app
        Me.Close()
    End Sub

    Private Sub ViewHelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewHelpToolStripMenuItem.Click
        'show the steps of a test
        MessageBox.Show("1. Load the assigned test with Load Test." & vbCrLf &
                        "2. Make the call to the number to call, in the time to make call." & vbCrLf &
                        "3. Answer every question YES or NO." & vbCrLf &
                        "4. Save the results with Save File." & vbCrLf &
                        "5. Generate the report with Generate PDF Report.", "Help")
    End Sub

    ''' <summary>
    ''' The report runs the same validation as saving. The prompt text is removed from the visible
    ''' box so it does not reach the report. The line type labels here ("Landline" and "Mobile")
    ''' differ from the ones saveFile stores.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Try
            Dim lineFromType As String
            'Make sure all fields are filled before generating a report.
            If validation() = True Then
                'remove livePerson placeholder text (if it is present)
                If txtLivePerson.Text = "If so, what did they say?" Then
                    txtLivePerson.Text = ""
                End If
                'Set the test type
                If rbtLandLine.Checked = True Then
                    lineFromType = "Landline"
                End If
                If rbtMobileLine.Checked = True Then
                    lineFromType = "Mobile"
                End If

                'Create a dataset so we can populate it with the data from the form.
                Dim outgoingDataSet As New DataSet()

                'create our first table
                Dim outgoingDataTable As New DataSet1.DataTable1DataTable
                ' The Rows.Add arguments must follow the column order of the typed DataTable1. The
                ' date uses MM/dd/yyyy with no culture given, so the separator follows the current
                ' culture. The time is 12-hour hh:mm with an AM/PM marker.
                outgoingDataTable.Rows.Add(cmbCarrier.Text, DateTimePicker1.Value.ToString("MM/dd/yyyy"), txtTelephoneNumber.Text,
                                           DateTimePicker2.Value.ToString("hh':'mm tt"), lineFromType, txtTimeToMake.Text, txtComments.Text,
                                           lblCountry.Text, txtFromLine.Text)


                Dim outgoingQuestionsDatatable As New DataSet1.DataTable2DataTable
                outgoingQuestionsDatatable.Rows.Add(lblQ1.Text, CBanswer1.Text)
                outgoingQuestionsDatatable.Rows.Add(lblQ2.Text, CBanswer2.Text)
                outgoingQuestionsDatatable.Rows.Add(lblQ3.Text, CBanswer3.Text)
                outgoingQuestionsDatatable.Rows.Add(lblQ4.Text, CBanswer4.Text)
                outgoingQuestionsDatatable.Rows.Add(lblq5.Text, CBanswer5.Text)
                outgoingQuestionsDatatable.Rows.Add(lblq6.Text, CBanswer6.Text)
                outgoingQuestionsDatatable.Rows.Add(lblq7.Text, CBanswer7.Text)
                outgoingQuestionsDatatable.Rows.Add(lblq8.Text, CBanswer8.Text)
                outgoingQuestionsDatatable.Rows.Add(lblq9.Text, CBanswer9.Text)
                outgoingQuestionsDatatable.Rows.Add(lblq10.Text, CBanswer10.Text)
                ' Only question 11 passes a third value, the live-person text. The other rows
                ' leave that column empty.
                outgoingQuestionsDatatable.Rows.Add(lblq11.Text, CBanswer11.Text, txtLivePerson.Text)
                outgoingQuestionsDatatable.Rows.Add(lblq12.Text, CBanswer12.Text)
                outgoingQuestionsDatatable.Rows.Add(lblq14.Text, CBanswer14.Text)

                ' Both tables go into one DataSet so the viewer receives them in a single call.
                ' The viewer is shown first and then given the data.
                outgoingDataSet.Tables.Add(outgoingDataTable)
                outgoingDataSet.Tables.Add(outgoingQuestionsDatatable)

                'call the viewer form and pass in the dataset
                RPTViewer.Show()
                RPTViewer.loadRpt(outgoingDataSet)

            Else
                MessageBox.Show("Please complete all questions.")

            End If

        Catch ex As Exception
            MessageBox.Show("Failed to generate the report.")
        End Try


    End Sub

    ''' <summary>
    ''' The loop runs on the UI context for as long as the form lives. Each Await frees the form for
    ''' one second, so the label toggles every second and completes a blink every two. Because
    ''' lblInstructions1 is read again on each pass, the loop follows the new label after the
    ''' controls are rebuilt.
    ''' </summary>
    Private Async Sub Flash()

        While True
            Await Task.Delay(1000)
            lblInstructions1.Visible = Not lblInstructions1.Visible
        End While
    End Sub

    ''' <summary>
    ''' End stops the program at once, without the form closing normally the way Me.Close does from
    ''' the Exit menu.
    ''' </summary>
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        End
    End Sub
End Class
