' The program's business object over the Customers table.
Public Class CustomersBO
    Inherits MicroFour.StrataFrame.UI.BusinessObject

    Public Sub FillTop100()
        Me.FillDataTable("SELECT * FROM Customers ORDER BY cust_pk LIMIT 100")
    End Sub
End Class
