''' <summary>The Fish database screen: its records, pictures, web search and copy to the current catch record.</summary>
Public Class FishScreenTests
    <Fact>
    Public Sub FishRecordsAreAddedEditedDeletedAndKeptAfterARestart()
        StartWithNewDatabase()
        Dim fish As FrmFish = OpenFish()
        ' The added record becomes current, so the typing that follows lands in it.
        fish.BindingNavigatorAddNewItem.PerformClick()
        fish.TextBox8.Text = "Common Carp"
        fish.TextBox9.Text = "Deep bodied"
        fish.TextBox12.Text = "68lb 1oz"
        ' Validate copies the three text boxes into the row before the insert pass runs.
        fish.FishTableBindingNavigatorSaveItem.PerformClick()
        fish.TextBox12.Text = "68lb 2oz"
        ' The same row now goes through the update pass, found by the number the insert returned.
        fish.FishTableBindingNavigatorSaveItem.PerformClick()
        fish.BindingNavigatorAddNewItem.PerformClick()
        fish.TextBox8.Text = "Roach"
        fish.FishTableBindingNavigatorSaveItem.PerformClick()
        ' Deletes Roach, the current record, locally; the save's delete pass then removes it from
        ' the database.
        fish.BindingNavigatorDeleteItem.PerformClick()
        fish.FishTableBindingNavigatorSaveItem.PerformClick()

        Restart()
        fish = OpenFish()
        ' Only Common Carp is left, with the edited weight.
        Assert.Equal(1, fish.FishTableBindingSource.Count)
        Assert.Equal("Common Carp", fish.TextBox8.Text)
        Assert.Equal("Deep bodied", fish.TextBox9.Text)
        Assert.Equal("68lb 2oz", fish.TextBox12.Text)
    End Sub

    <Fact>
    Public Sub SavingAFishThatAnotherUserDeletedSaysSo()
        StartWithNewDatabase()
        Dim fish As FrmFish = OpenFish()
        fish.BindingNavigatorAddNewItem.PerformClick()
        fish.TextBox8.Text = "Barbel"
        fish.FishTableBindingNavigatorSaveItem.PerformClick()
        ' Removes the record from the database behind the form, so its next update matches no row.
        DeleteAsAnotherUser(New FishDataSetTableAdapters.FishTableTableAdapter())
        fish.TextBox8.Text = "Bream"
        ' The update pass changes nothing, and the conflict message is shown once.
        Assert.Equal({Conflict}, Answering(Sub() fish.FishTableBindingNavigatorSaveItem.PerformClick(), AddressOf Ok))
        ' Copying to the catch record saves as well and meets the same conflict.
        Assert.Equal({Conflict}, Answering(Sub() fish.Button1.PerformClick(), AddressOf Ok))
    End Sub

    <Fact>
    Public Sub APictureFromAFileIsSavedWithTheFishAndShownAfterARestart()
        StartWithNewDatabase()
        Dim fish As FrmFish = OpenFish()
        fish.BindingNavigatorAddNewItem.PerformClick()
        fish.TextBox8.Text = "Tench"
        Dim said As List(Of String) = Answering(Sub() fish.Button3.PerformClick(), Choose(PictureFile(Color.Green)))
        Assert.Equal({"Carp Angler, attach image to record"}, said)
        fish.FishTableBindingNavigatorSaveItem.PerformClick()

        Restart()
        fish = OpenFish()
        ' The picture was stored as bytes and loads again; its middle pixel is still green.
        Assert.Equal(Color.Green.ToArgb(), MiddlePixel(fish.PictureBox2.Image).ToArgb())
    End Sub

    <Fact>
    Public Sub AFileThatIsNoPictureIsAnInvalidFileName()
        StartWithNewDatabase()
        Dim fish As FrmFish = OpenFish()
        Dim notAPicture As String = Path.GetTempFileName()
        File.WriteAllText(notAPicture, "no picture")
        ' A text file can't load as a picture, so the second message reports it and no image is
        ' set.
        Dim said As List(Of String) = Answering(Sub() fish.Button3.PerformClick(), Choose(notAPicture), AddressOf Ok)
        Assert.Equal("Invalid file name", said(1))
        Assert.Null(fish.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub PastingLeavesAnEmptyPictureEmptyAndAsksBeforeOverwritingOne()
        StartWithNewDatabase()
        Dim fish As FrmFish = OpenFish()
        ' Mono's clipboard carries text but no bitmaps.
        Clipboard.SetText("no picture")
        ' With no bitmap on the clipboard, pasting onto an empty picture says nothing and changes
        ' nothing.
        Assert.Empty(Answering(Sub() fish.Button5.PerformClick()))
        Assert.Null(fish.PictureBox2.Image)

        Dim picture As Image = Image.FromFile(PictureFile(Color.Red))
        fish.PictureBox2.Image = picture
        ' Over an existing picture, pasting asks first, and Cancel keeps the very same Image
        ' object.
        Dim said As List(Of String) = Answering(Sub() fish.Button5.PerformClick(), AddressOf Cancel)
        Assert.Equal({"Are you sure you want to overwrite the current image?"}, said)
        Assert.Same(picture, fish.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub RemovingThePictureAfterOkKeepsItGoneAfterARestart()
        StartWithNewDatabase()
        Dim fish As FrmFish = OpenFish()
        fish.BindingNavigatorAddNewItem.PerformClick()
        fish.TextBox8.Text = "Perch"
        ' Set straight on the control; the save's Validate writes it into the record.
        fish.PictureBox2.Image = Image.FromFile(PictureFile(Color.Blue))
        fish.FishTableBindingNavigatorSaveItem.PerformClick()

        Answering(Sub() fish.Button4.PerformClick(), AddressOf Ok)
        Assert.Null(fish.PictureBox2.Image)
        ' This save replaces the stored picture with none.
        fish.FishTableBindingNavigatorSaveItem.PerformClick()

        Restart()
        fish = OpenFish()
        Assert.Equal("Perch", fish.TextBox8.Text)
        ' The row without a picture binds, through DBNullConverter, to no image while the name
        ' still fills.
        Assert.Null(fish.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub RemovingAsksFirstCancelKeepsThePictureAndNoPictureIsNothingToDelete()
        StartWithNewDatabase()
        Dim fish As FrmFish = OpenFish()
        ' With no picture, removing gives two messages, the second saying there is nothing to
        ' delete.
        Dim said As List(Of String) = Answering(Sub() fish.Button4.PerformClick(), AddressOf Ok, AddressOf Ok)
        Assert.Equal("You are trying to delete 'nothing'", said(1))

        Dim picture As Image = Image.FromFile(PictureFile(Color.Blue))
        fish.PictureBox2.Image = picture
        Answering(Sub() fish.Button4.PerformClick(), AddressOf Cancel)
        Assert.Same(picture, fish.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub TheWebSearchStartsTheBrowserWithTheSpeciesEscapedOrSaysThatNoSpeciesIsSelected()
        StartWithNewDatabase()
        Dim fish As FrmFish = OpenFish()
        Dim said As List(Of String) = Nothing
        ' With no species no browser starts, and one message says why.
        Assert.Empty(BrowserAddresses(Sub() said = Answering(Sub() fish.Button2.PerformClick(), AddressOf Ok)))
        Assert.Equal({"No Fish Species Selected in Species Box"}, said)

        fish.BindingNavigatorAddNewItem.PerformClick()
        fish.TextBox8.Text = "Common Carp & Tench"
        ' Spaces become %20 and the ampersand %26, so it stays inside q instead of starting a new
        ' parameter.
        Assert.Equal({"http://images.google.co.uk/images?hl=en&q=Common%20Carp%20%26%20Tench&btnG=Search+Images&gbv=2"},
                     BrowserAddresses(Sub() fish.Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub ARecordWithoutAPictureShowsNoneAndKeepsNoneWhenSaved()
        StartWithNewDatabase()
        Dim fish As FrmFish = OpenFish()
        fish.BindingNavigatorAddNewItem.PerformClick()
        fish.TextBox8.Text = "Chub"
        fish.PictureBox2.Image = Image.FromFile(PictureFile(Color.Red))
        ' Adding again runs Validate first, which stores Chub's red picture before Dace becomes
        ' current.
        fish.BindingNavigatorAddNewItem.PerformClick()
        fish.TextBox8.Text = "Dace"
        fish.FishTableBindingNavigatorSaveItem.PerformClick()

        Restart()
        fish = OpenFish()
        Assert.NotNull(fish.PictureBox2.Image)
        fish.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("Dace", fish.TextBox8.Text)
        ' Dace's Image column is DBNull, which DBNullConverter turns into no image, and the text
        ' boxes still fill.
        Assert.Null(fish.PictureBox2.Image)
        ' Saving a row shown without a picture doesn't give it one.
        fish.FishTableBindingNavigatorSaveItem.PerformClick()

        Restart()
        fish = OpenFish()
        fish.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Null(fish.PictureBox2.Image)
    End Sub

    <Fact>
    Public Sub CopyingPutsTheFishIntoTheCurrentCatchRecordWhichKeepsItWhenSaved()
        Dim main As Form1 = StartWithNewDatabase()
        ' The catch record that receives the copy, with a location typed in first.
        main.BindingNavigatorAddNewItem.PerformClick()
        main.TextBox5.Text = "Home Lake"
        Dim fish As FrmFish = OpenFish()
        fish.BindingNavigatorAddNewItem.PerformClick()
        fish.TextBox8.Text = "Grass Carp"
        fish.TextBox9.Text = "Long and lean"
        fish.TextBox12.Text = "44lb 8oz"
        fish.PictureBox2.Image = Image.FromFile(PictureFile(Color.Yellow))
        ' Button1 copies the fish into the main window's current record and closes this screen.
        fish.Button1.PerformClick()
        Assert.True(fish.IsDisposed)
        Assert.Equal("Grass Carp", main.TextBox8.Text)
        main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick()

        main = Restart()
        ' The location typed before the copy survives beside the copied fish fields and picture.
        Assert.Equal("Home Lake", main.TextBox5.Text)
        Assert.Equal("Grass Carp", main.TextBox8.Text)
        Assert.Equal("Long and lean", main.TextBox9.Text)
        Assert.Equal("44lb 8oz", main.TextBox12.Text)
        Assert.Equal(Color.Yellow.ToArgb(), MiddlePixel(main.PictureBox2.Image).ToArgb())
        ' The new fish was also kept in FishTable, though this screen's save item was never
        ' clicked.
        Assert.Equal("Grass Carp", OpenFish().TextBox8.Text)
    End Sub
End Class
