''' <summary>
''' The Location database screen's typed dataset: the LocationTable and the columns that FrmLocation binds.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Public Class LocationDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Created with the dataset; the constructor adds this same instance to Tables, so Fill and the
    ''' bindings use one table.
    ''' </summary>
    Public ReadOnly Property LocationTable As LocationTableDataTable = New LocationTableDataTable()

    Public Sub New()
        Me.DataSetName = "LocationDataSet"
        Me.Tables.Add(Me.LocationTable)
    End Sub

    Public Class LocationTableDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("LocationTable")
            ' RecordNumber comes first as the key, counting -1, -2 downward for rows not yet
            ' saved.
            SqliteTableAdapter.AddRecordNumber(Me)
            Me.Columns.Add("Name", GetType(String)).MaxLength = 400
            Me.Columns.Add("Description", GetType(String)).MaxLength = 800
            Me.Columns.Add("Stocking", GetType(String)).MaxLength = 300
            Me.Columns.Add("Url", GetType(String)).MaxLength = 400
            ' Picture bytes; DBNull where a location has no picture.
            Me.Columns.Add("Image1", GetType(Byte()))
        End Sub
    End Class
End Class
