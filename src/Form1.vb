''' <summary>
''' The main window's catch records: Load fills the CarpAnglerTable, the save item writes the
''' dataset back through TableAdapterManager, and two buttons open the Fish and Location screens.
''' </summary>
Public Class Form1
    Private Sub CarpAnglerTableBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarpAnglerTableBindingNavigatorSaveItem.Click
        Try
            ' Resolves to this form's own Validate, which copies every bound control into the
            ' current record before EndEdit commits it.
            Me.Validate()
            Me.CarpAnglerTableBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.CarpAnglerDataSet)
        Catch ex As DBConcurrencyException
            ' Reached when an update or delete matches no row in the database.
            MsgBox("The record could not be saved because another user has changed or deleted it.")
        End Try
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CarpAnglerTableTableAdapter.Fill(Me.CarpAnglerDataSet.CarpAnglerTable)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FrmFish.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FrmLocation.Show()
    End Sub
End Class
