Public Class RPTViewer

    'hand the two tables of the form's dataset to Report1 and show it
    Public Sub loadRpt(ByVal ds As DataSet)
        'drop the data of an earlier report
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", ds.Tables(0)))
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet2", ds.Tables(1)))
        ReportViewer1.RefreshReport()
    End Sub
End Class
