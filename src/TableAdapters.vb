''' <summary>
''' The SQL work of the three table adapters, in one piece: Fill reads a table of CarpAngler.db into its
''' DataTable; Update writes the table's inserts, then updates, then deletes, with parameters, and gives each
''' inserted row the RecordNumber that SQLite chose for it.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Public MustInherit Class SqliteTableAdapter
    Inherits System.ComponentModel.Component

    ' The one connection string. |DataDirectory| is the program's folder unless the AppDomain's
    ' "DataDirectory" is set.
    Friend Const ConnectionString As String = "Data Source=|DataDirectory|/CarpAngler.db"

    ''' <summary>
    ''' Spliced as it stands into every SQL statement this adapter builds.
    ''' </summary>
    Private ReadOnly tableName As String

    ''' <summary>
    ''' True by default, so Fill empties the DataTable first and then holds only what the database
    ''' returned.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    Protected Sub New(ByVal tableName As String)
        Me.tableName = tableName
    End Sub

    ''' <summary>The RecordNumber key of the typed datasets: a Long counting down from -1 until the database gives the real one.</summary>
    Friend Shared Sub AddRecordNumber(ByVal table As DataTable)
        ' Seed -1 and step -1 give unsaved rows -1, -2, -3, apart from the numbers SQLite assigns
        ' from 1 upward; ReadOnly keeps bound controls from editing the key.
        Dim column As DataColumn = table.Columns.Add("RecordNumber", GetType(Long))
        column.AutoIncrement = True
        column.AutoIncrementSeed = -1
        column.AutoIncrementStep = -1
        column.ReadOnly = True
        ' As primary key it rejects a second row with the same number.
        table.PrimaryKey = New DataColumn() {column}
    End Sub

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        If Me.ClearBeforeFill Then dataTable.Clear()
        ' The adapter opens and closes its own connection from the string, and every column of the
        ' table is read.
        Using adapter As New SqliteDataAdapter("SELECT * FROM " & Me.tableName, ConnectionString)
            Return adapter.Fill(dataTable)
        End Using
    End Function

    Public Function Update(ByVal dataTable As DataTable) As Integer
        Dim names As New List(Of String)
        For Each column As DataColumn In dataTable.Columns
            ' RecordNumber is left out because SQLite chooses it on insert, and updates and
            ' deletes only match on it.
            If column.ColumnName <> "RecordNumber" Then names.Add(column.ColumnName)
        Next
        Dim quoted As String() = names.ConvertAll(Function(name) """" & name & """").ToArray()
        Dim values As String() = names.ConvertAll(Function(name) "@" & name).ToArray()
        Dim assignments As String() = names.ConvertAll(Function(name) """" & name & """ = @" & name).ToArray()
        Using connection As New SqliteConnection(ConnectionString), adapter As New SqliteDataAdapter()
            ' The SELECT after the insert returns the new row's number, which holds only while
            ' RecordNumber is the table's rowid.
            adapter.InsertCommand = Me.Command(connection, names, "INSERT INTO " & Me.tableName & " (" & String.Join(", ", quoted) &
                ") VALUES (" & String.Join(", ", values) & "); SELECT RecordNumber FROM " & Me.tableName & " WHERE RecordNumber = last_insert_rowid()")
            ' Copies that returned RecordNumber into the DataRow, so a row saved as -1 comes back
            ' as, say, 1.
            adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            adapter.UpdateCommand = Me.Command(connection, names, "UPDATE " & Me.tableName & " SET " & String.Join(", ", assignments) &
                " WHERE RecordNumber = @RecordNumber")
            ' Only the key parameter, since a deleted row has no current values to send.
            adapter.DeleteCommand = Me.Command(connection, New List(Of String), "DELETE FROM " & Me.tableName & " WHERE RecordNumber = @RecordNumber")
            Dim count As Integer = 0
            ' Added, then ModifiedCurrent, then Deleted, each pass a separate Update on the rows
            ' Select finds in that state; each row that succeeds has its changes accepted, so an
            ' inserted row is not sent again as modified. An update or delete that changes no row
            ' makes the adapter throw DBConcurrencyException, which ends the loop.
            For Each state As DataViewRowState In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                count += adapter.Update(dataTable.Select("", "", state))
            Next
            Return count
        End Using
    End Function

    Private Function Command(ByVal connection As SqliteConnection, ByVal names As List(Of String), ByVal sql As String) As SqliteCommand
        Dim result As New SqliteCommand(sql, connection)
        For Each name As String In names
            result.Parameters.Add(New SqliteParameter("@" & name) With {.SourceColumn = name})
        Next
        ' The row is found by the key it was read with.
        result.Parameters.Add(New SqliteParameter("@RecordNumber") With {.SourceColumn = "RecordNumber", .SourceVersion = DataRowVersion.Original})
        Return result
    End Function
End Class

''' <summary>What the three TableAdapterManagers share: the settings that the form designers give them.</summary>
<System.ComponentModel.DesignerCategory("code")>
Public MustInherit Class SqliteTableAdapterManager
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' The single order, the one Update already follows.
    ''' </summary>
    Public Enum UpdateOrderOption
        InsertUpdateDelete = 0
    End Enum

    ''' <summary>
    ''' Only held; neither Update nor UpdateAll reads this or UpdateOrder.
    ''' </summary>
    Public Property BackupDataSetBeforeUpdate As Boolean

    Public Property UpdateOrder As UpdateOrderOption
End Class

Namespace FishDataSetTableAdapters
    Public Class FishTableTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            ' Fixes the table name that all of this adapter's SQL uses.
            MyBase.New("FishTable")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager

        Public Property FishTableTableAdapter As FishTableTableAdapter

        ''' <summary>
        ''' FishTableTableAdapter must be set first; the result is Update's count for the one table.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As FishDataSet) As Integer
            Return Me.FishTableTableAdapter.Update(dataSet.FishTable)
        End Function
    End Class
End Namespace

Namespace LocationDataSetTableAdapters
    Public Class LocationTableTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("LocationTable")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager

        Public Property LocationTableTableAdapter As LocationTableTableAdapter

        Public Function UpdateAll(ByVal dataSet As LocationDataSet) As Integer
            Return Me.LocationTableTableAdapter.Update(dataSet.LocationTable)
        End Function
    End Class
End Namespace

Namespace CarpAnglerDataSetTableAdapters
    Public Class CarpAnglerTableTableAdapter
        Inherits SqliteTableAdapter

        Public Sub New()
            MyBase.New("CarpAnglerTable")
        End Sub
    End Class

    Public Class TableAdapterManager
        Inherits SqliteTableAdapterManager

        Public Property CarpAnglerTableTableAdapter As CarpAnglerTableTableAdapter

        ''' <summary>
        ''' As for the other managers, the adapter property must be set before this runs.
        ''' </summary>
        Public Function UpdateAll(ByVal dataSet As CarpAnglerDataSet) As Integer
            Return Me.CarpAnglerTableTableAdapter.Update(dataSet.CarpAnglerTable)
        End Function
    End Class
End Namespace
