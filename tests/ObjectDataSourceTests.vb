''' <summary>
''' Tests ObjectDataSource.Form1, where a binding navigator moves through Computer records shown in
''' five text boxes. AddRecord adds a record and types into each box. Shows reads the navigator's
''' position and count along with the box texts, and Expected builds what Shows should give for a
''' record that AddRecord filled. Navigator buttons are pressed with UI's Click.
''' </summary>
Public Class ObjectDataSourceTests
    Shared Function Boxes(form As ObjectDataSource.Form1) As TextBox()
        Return {form.CPUTextBox, form.HDSpaceTextBox, form.ModelTextBox, form.RAMTextBox, form.SerialTextBox}
    End Function

    ''' <summary>Clicks Add new and types a value into each box, as a user would.</summary>
    Shared Sub AddRecord(form As ObjectDataSource.Form1, name As String)
        Click(form.BindingNavigatorAddNewItem)
        For Each box In Boxes(form)
            ' Each box is made active before its text changes, as when a user moves into it.
            form.ActiveControl = box
            ' Each box gets the record name and its own control name, e.g. "first CPUTextBox".
            box.Text = name & " " & box.Name
        Next
    End Sub

    Shared Function Shows(form As ObjectDataSource.Form1) As String
        ' The position item holds the number and the count item the rest, e.g. "2" and "of 3" give
        ' "2 of 3: ...".
        Return form.BindingNavigatorPositionItem.Text & " " & form.BindingNavigatorCountItem.Text & ": " &
               String.Join(",", Boxes(form).Select(Function(b) b.Text))
    End Function

    Shared Function Expected(position As String, name As String) As String
        ' Field names are the box names without "TextBox", so "one" gives "one CPUTextBox,one
        ' HDSpaceTextBox,..." just as AddRecord typed it.
        Return position & ": " & String.Join(",", {"CPU", "HDSpace", "Model", "RAM", "Serial"}.Select(Function(f) name & " " & f & "TextBox"))
    End Function

    <Fact>
    Sub OpensEmpty()
        Using form = Shown(New ObjectDataSource.Form1())
            ' With no records the position is 0, the count is "of 0", and five empty boxes give
            ' four commas.
            Assert.Equal("0 of 0: ,,,,", Shows(form))
        End Using
    End Sub

    <Fact>
    Sub AddNewKeepsWhatIsTypedInEachRecord()
        Using form = Shown(New ObjectDataSource.Form1())
            AddRecord(form, "first")
            AddRecord(form, "second")
            Click(form.BindingNavigatorMoveFirstItem)
            Dim records = form.ComputerBindingSource.List.Cast(Of ObjectDataSource.Computer)()
            ' Serial is typed last in each record, so finding both names there shows the last
            ' box's edit reached the list.
            Assert.Equal({"first", "second"}, records.Select(Function(c) c.Serial.Split(" "c)(0)))
            Assert.Equal({"first CPUTextBox", "first HDSpaceTextBox", "first ModelTextBox", "first RAMTextBox", "first SerialTextBox"},
                         {records(0).CPU, records(0).HDSpace, records(0).Model, records(0).RAM, records(0).Serial})
        End Using
    End Sub

    <Fact>
    Sub NavigatorShowsEachRecord()
        Using form = Shown(New ObjectDataSource.Form1())
            For Each name In {"one", "two", "three"}
                AddRecord(form, name)
            Next
            Click(form.BindingNavigatorMoveFirstItem)
            Assert.Equal(Expected("1 of 3", "one"), Shows(form))
            Click(form.BindingNavigatorMoveNextItem)
            Assert.Equal(Expected("2 of 3", "two"), Shows(form))
            Click(form.BindingNavigatorMoveLastItem)
            Assert.Equal(Expected("3 of 3", "three"), Shows(form))
            Click(form.BindingNavigatorMovePreviousItem)
            Assert.Equal(Expected("2 of 3", "two"), Shows(form))
        End Using
    End Sub

    <Fact>
    Sub DeleteRemovesTheCurrentRecord()
        Using form = Shown(New ObjectDataSource.Form1())
            For Each name In {"one", "two", "three"}
                AddRecord(form, name)
            Next
            Click(form.BindingNavigatorMoveFirstItem)
            Click(form.BindingNavigatorMoveNextItem)
            Click(form.BindingNavigatorDeleteItem)
            ' Deleting at position 2 removes "two"; the first word of CPU identifies each record
            ' that remains.
            Assert.Equal({"one", "three"}, form.ComputerBindingSource.List.Cast(Of ObjectDataSource.Computer)().Select(Function(c) c.CPU.Split(" "c)(0)))
            Assert.EndsWith("of 2", form.BindingNavigatorCountItem.Text)
        End Using
    End Sub
End Class
