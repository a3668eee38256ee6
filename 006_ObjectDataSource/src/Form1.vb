''' <summary>
''' Records live only in ComputerBindingSource, which starts as an empty Computer list.
''' </summary>
Public Class Form1

    Private Sub ComputerBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ComputerBindingSource.ListChanged
        ' Mono's AddNew leaves Position on the old record; move it to the one just added.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then ComputerBindingSource.Position = e.NewIndex
    End Sub

    Private Sub ComputerBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ComputerBindingNavigator.ItemClicked
        ' Mono's navigator buttons don't validate, so the focused box's value is written first.
        If ActiveControl Is Nothing Then Return
        For Each item As System.Windows.Forms.Binding In ActiveControl.DataBindings
            item.WriteValue()
        Next
    End Sub

End Class
