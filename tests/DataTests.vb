''' <summary>The typed datasets and the table adapters under the three screens.</summary>
Public Class DataTests
    ''' <summary>
    ''' Adds one fully filled catch row, byte arrays included, to the given dataset and returns it.
    ''' </summary>
    Private Shared Function NewCatch(ByVal catches As CarpAnglerDataSet) As CarpAnglerDataSet.CarpAnglerTableRow
        Return catches.CarpAnglerTable.AddCarpAnglerTableRow(New Date(2026, 6, 1, 5, 30, 0), "05:30", "Common Carp", "Mirror", "68lb", {1, 2}, "Boilie", "Fishmeal", "12", "14", "1012", "Misty",
            "Pit", "Gravel", "Carp", "http://localhost/pit", {3}, "31lb", "Yes", "No", "Dawn bite", "Hair rig", "Short hook link", {4}, {5})
    End Function

    <Fact>
    Public Sub RigDataSetAndCarpAnglerDataSetHoldTheirRows()
        Dim rigs As New RigDataSet()
        Dim rig As RigDataSet.RigTableRow = rigs.RigTable.AddRigTableRow("Hair rig", "Bait on a hair")
        ' The first row gets the seed, -1.
        Assert.Equal(-1L, rig.RecordNumber)
        Assert.Equal("Bait on a hair", rigs.RigTable(0).description)

        Dim catches As New CarpAnglerDataSet()
        NewCatch(catches)
        ' The second row added to the same table steps down to -2.
        Assert.Equal(-2L, NewCatch(catches).RecordNumber)
        Assert.Equal("Common Carp", catches.CarpAnglerTable(1).Species)
    End Sub

    <Fact>
    Public Sub ACatchRecordKeepsEveryColumnInTheDatabaseAndGetsItsOwnNumber()
        UseNewDatabase()
        Dim catches As New CarpAnglerDataSet()
        Dim caught As CarpAnglerDataSet.CarpAnglerTableRow = NewCatch(catches)
        Dim adapter As New CarpAnglerDataSetTableAdapters.CarpAnglerTableTableAdapter()
        Dim manager As New CarpAnglerDataSetTableAdapters.TableAdapterManager() With {.CarpAnglerTableTableAdapter = adapter}
        manager.UpdateAll(catches)
        ' The number the insert returned has replaced -1 in the same row object.
        Assert.Equal(1L, caught.RecordNumber)

        Dim read As New CarpAnglerDataSet()
        adapter.Fill(read.CarpAnglerTable)
        ' Filling twice still leaves one row, since each Fill clears the table first.
        adapter.Fill(read.CarpAnglerTable)
        Assert.Equal(1, read.CarpAnglerTable.Count)
        ' Every column, pictures and key included, reads back as it was written.
        Assert.Equal(caught.ItemArray, read.CarpAnglerTable(0).ItemArray)
    End Sub
End Class
