' Stand-in for the business object base of the MicroFour.StrataFrame library: only what TestGridView calls.
Namespace Business

   ''' <summary>
   ''' Holds the rows that a SQL statement loads from MariaDB, and the current one of them.
   ''' </summary>
   Public Class BusinessLayer
      Inherits Component

      Public Event Navigated(ByVal e As NavigatedEventArgs)

      Private _currentRowIndex As Integer = -1

      Public Sub New(ByVal container As IContainer)
         container.Add(Me)
      End Sub

      Public Property ParentContainer As ContainerControl
      Public Property SynchronizingObject As ISynchronizeInvoke
      Public ReadOnly Property CurrentDataTable As New DataTable()

      ''' <summary>
      ''' The 0-based index of the current row; -1 when there are no rows.
      ''' </summary>
      Public ReadOnly Property CurrentRowIndex As Integer
         Get
            Return _currentRowIndex
         End Get
      End Property

      ''' <summary>
      ''' Replaces the rows with those that the SQL returns, through the connection string "Default" of the program's settings.
      ''' Filling is not a navigation: the first row becomes current without raising Navigated.
      ''' </summary>
      Protected Sub FillDataTable(ByVal sql As String)
         Dim rows As New DataTable()
         Using adapter As New MySqlDataAdapter(sql, ConfigurationManager.ConnectionStrings("Default").ConnectionString)
            adapter.Fill(rows)
         End Using
         _currentRowIndex = If(rows.Rows.Count > 0, 0, -1)
         CurrentDataTable.Clear()
         CurrentDataTable.Merge(rows)
      End Sub

      Public Sub MoveFirst()
         MoveAbsolute(0)
      End Sub

      Public Sub MovePrevious()
         MoveAbsolute(_currentRowIndex - 1)
      End Sub

      Public Sub MoveNext()
         MoveAbsolute(_currentRowIndex + 1)
      End Sub

      Public Sub MoveLast()
         MoveAbsolute(CurrentDataTable.Rows.Count - 1)
      End Sub

      ''' <summary>
      ''' Makes the given row current and raises Navigated; a row past either end, or the current one, leaves all as it is.
      ''' </summary>
      Public Sub MoveAbsolute(ByVal index As Integer)
         If index < 0 OrElse index >= CurrentDataTable.Rows.Count OrElse index = _currentRowIndex Then Return
         _currentRowIndex = index
         RaiseEvent Navigated(New NavigatedEventArgs())
      End Sub
   End Class

   ''' <summary>
   ''' The argument of the Navigated event.
   ''' </summary>
   Public Class NavigatedEventArgs
      Inherits EventArgs
   End Class

End Namespace
