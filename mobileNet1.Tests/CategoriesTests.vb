''' <summary>
''' Checks the categories form, the CategoriesTableAdapter and the typed CategoriesDataTable against
''' Northwind data that these tests expect to hold eight categories, with Beverages as ID 1 and
''' Seafood as ID 8.
''' </summary>
Public Class CategoriesTests

    <Fact>
    Public Sub ShownFormLoadsAndBindsTheFirstCategory()
        Using form As New mobileNet1.Form1()
            form.Show()
            Assert.Equal("1", form.Controls("Category_IDTextBox").Text)
            Assert.Equal("Beverages", form.Controls("Category_NameTextBox").Text)
            Assert.Equal("Soft drinks, coffees, teas, beers, and ales", form.Controls("DescriptionTextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub FillReadsTheCategoriesAndClearsOnlyWhenAsked()
        Dim table As New mobileNet1.NorthwindDataSet.CategoriesDataTable()
        Dim adapter As New mobileNet1.NorthwindDataSetTableAdapters.CategoriesTableAdapter()
        adapter.ClearBeforeFill = True
        Assert.Equal(8, adapter.Fill(table))
        Assert.Equal("Seafood", table.FindByCategory_ID(8).Category_Name)

        table.AddCategoriesRow("Local", Nothing, Nothing)
        ' ClearBeforeFill is True, so Clear drops the unsaved "Local" row before reading, and the
        ' count returns to 8.
        adapter.Fill(table)
        Assert.Equal(8, table.Count)

        table.AddCategoriesRow("Local", Nothing, Nothing)
        adapter.ClearBeforeFill = False
        ' Without clearing, the eight fetched rows match existing keys and are merged rather than
        ' duplicated, and the local row survives: 8 + 1 = 9.
        adapter.Fill(table)
        Assert.Equal(9, table.Count)
    End Sub

    <Fact>
    Public Sub TableRefusesDuplicateAndLongNamesAndIdChanges()
        Dim table As New mobileNet1.NorthwindDataSet.CategoriesDataTable()
        Dim row As mobileNet1.NorthwindDataSet.CategoriesRow = table.AddCategoriesRow("Beverages", Nothing, Nothing)
        Assert.Throws(Of ConstraintException)(Sub() table.AddCategoriesRow("Beverages", Nothing, Nothing))
        ' Sixteen characters is expected to exceed the name column's maximum length.
        Assert.Throws(Of ArgumentException)(Sub() row.Category_Name = New String("x"c, 16))
        Assert.Throws(Of ReadOnlyException)(Sub() row.Category_ID = 5)
    End Sub
End Class
