''' <summary>
''' The business object of the Customers table.
''' </summary>
Public Class CustomersBO
   Inherits BusinessLayer

   Public Sub New(ByVal container As IContainer)
      MyBase.New(container)
   End Sub

   ''' <summary>
   ''' Loads the first 100 customers.
   ''' </summary>
   Public Sub FillTop100()
      FillDataTable("SELECT * FROM Customers ORDER BY cust_pk LIMIT 100")
   End Sub
End Class
