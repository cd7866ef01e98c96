''' <summary>
''' The typed dataset that the report is built from: DataTable1 holds the details of the call and
''' DataTable2 each question with its answer.
''' </summary>
Public Class DataSet1
    Inherits DataSet

    Public Class DataTable1DataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DataTable1")
            'the columns follow the order in which Button1_Click adds the form's values
            For Each column In {"Carrier", "TestDate", "NumberToCall", "LocalTime", "LineType", "TimeToMakeCall", "Comments", "Country", "FromLine"}
                Columns.Add(column)
            Next
        End Sub
    End Class

    Public Class DataTable2DataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("DataTable2")
            'only question 11 fills LivePerson, with what the live person said
            For Each column In {"Question", "Answer", "LivePerson"}
                Columns.Add(column)
            Next
        End Sub
    End Class
End Class
