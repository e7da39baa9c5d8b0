''' <summary>
''' Form2 as the program builds it, over customers that each test puts in the table.
''' </summary>
Public Class Form2Tests

   ''' <summary>
   ''' Empties the Customers table, puts in the given number of customers and opens Form2 over them.
   ''' </summary>
   Private Shared Function OpenWith(ByVal count As Integer) As TestGridView.Form2
      ' Fills the table through the same "Default" connection string that FillDataTable reads, so
      ' the form loads exactly these rows, numbered from 1 in insert order.
      Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("Default").ConnectionString)
         connection.Open()
         Call New MySqlCommand("DELETE FROM Customers", connection).ExecuteNonQuery()
         Dim insert As New MySqlCommand("INSERT INTO Customers (cust_Company, cust_LastName) VALUES (@company, @lastName)", connection)
         For i = 1 To count
            ' One command is reused for every row, so its parameters are cleared each pass; with a
            ' count of 0 the loop never runs and the table stays empty.
            insert.Parameters.Clear()
            insert.Parameters.AddWithValue("@company", "Company " & i)
            insert.Parameters.AddWithValue("@lastName", "Customer " & i)
            insert.ExecuteNonQuery()
         Next
      End Using
      Dim form As New TestGridView.Form2()
      form.Show()
      ' Processes pending window messages so the shown form is ready before the test inspects it.
      Application.DoEvents()
      Return form
   End Function

   Private Shared Function CustomerRows(ByVal grid As DataGridView) As Integer
      ' Leaves out the grid's placeholder row for new entries, so only customer rows are counted.
      Return grid.Rows.Cast(Of DataGridViewRow)().Count(Function(row) Not row.IsNewRow)
   End Function

   <Fact>
   Public Sub GridListsTheCustomersOfTheTable()
      Using form = OpenWith(3)
         Dim grid = form.DataGridView1
         Assert.Equal(3, CustomerRows(grid))
         Assert.Equal("Company 1", grid.Rows(0).Cells(form.CustCompanyDataGridViewTextBoxColumn.Index).Value)
         Assert.Equal("Customer 3", grid.Rows(2).Cells(form.CustLastNameDataGridViewTextBoxColumn.Index).Value)
      End Using
   End Sub

   ''' <summary>
   ''' With 101 rows in the table, the LIMIT 100 of FillTop100 keeps 100; with 0 rows the grid stays
   ''' empty.
   ''' </summary>
   <Theory>
   <InlineData(0, 0)>
   <InlineData(101, 100)>
   Public Sub GridShowsAtMost100Customers(ByVal inTable As Integer, ByVal inGrid As Integer)
      Using form = OpenWith(inTable)
         Assert.Equal(inGrid, CustomerRows(form.DataGridView1))
      End Using
   End Sub

   <Fact>
   Public Sub ToolStripAndGridMoveTheCurrentRow()
      Using form = OpenWith(3)
         ' Filling made row 0 current, so Next moves to row 1, and the binding source's Navigated
         ' handler moves the grid there too.
         form.MaintenanceFormToolStrip1.Items("Next").PerformClick()
         Assert.Equal("1", form.lblRow.Text)
         Assert.Equal(1, form.DataGridView1.CurrentCell.RowIndex)
         ' Changing the grid's current cell changes the binding source's Position, whose override
         ' calls MoveAbsolute(2).
         form.DataGridView1.CurrentCell = form.DataGridView1.Rows(2).Cells(0)
         Assert.Equal("2", form.lblRow.Text)
      End Using
   End Sub

   <Fact>
   Public Sub MovesStopAtEitherEnd()
      Using form = OpenWith(3)
         Dim buttons = form.MaintenanceFormToolStrip1.Items
         Assert.Equal("Label1", form.lblRow.Text)
         ' Previous from row 0 asks for -1, which MoveAbsolute rejects without raising Navigated,
         ' so the label keeps its design text.
         buttons("Previous").PerformClick()
         Assert.Equal("Label1", form.lblRow.Text)
         Assert.Equal(0, form.DataGridView1.CurrentCell.RowIndex)
         buttons("Last").PerformClick()
         Assert.Equal("2", form.lblRow.Text)
         ' At row 2, Next asks for 3, which equals Rows.Count and is rejected.
         buttons("Next").PerformClick()
         Assert.Equal("2", form.lblRow.Text)
         Assert.Equal(2, form.DataGridView1.CurrentCell.RowIndex)
         buttons("First").PerformClick()
         Assert.Equal("0", form.lblRow.Text)
         Assert.Equal(0, form.DataGridView1.CurrentCell.RowIndex)
      End Using
   End Sub
End Class
