''' <summary>The Location database screen: its records, pictures, web search, Go and copy to the current catch record.</summary>
Public Class LocationScreenTests
    <Fact>
    Public Sub LocationsAreAddedEditedDeletedAndKeptAfterARestart()
        StartWithNewDatabase()
        Dim location As FrmLocation = OpenLocation()
        ' The new record becomes current, so the four text boxes fill it.
        location.BindingNavigatorAddNewItem.PerformClick()
        ' The apostrophe travels as a parameter value, so it can't end an SQL string.
        location.TextBox5.Text = "O'Brien's Pit"
        location.TextBox6.Text = "Gravel pit"
        location.TextBox7.Text = "Carp to 30lb"
        location.TextBox3.Text = "http://localhost/pit"
        ' Validate copies the text boxes into the row; the insert pass stores it and brings back
        ' its RecordNumber.
        location.LocationTableBindingNavigatorSaveItem.PerformClick()
        location.TextBox7.Text = "Carp to 35lb"
        ' Saved again through the update pass, matched by that number.
        location.LocationTableBindingNavigatorSaveItem.PerformClick()
        location.BindingNavigatorAddNewItem.PerformClick()
        location.TextBox5.Text = "Canal"
        location.LocationTableBindingNavigatorSaveItem.PerformClick()
        ' Canal, the current record, is deleted, and the save's delete pass removes it from the
        ' database.
        location.BindingNavigatorDeleteItem.PerformClick()
        location.LocationTableBindingNavigatorSaveItem.PerformClick()

        Restart()
        location = OpenLocation()
        Assert.Equal(1, location.LocationTableBindingSource.Count)
        Assert.Equal("O'Brien's Pit", location.TextBox5.Text)
        Assert.Equal("Gravel pit", location.TextBox6.Text)
        Assert.Equal("Carp to 35lb", location.TextBox7.Text)
        ' The address comes back exactly as typed.
        Assert.Equal("http://localhost/pit", location.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub SavingALocationThatAnotherUserDeletedSaysSo()
        StartWithNewDatabase()
        Dim location As FrmLocation = OpenLocation()
        location.BindingNavigatorAddNewItem.PerformClick()
        location.TextBox5.Text = "Canal"
        location.LocationTableBindingNavigatorSaveItem.PerformClick()
        ' The record vanishes from the database behind the form, so the next update finds no row.
        DeleteAsAnotherUser(New LocationDataSetTableAdapters.LocationTableTableAdapter())
        location.TextBox5.Text = "River"
        ' The conflict message appears once.
        Assert.Equal({Conflict}, Answering(Sub() location.LocationTableBindingNavigatorSaveItem.PerformClick(), AddressOf Ok))
        ' Copying saves as well and meets the same conflict.
        Assert.Equal({Conflict}, Answering(Sub() location.Button1.PerformClick(), AddressOf Ok))
    End Sub

    <Fact>
    Public Sub APictureFromAFileIsSavedWithTheLocationAndShownAfterARestart()
        StartWithNewDatabase()
        Dim location As FrmLocation = OpenLocation()
        location.BindingNavigatorAddNewItem.PerformClick()
        location.TextBox5.Text = "Mere"
        Answering(Sub() location.Button3.PerformClick(), Choose(PictureFile(Color.Green)))
        location.LocationTableBindingNavigatorSaveItem.PerformClick()

        Restart()
        location = OpenLocation()
        ' The stored bytes load back as a picture whose middle pixel is green.
        Assert.Equal(Color.Green.ToArgb(), MiddlePixel(location.PictureBox1.Image).ToArgb())
    End Sub

    <Fact>
    Public Sub AFileThatIsNoPictureIsAnInvalidFileName()
        StartWithNewDatabase()
        Dim location As FrmLocation = OpenLocation()
        Dim notAPicture As String = Path.GetTempFileName()
        File.WriteAllText(notAPicture, "no picture")
        ' The second message calls the file name invalid, and PictureBox1 stays empty.
        Dim said As List(Of String) = Answering(Sub() location.Button3.PerformClick(), Choose(notAPicture), AddressOf Ok)
        Assert.Equal("Invalid file name", said(1))
        Assert.Null(location.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub PastingLeavesAnEmptyPictureEmptyAndAsksBeforeOverwritingOne()
        StartWithNewDatabase()
        Dim location As FrmLocation = OpenLocation()
        ' Mono's clipboard carries text but no bitmaps.
        Clipboard.SetText("no picture")
        ' Pasting onto an empty picture with only text on the clipboard says nothing.
        Assert.Empty(Answering(Sub() location.Button5.PerformClick()))
        Assert.Null(location.PictureBox1.Image)

        Dim picture As Image = Image.FromFile(PictureFile(Color.Red))
        location.PictureBox1.Image = picture
        ' Over a picture it asks first, and Cancel keeps the same Image object.
        Dim said As List(Of String) = Answering(Sub() location.Button5.PerformClick(), AddressOf Cancel)
        Assert.Equal({"Are you sure you want to overwrite the current image?"}, said)
        Assert.Same(picture, location.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub RemovingThePictureAfterOkKeepsItGoneAfterARestart()
        StartWithNewDatabase()
        Dim location As FrmLocation = OpenLocation()
        location.BindingNavigatorAddNewItem.PerformClick()
        location.TextBox5.Text = "Reservoir"
        ' The save's Validate takes the picture from the control into the record.
        location.PictureBox1.Image = Image.FromFile(PictureFile(Color.Blue))
        location.LocationTableBindingNavigatorSaveItem.PerformClick()

        ' Ok clears the picture right away.
        Answering(Sub() location.Button4.PerformClick(), AddressOf Ok)
        Assert.Null(location.PictureBox1.Image)
        location.LocationTableBindingNavigatorSaveItem.PerformClick()

        Restart()
        location = OpenLocation()
        Assert.Equal("Reservoir", location.TextBox5.Text)
        ' After the restart the row without a picture binds to no image, while the name still
        ' shows.
        Assert.Null(location.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub RemovingAsksFirstCancelKeepsThePictureAndNoPictureIsNothingToDelete()
        StartWithNewDatabase()
        Dim location As FrmLocation = OpenLocation()
        ' With nothing to remove, the second message says so.
        Dim said As List(Of String) = Answering(Sub() location.Button4.PerformClick(), AddressOf Ok, AddressOf Ok)
        Assert.Equal("You are trying to delete 'nothing'", said(1))

        Dim picture As Image = Image.FromFile(PictureFile(Color.Blue))
        location.PictureBox1.Image = picture
        Answering(Sub() location.Button4.PerformClick(), AddressOf Cancel)
        Assert.Same(picture, location.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub TheWebSearchStartsTheBrowserWithTheNameEscapedOrSaysThatNoNameIsEntered()
        StartWithNewDatabase()
        Dim location As FrmLocation = OpenLocation()
        Dim said As List(Of String) = Nothing
        ' With no name no browser starts, and one message asks for it.
        Assert.Empty(BrowserAddresses(Sub() said = Answering(Sub() location.Button2.PerformClick(), AddressOf Ok)))
        Assert.Equal({"No Location Name entered into the 'Name' box"}, said)

        location.BindingNavigatorAddNewItem.PerformClick()
        location.TextBox5.Text = "Lake & Pond"
        ' The spaces become %20 and the ampersand %26 inside q.
        Assert.Equal({"http://images.google.co.uk/images?hl=en&q=Lake%20%26%20Pond&btnG=Search+Images&gbv=2"},
                     BrowserAddresses(Sub() location.Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub GoOpensTheLocationsAddressAndNothingWithoutOne()
        StartWithNewDatabase()
        Dim location As FrmLocation = OpenLocation()
        ' With no record there is no address, so Go starts nothing.
        Assert.Empty(BrowserAddresses(Sub() location.Button6.PerformClick()))

        location.BindingNavigatorAddNewItem.PerformClick()
        location.TextBox3.Text = "http://localhost/lake?swim=4"
        ' The address reaches the browser unchanged, query string included, unlike the search
        ' terms.
        Assert.Equal({"http://localhost/lake?swim=4"}, BrowserAddresses(Sub() location.Button6.PerformClick()))
    End Sub

    <Fact>
    Public Sub CopyingPutsTheLocationIntoTheCurrentCatchRecordWhichKeepsItWhenSaved()
        Dim main As Form1 = StartWithNewDatabase()
        ' The catch record that receives the copy, with a species typed first.
        main.BindingNavigatorAddNewItem.PerformClick()
        main.TextBox8.Text = "Common Carp"
        Dim location As FrmLocation = OpenLocation()
        location.BindingNavigatorAddNewItem.PerformClick()
        location.TextBox5.Text = "Lily Pond"
        location.TextBox6.Text = "Shallow and weedy"
        location.TextBox7.Text = "Mixed"
        location.TextBox3.Text = "http://localhost/lily"
        location.PictureBox1.Image = Image.FromFile(PictureFile(Color.Yellow))
        ' Button1 copies the location into the main window's current record and closes this
        ' screen.
        location.Button1.PerformClick()
        Assert.True(location.IsDisposed)
        Assert.Equal("Lily Pond", main.TextBox5.Text)
        main.CarpAnglerTableBindingNavigatorSaveItem.PerformClick()

        main = Restart()
        ' The species typed before the copy stays beside the copied location fields.
        Assert.Equal("Common Carp", main.TextBox8.Text)
        Assert.Equal("Lily Pond", main.TextBox5.Text)
        Assert.Equal("Shallow and weedy", main.TextBox6.Text)
        Assert.Equal("Mixed", main.TextBox7.Text)
        Assert.Equal("http://localhost/lily", main.TextBox3.Text)
        Assert.Equal(Color.Yellow.ToArgb(), MiddlePixel(main.PictureBox1.Image).ToArgb())
        ' Lily Pond was also saved to LocationTable, though this screen's save item was never
        ' clicked.
        Assert.Equal("Lily Pond", OpenLocation().TextBox5.Text)
    End Sub
End Class
