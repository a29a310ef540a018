''' <summary>
''' Edits location records from a dataset table that is filled when the form loads and written back
''' to the database through the table adapter manager, and manages one picture per record in a
''' picture box. The picture can be pasted from the clipboard, loaded from a file or removed, and a
''' browser can be opened on an image search for the location name or on the address held in
''' TextBox3. Button1 copies the name fields and the picture into Form1, saves every pending change,
''' then closes this form.
''' </summary>
Public Class FrmLocation
    
    Private Sub LocationTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LocationTableBindingNavigatorSaveItem.Click
        Try
            ' Validate pushes the focused control's value into its binding, and EndEdit then
            ' commits the current row to the DataTable; without both steps, UpdateAll would not
            ' see the latest edit.
            Me.Validate()
            Me.LocationTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.LocationDataSet)

        Catch ex As System.Data.DBConcurrencyException
            MsgBox("The record could not be saved because another user has changed or deleted it.")
        End Try

    End Sub
    Private Sub FrmLocation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the table first, so the bound controls show data as soon as the form appears.
        Me.LocationTableTableAdapter.Fill(Me.LocationDataSet.LocationTable)
        Dim ToolTip1 As New ToolTip
        ' The delays are in milliseconds: a tip appears after 1 s, stays up for 5 s, and takes 0.5
        ' s to reappear when moving between buttons.
        ToolTip1.AutoPopDelay = 5000
        ToolTip1.InitialDelay = 1000

        ToolTip1.ReshowDelay = 500
        ' Force the ToolTip text to be displayed whether or not the form is active.
        ToolTip1.ShowAlways = True

        ' Set up the ToolTip text for the Object.
        ToolTip1.SetToolTip(Button2, "Get images off the internet")
        ToolTip1.SetToolTip(Button5, "Copy image from the clipboard")
        ToolTip1.SetToolTip(Button3, "Add an image from your PC")
        ToolTip1.SetToolTip(Button4, "Remove image from record")

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim result As Integer

        Dim objNewImage As Bitmap

        If PictureBox1.Image Is Nothing Then
            objNewImage = Clipboard.GetDataObject.GetData("Bitmap")
            PictureBox1.Image = objNewImage
        Else
            ' Only Cancel stops the paste; OK falls through and replaces the current picture.
            result = MsgBox("Are you sure you want to overwrite the current image?", MsgBoxStyle.OkCancel)
            If result = vbCancel Then

                Exit Sub
            End If

            objNewImage = Clipboard.GetDataObject.GetData("Bitmap")
            PictureBox1.Image = objNewImage
        End If
        
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try

            ' The dialog's name that displays on the dialog's title bar.
            OpenFileDialog1.Title = "Carp Angler, attach image to record"
            ' false for a single selection
            OpenFileDialog1.Multiselect = False
            ' Clearing the name stops the dialog from prefilling the file picked last time.
            OpenFileDialog1.FileName = ""
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                ' The file stays open while this image is in use, so the one it replaces is disposed.
                Dim oldImage As Image = PictureBox1.Image
                PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
                If oldImage IsNot Nothing Then oldImage.Dispose()

            End If
        Catch ex As Exception
            MsgBox("Invalid file name")
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Result As String = ""
        Result = MsgBox("If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.", MsgBoxStyle.OkCancel)

        If Result = vbCancel Then Exit Sub
        Try
            ' With no picture, Dispose on Nothing raises the NullReferenceException caught below,
            ' which is how the empty case is reported.
            PictureBox1.Image.Dispose()
            PictureBox1.Image = Nothing
        Catch ex As System.NullReferenceException
            MsgBox("You are trying to delete 'nothing'")
            Exit Sub
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.TextBox5.Text = TextBox5.Text
        Form1.TextBox6.Text = TextBox6.Text
        Form1.TextBox7.Text = TextBox7.Text
        Form1.TextBox3.Text = TextBox3.Text
        ' This hands Form1 the same Image object rather than a copy, so both picture boxes share
        ' one bitmap.
        Form1.PictureBox1.Image = PictureBox1.Image

        Try
            Me.Validate()
            Me.LocationTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.LocationDataSet)

        Catch ex As System.Data.DBConcurrencyException
            MsgBox("The record could not be saved because another user has changed or deleted it.")
        End Try
        ' After a concurrency failure the message is shown and the form still closes.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox5.Text = "" Then
            MsgBox("No Location Name entered into the 'Name' box")
            Exit Sub
        End If
        ' The name is URL-escaped between these two fixed halves, so "Lake Farm" is sent as
        ' "Lake%20Farm" in the query.
        Dim strBegin As String = "http://images.google.co.uk/images?hl=en&q="
        Dim strEnd As String = "&btnG=Search+Images&gbv=2"

        Try
            System.Diagnostics.Process.Start("IExplore.exe", strBegin & Uri.EscapeDataString(TextBox5.Text) & strEnd)
        Catch ex As Exception
            MsgBox("Could not start the web browser.")
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            ' An empty address does nothing; any other text is passed to the browser exactly as
            ' typed.
            If TextBox3.Text = "" Then Exit Sub
            System.Diagnostics.Process.Start("IExplore.exe", TextBox3.Text)
        Catch ex As Exception
            MsgBox("Could not start the web browser.")
        End Try
    End Sub
End Class
