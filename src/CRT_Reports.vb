Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The typed reports: each prints the DataSet table handed to SetDataSource (Bill, Ledger or
''' LoadChart) on the report viewer.
''' </summary>
Public Class CRT_Bill
    Inherits ReportClass

    Public Overrides Property ResourceName As String = "CRT_Bill.rpt"
End Class

Public Class CRT_Ledger
    Inherits ReportClass

    Public Overrides Property ResourceName As String = "CRT_Ledger.rpt"
End Class

Public Class CRT_LoadChart
    Inherits ReportClass

    Public Overrides Property ResourceName As String = "CRT_LoadChart.rpt"
End Class
