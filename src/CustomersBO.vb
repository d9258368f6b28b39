''' <summary>
''' Business object whose FillAllRecords queries every column of every Customers row.
''' </summary>
Public Class CustomersBO
    Inherits MicroFour.StrataFrame.Business.BusinessLayer

    Public Sub FillAllRecords()
        Me.FillDataTable("SELECT * FROM Customers")
    End Sub
End Class
