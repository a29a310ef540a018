''' <summary>
''' Parts of the .NET data binding that the three forms rest on and that Mono's Windows Forms leaves undone.
''' Its ContainerControl.Validate does nothing, and neither BindingSource.EndEdit nor a move to another record
''' reads the controls, so a save or a move lost what was typed or copied in: each form's Validate here has
''' every bound control hand its value to the current record, and runs before the navigator moves. Its
''' BindingSource.AddNew leaves the current record where it was: the added record becomes the current one.
''' Its Binding cannot turn the DBNull of a record without a picture into no picture, and then stops filling
''' the other controls: DBNullConverter gives the PictureBox Nothing.
''' </summary>
Friend Class DBNullConverter
    Inherits System.ComponentModel.TypeConverter

    Friend Shared Sub Register()
        If TypeOf System.ComponentModel.TypeDescriptor.GetConverter(GetType(DBNull)) Is DBNullConverter Then Return
        System.ComponentModel.TypeDescriptor.AddAttributes(GetType(DBNull), New System.ComponentModel.TypeConverterAttribute(GetType(DBNullConverter)))
    End Sub

    Public Overrides Function CanConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal destinationType As Type) As Boolean
        Return destinationType Is GetType(Image) OrElse MyBase.CanConvertTo(context, destinationType)
    End Function

    Public Overrides Function ConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object
        If destinationType Is GetType(Image) Then Return Nothing
        Return MyBase.ConvertTo(context, culture, value, destinationType)
    End Function
End Class

Partial Class Form1
    Shared Sub New()
        DBNullConverter.Register()
    End Sub

    Friend Shadows Function Validate() As Boolean
        Return Me.ValidateChildren(ValidationConstraints.None)
    End Function

    Private Sub CarpAnglerTableBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles CarpAnglerTableBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.CarpAnglerTableBindingSource.Position = e.NewIndex
    End Sub

    Private Sub BindingNavigator_Moving(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click
        Me.Validate()
    End Sub
End Class

Partial Class FrmFish
    Shared Sub New()
        DBNullConverter.Register()
    End Sub

    Friend Shadows Function Validate() As Boolean
        Return Me.ValidateChildren(ValidationConstraints.None)
    End Function

    Private Sub FishTableBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles FishTableBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.FishTableBindingSource.Position = e.NewIndex
    End Sub

    Private Sub BindingNavigator_Moving(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click
        Me.Validate()
    End Sub
End Class

Partial Class FrmLocation
    Shared Sub New()
        DBNullConverter.Register()
    End Sub

    Friend Shadows Function Validate() As Boolean
        Return Me.ValidateChildren(ValidationConstraints.None)
    End Function

    Private Sub LocationTableBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles LocationTableBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then Me.LocationTableBindingSource.Position = e.NewIndex
    End Sub

    Private Sub BindingNavigator_Moving(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click
        Me.Validate()
    End Sub
End Class
