''' <summary>The main window: the start, the catch records, and the two database screens that it opens.</summary>
Public Class MainWindowTests
    <Fact>
    Public Sub TheProgramStartsOnTheMainWindowWithTheCurrentCatchRecord()
        Dim main As Form1 = StartWithNewDatabase()
        ' Leaves one saved catch record for the real start below.
        main.BindingNavigatorAddNewItem.PerformClick()
        main.TextBox8.Text = "Mirror Carp"
        main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick()
        main.Dispose()

        Dim shown As String = Nothing
        ' Polls every 100 ms because Main blocks until its window closes.
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' Waits for the main window that the program itself shows.
                If Not Windows.Form1.Visible Then Return
                timer.Stop()
                shown = Windows.Form1.TextBox8.Text
                ' Closing it lets Main return so the test can finish.
                Windows.Form1.Close()
            End Sub
        timer.Start()
        Carp_Angler.My.MyApplication.Main(New String() {})
        timer.Dispose()
        Assert.Equal("Mirror Carp", shown)
    End Sub

    <Fact>
    Public Sub CatchRecordsAreAddedEditedDeletedAndKeptAfterARestart()
        Dim main As Form1 = StartWithNewDatabase()
        main.BindingNavigatorAddNewItem.PerformClick()
        main.TextBox8.Text = "Tench"
        main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick()
        ' Edits the saved Tench, which goes out through the update pass.
        main.TextBox9.Text = "Caught at dawn"
        main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick()
        main.BindingNavigatorAddNewItem.PerformClick()
        main.TextBox8.Text = "Bream"
        main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick()

        main = Restart()
        ' Both records were kept, Tench first with its edit.
        Assert.Equal(2, main.CarpAnglerTableBindingSource.Count)
        Assert.Equal("Tench", main.TextBox8.Text)
        Assert.Equal("Caught at dawn", main.TextBox9.Text)
        main.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Bream", main.TextBox8.Text)
        ' Bream is current after the move, so it is the one deleted.
        main.BindingNavigatorDeleteItem.PerformClick()
        main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick()

        main = Restart()
        Assert.Equal(1, main.CarpAnglerTableBindingSource.Count)
        Assert.Equal("Tench", main.TextBox8.Text)
    End Sub

    <Fact>
    Public Sub SavingACatchThatAnotherUserDeletedSaysSo()
        Dim main As Form1 = StartWithNewDatabase()
        main.BindingNavigatorAddNewItem.PerformClick()
        main.TextBox8.Text = "Tench"
        main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick()
        ' Removes the catch from the database behind the form.
        DeleteAsAnotherUser(New CarpAnglerDataSetTableAdapters.CarpAnglerTableTableAdapter())
        main.TextBox8.Text = "Bream"
        ' The save's update finds no row, and Form1's catch shows the one conflict message.
        Assert.Equal({Conflict}, Answering(Sub() main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick(), AddressOf Ok))
    End Sub

    <Fact>
    Public Sub TheMainWindowOpensTheFishDatabaseScreen()
        StartWithNewDatabase()
        Assert.True(OpenFish().Visible)
    End Sub

    <Fact>
    Public Sub TheMainWindowOpensTheLocationDatabaseScreen()
        StartWithNewDatabase()
        Assert.True(OpenLocation().Visible)
    End Sub
End Class
