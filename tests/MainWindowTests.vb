''' <summary>The main window: the start, the catch records, and the two database screens that it opens.</summary>
Public Class MainWindowTests
    <Fact>
    Public Sub TheProgramStartsOnTheMainWindowWithTheCurrentCatchRecord()
        Dim main As Form1 = StartWithNewDatabase()
        main.BindingNavigatorAddNewItem.PerformClick()
        main.TextBox8.Text = "Mirror Carp"
        main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick()
        main.Dispose()

        Dim shown As String = Nothing
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                If Not Windows.Form1.Visible Then Return
                timer.Stop()
                shown = Windows.Form1.TextBox8.Text
                Windows.Form1.Close()
            End Sub
        timer.Start()
        Carp_Angler.My.MyApplication.Main(New String() {})
        timer.Dispose()
        Assert.Equal("Mirror Carp", shown)
    End Sub
End Class
