''' <summary>
''' The Fish database screen's typed dataset: the FishTable and the columns that FrmFish binds.
''' </summary>
<System.ComponentModel.DesignerCategory("code")>
Public Class FishDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Created with the dataset; the constructor then adds this same instance to Tables, so Fill
    ''' and the bindings share it.
    ''' </summary>
    Public ReadOnly Property FishTable As FishTableDataTable = New FishTableDataTable()

    Public Sub New()
        Me.DataSetName = "FishDataSet"
        Me.Tables.Add(Me.FishTable)
    End Sub

    Public Class FishTableDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("FishTable")
            ' Added first as the key: new rows get -1, -2 and so on until a save brings back the
            ' database's number.
            SqliteTableAdapter.AddRecordNumber(Me)
            Me.Columns.Add("Species", GetType(String)).MaxLength = 100
            Me.Columns.Add("Description", GetType(String)).MaxLength = 800
            Me.Columns.Add("BritishRecord", GetType(String)).MaxLength = 100
            ' Holds the picture's bytes; a record without a picture keeps DBNull here.
            Me.Columns.Add("Image", GetType(Byte()))
        End Sub
    End Class
End Class
