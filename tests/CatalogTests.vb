''' <summary>
''' Exercises catalog windows through their grid and navigator buttons. Each test opens a catalog by
''' menu tag, acts on PageDataGrid1 and its PageNavigator1, then checks the base table with direct
''' queries. Together they cover opening every menu, the new, save, edit and delete cycle, saving
''' only base-table columns, default values for a new row, and refresh after an outside write.
''' </summary>
Public Class CatalogTests
    Inherits DbTest

    <Fact>
    Public Sub EveryCatalogOpensFromItsMenuItemAndShowsItsView()
        For Each menu As Menus In INIT.AllMenus()
            ' Opening a catalog must also make its menu INIT.CurrentMenu.
            Dim catalog As FormCatalog = OpenCatalog(menu.Tag)
            Assert.Equal(menu.Tag, INIT.CurrentMenu.Tag)
            ' The grid holds every row of the menu's Tag_SELECT view. Scalar's count is a Long,
            ' hence CLng, and the grid's blank new row is left out of the count.
            Assert.Equal(Scalar("SELECT COUNT(*) FROM [" & menu.Tag & "_SELECT]"), CLng(catalog.PageDataGrid1.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)))
            Assert.Equal("1 / " & catalog.PageDataGrid1.BindingSource1.Count, catalog.PageDataGrid1.PageNavigator1.labPosition.Text)
        Next
    End Sub

    <Fact>
    Public Sub NewEditDeleteAreSavedToTheBaseTable()
        Dim grid As PageDataGrid = OpenCatalog("Каталог_Глоссарий").PageDataGrid1
        Dim nav As PageNavigator = grid.PageNavigator1
        nav.butNew.PerformClick()
        ' Edits go through the current DataRowView, as typing in the grid would.
        DirectCast(grid.BindingSource1.Current, DataRowView)("Термин") = "Новый термин"
        nav.butSave.PerformClick()
        Dim id As Object = grid.CurrentKey()
        ' There are three seeded terms, so the first new key is 4.
        Assert.Equal(4L, id)
        Assert.Equal("Новый термин", Scalar("SELECT Термин FROM [Глоссарий] WHERE idТермин=4"))

        DirectCast(grid.BindingSource1.Current, DataRowView)("Сокращение") = "НТ"
        nav.butSave.PerformClick()
        Assert.Equal("НТ", Scalar("SELECT Сокращение FROM [Глоссарий] WHERE idТермин=4"))

        nav.butFirst.PerformClick()
        ' Delete acts on the current row, which butFirst set to key 1; only Save makes the
        ' deletion final.
        nav.butDelete.PerformClick()
        nav.butSave.PerformClick()
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM [Глоссарий] WHERE idТермин=1"))
        Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM [Глоссарий]"))
    End Sub

    <Fact>
    Public Sub OnlyColumnsOfTheBaseTableAreSaved()
        Dim grid As PageDataGrid = OpenCatalog("Каталог_Подразделения").PageDataGrid1
        grid.PageNavigator1.butNew.PerformClick()
        Dim row As DataRowView = grid.BindingSource1.Current
        row("Подразделение") = "Склад 2"
        ' Фирма exists only in the catalog view; saving must skip it and still write the row.
        row("Фирма") = "только в представлении"
        grid.PageNavigator1.butSave.PerformClick()
        Assert.Equal("Склад 2", Scalar("SELECT Подразделение FROM [Подразделения] WHERE idПодразделение=" & grid.CurrentKey()))
    End Sub

    <Fact>
    Public Sub NewRowIsFilledByDefaultValuesHandlerBeforeItIsShown()
        Dim grid As PageDataGrid = OpenCatalog("Каталог_Глоссарий").PageDataGrid1
        Dim seen As Object = Nothing
        ' The handler receives the grid as sender and the new row ByRef, before that row becomes
        ' current.
        AddHandler grid.PageNavigator1.OnDefaultValuesNeeded, Sub(sender As Object, ByRef row As DataRow)
                                                                   seen = sender
                                                                   row("Сокращение") = "АВТО"
                                                               End Sub
        grid.PageNavigator1.butNew.PerformClick()
        Assert.Same(grid, seen)
        Assert.Equal("АВТО", DirectCast(grid.BindingSource1.Current, DataRowView)("Сокращение"))
    End Sub

    <Fact>
    Public Sub RefreshShowsRowWrittenBehindTheGridsBack()
        Dim grid As PageDataGrid = OpenCatalog("Каталог_Глоссарий").PageDataGrid1
        INIT.ExecuteNonQueryParams(0, "INSERT INTO [Глоссарий] (Термин) VALUES (@t)", New OleDb.OleDbParameter("@t", "Извне"))
        ' The outside insert stays unseen until butRefresh reloads the view.
        Assert.Equal(3, grid.BindingSource1.Count)
        grid.PageNavigator1.butRefresh.PerformClick()
        Assert.Equal(4, grid.BindingSource1.Count)
        Assert.Equal("Извне", DirectCast(grid.BindingSource1(3), DataRowView)("Термин"))
    End Sub
End Class
