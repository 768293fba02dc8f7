Imports MySqlConnector
Imports WindowsApplication2
Imports Xunit

Public Class Form1Tests

    ''' <summary>
    ''' Showing the form is what creates the combo box and runs its fill from the business object;
    ''' each caller disposes the form.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    Private Shared Function Query(ByVal sql As String, Optional ByVal value As Object = Nothing) As DataTable
        Dim table As New DataTable
        Using adapter As New MySqlDataAdapter(sql, ConfigurationManager.ConnectionStrings("Database").ConnectionString)
            adapter.SelectCommand.Parameters.AddWithValue("@value", value)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    <Fact>
    Public Sub Button1DropsTheListDown()
        Using form = Shown()
            form.Button1.PerformClick()
            Assert.True(form.ComboBox1.DroppedDown)
        End Using
    End Sub

    <Fact>
    Public Sub ListsEachCustomerAsLastFirstWithItsKeyAndCity()
        ' Rows come in cust_pk order, like FillTop100, so row i matches item i; the count check
        ' holds only while the table has at most 100 customers.
        Dim customers = Query("SELECT * FROM Customers ORDER BY cust_pk")
        Using form = Shown()
            Dim combo = form.ComboBox1
            Assert.Equal(customers.Rows.Count, combo.Items.Count)
            For i = 0 To customers.Rows.Count - 1
                Dim customer = customers.Rows(i)
                combo.SelectedIndex = i
                Assert.Equal(customer("cust_LastName") & ", " & customer("cust_FirstName"), combo.Text)
                Assert.Equal(customer("cust_pk"), combo.SelectedValue)
                ' The city follows a '|', which the owner-drawn list splits into its second
                ' column.
                Assert.Equal(combo.Text & "|" & customer("cust_City"), combo.Items(i)("DropDown"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ListsTheFirst100CustomersOfMore()
        ' Adds 101 rows, one per number 1 to 101, so the list must stop at the LIMIT of 100; the
        ' city "Test" marks them for deletion.
        Query("INSERT INTO Customers (cust_FirstName, cust_LastName, cust_City) SELECT seq, seq, @value FROM seq_1_to_101", "Test")
        Try
            Using form = Shown()
                Assert.Equal(100, form.ComboBox1.Items.Count)
            End Using
        Finally
            ' Runs even when the assertion fails, so the added rows never reach the test that
            ' compares every customer.
            Query("DELETE FROM Customers WHERE cust_City = @value", "Test")
        End Try
    End Sub
End Class
