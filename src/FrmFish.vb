''' <summary>
''' Loads fish records into a bound dataset table and writes edits back through the table adapter
''' manager, reporting concurrency conflicts instead of throwing. Both save paths commit edits in
''' the same order: control validation, then the binding source, then the database update. Image
''' buttons fill the second picture box from the clipboard or a file, or clear it, and ask before
''' overwriting or removing. One button copies the species fields and image to Form1's default
''' instance, saves and closes, and another opens a web image search for the species text.
''' </summary>
Public Class FrmFish
    Private Sub FishTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FishTableBindingNavigatorSaveItem.Click

        Try
            ' Validate commits the focused control's value, and EndEdit then moves the pending row
            ' edit into the dataset; without either step, UpdateAll would not see that change.
            Me.Validate()
            Me.FishTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.FishDataSet)
        Catch ex As DBConcurrencyException
            MsgBox("The record could not be saved because another user has changed or deleted it.")
        End Try
    End Sub

    Private Sub FrmFish_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The table is filled on load so the bound controls have rows to show when the form opens.
        Me.FishTableTableAdapter.Fill(Me.FishDataSet.FishTable)

        'Make toolTips
        Dim tip As ToolTip = New ToolTip()
        ' Set up show time and intervals for pop-ups.
        tip.AutoPopDelay = 5000
        ' Delays are in milliseconds: a tip waits 1 second to appear, stays 5 seconds, and takes
        ' half a second to reappear when moving between buttons.
        tip.InitialDelay = 1000
        tip.ReshowDelay = 500
        ' Tips show even when the form is not the active window.
        tip.ShowAlways = True

        tip.SetToolTip(Button2, "Get images off the internet")
        tip.SetToolTip(Button5, "Copy image from the clipboard")
        tip.SetToolTip(Button3, "Add an image from your PC")
        tip.SetToolTip(Button4, "Remove image from record")
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim bmap As Bitmap
        Dim result As Integer
        If PictureBox2.Image Is Nothing Then
            ' GetData asks for the bitmap format, and if the clipboard holds none it gives
            ' Nothing, which leaves the picture box empty.
            bmap = Clipboard.GetDataObject.GetData("Bitmap")
            PictureBox2.Image = bmap
        Else
            result = MsgBox("Are you sure you want to overwrite the current image?", MsgBoxStyle.OkCancel)
            ' Cancel keeps the current image.
            If result = vbCancel Then
            Else
                bmap = Clipboard.GetDataObject.GetData("Bitmap")
                PictureBox2.Image = bmap
            End If

        End If


    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            OpenFileDialog1.Title = "Carp Angler, attach image to record"
            OpenFileDialog1.Multiselect = False
            OpenFileDialog1.FileName = "" 'Need to clear out previous selects
            If (OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                ' Image.FromFile keeps the file open while the image is in use, so the one it replaces is
                ' disposed.
                Dim oldImage As Image = PictureBox2.Image
                PictureBox2.Image = Image.FromFile(OpenFileDialog1.FileName)
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End If

        Catch ex As Exception
            ' A file that cannot be read as an image also lands here, and the current image is
            ' kept because the box is only updated after loading succeeds.
            MsgBox("Invalid file name")
        End Try
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim result As String = ""
        result = MsgBox("If you click OK you will remove the image from the record, if you do not want to do this click CANCEL.", MsgBoxStyle.OkCancel)
        If result = vbCancel Then

        Else
            Try
                ' With no image shown, calling Dispose on Nothing throws NullReferenceException,
                ' which is caught below, so the user is told and the box stays empty.
                PictureBox2.Image.Dispose()
                PictureBox2.Image = Nothing
            Catch ex As NullReferenceException
                MsgBox("You are trying to delete 'nothing'")
            End Try

        End If
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Copy the fish info to the current record on Form1
        Form1.TextBox8.Text = Me.TextBox8.Text
        Form1.TextBox9.Text = Me.TextBox9.Text
        Form1.TextBox12.Text = Me.TextBox12.Text
        ' Both forms get the same Image object rather than a copy, so disposing it on one form
        ' affects the other.
        Form1.PictureBox2.Image = Me.PictureBox2.Image

        'Save routine
        Try
            Me.Validate()
            Me.FishTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.FishDataSet)
        Catch ex As DBConcurrencyException
            MsgBox("The record could not be saved because another user has changed or deleted it.")
        End Try

        ' The form closes even after a concurrency failure, so unsaved edits are dropped.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Me.TextBox8.Text = "" Then
            MsgBox("No Fish Species Selected in Species Box")
        Else
            Const SEARCH_STRING As String = "http://images.google.co.uk/images?hl=en&q="
            Const Amp As String = "&btnG=Search+Images&gbv=2"
            Dim GoogleStr As String
            ' EscapeDataString turns spaces and symbols into percent codes, so "Common Carp"
            ' becomes "Common%20Carp" in the query.
            GoogleStr = SEARCH_STRING & Uri.EscapeDataString(Me.TextBox8.Text) & Amp
            Try
                ' The browser executable gets the search address as its argument, and a failed
                ' start shows a message instead of an unhandled error.
                System.Diagnostics.Process.Start("IExplore.exe", GoogleStr)
            Catch ex As Exception
                MsgBox("Could not start the web browser.")
            End Try
        End If

    End Sub
End Class
