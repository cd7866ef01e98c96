''' <summary>
''' Runs the program's startup through My.Application.Run and checks that the test form opens with
''' both pickers set to the moment of starting.
''' </summary>
Public Class StartTests

    <Fact>
    Sub TheProgramOpensTheTestFormWithBothPickersAtNow()
        UI.Run(Sub()
                   Dim main As globalfrm = Nothing
                   Dim timer As New Timer With {.Interval = 200}
                   ' Run blocks until the main form closes, so a timer on the same thread grabs
                   ' the form and closes it to end the run.
                   AddHandler timer.Tick, Sub()
                                              timer.Stop()
                                              main = Application.OpenForms.OfType(Of globalfrm)().Single()
                                              main.Close()
                                          End Sub
                   timer.Start()
                   Dim before = DateTime.Now
                   Global.CalmeTro.My.MyProject.Application.Run(New String() {})
                   Assert.NotNull(main)
                   Assert.InRange(main.DateTimePicker1.Value, before, DateTime.Now)
                   Assert.InRange(main.DateTimePicker2.Value, before, DateTime.Now)
               End Sub)
    End Sub
End Class
