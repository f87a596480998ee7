Imports System.IO

''' <summary>
''' Checks the INIT helpers and Parser.FormData against the seeded test database.
''' </summary>
Public Class CoreTests
    Inherits DbTest

    <Fact>
    Public Sub StartCreatesMissingDatabaseFromScript()
        Dim file As String = INIT.DatabaseFile()
        ' The database path resolves inside the test's Folder, so the DataDirectory setting is
        ' honoured.
        Assert.StartsWith(Folder, file)
        Assert.True(IO.File.Exists(file))
        ' The script's Menus table holds 17 rows.
        Assert.Equal(17L, Scalar("SELECT COUNT(*) FROM [Menus]"))
    End Sub

    <Fact>
    Public Sub DlookupGivesFirstMatchingRowOrNothing()
        Dim row As DataRow = INIT.Dlookup("ФИРМЫ список", "idФирмаСтатус=1")
        Assert.Equal("Холдинг Альфа", row("Фирма"))
        Assert.Null(INIT.Dlookup("ФИРМЫ список", "idФирмаСтатус=99"))
    End Sub

    <Fact>
    Public Sub DCountCountsRows()
        ' COUNT of a column here finds three non-null idДоверенность values.
        Assert.Equal(3, INIT.DCount("idДоверенность", "ФИРМЫ доверенности_список", 0))
    End Sub

    <Fact>
    Public Sub SavedQueryRunsWithOleDbParameter()
        ' A name without spaces runs the saved query from [Запросы], bound with an
        ' OleDb.OleDbParameter.
        INIT.ExecuteNonQueryParams(0, "formUpdateStatOrders", New OleDb.OleDbParameter("@idЗаказ", 1))
        Dim order As DataRow = INIT.Dlookup("ЗАКАЗЫ список", "idЗаказ=1")
        Assert.Equal(1000.0, order("Оплачено"))
        Assert.Equal("Оплачен", order("Статус"))
        Assert.Equal("Оплачен", INIT.Dlookup("ЗАКАЗЫ список", "idЗаказ=2")("Статус"))
    End Sub

    <Fact>
    Public Sub FormDataPutsComboboxIdAndQuotedText()
        Dim frm As New Form
        Dim combo As New MyComboBox With {.Name = "idФирма", .My_Name = "idФирма", .My_DataSource = "Combobox_ALL_*"}
        Dim box As New TextBox With {.Name = "Фирма", .Text = "O'Neil"}
        frm.Controls.Add(combo)
        frm.Controls.Add(box)
        ' Setting Value selects the row with id 2, and that row's text shows in the combo.
        combo.Value = 2
        Assert.Equal("Альфа Логистика", combo.Text)
        ' The combo gives its id unquoted, while the text box value is quoted with its apostrophe
        ' doubled.
        Assert.Equal("WHERE [idФирма]=2 AND [Фирма]='O''Neil'", Parser.FormData("WHERE [idФирма]={idФирма} AND [Фирма]={Фирма}", frm))
    End Sub

    <Fact>
    Public Sub FindControlSearchesNestedPanelsWithWildcard()
        Dim outer As New Panel, inner As New Panel
        Dim grid As New Label With {.Name = "PageDataGrid_Контакты"}
        inner.Controls.Add(grid)
        outer.Controls.Add(New Label With {.Name = "Caption"})
        outer.Controls.Add(inner)
        Assert.Same(grid, INIT.FindControl(outer.Controls, "PageDataGrid*"))
        ' No name starts with Grid, so the search returns Nothing.
        Assert.Null(INIT.FindControl(outer.Controls, "Grid*"))
    End Sub

    <Fact>
    Public Sub MenuTagInfoReadsMenusRow()
        Dim menu As Menus = INIT.get_MenuTagInfo("Каталог_Компании")
        Assert.Equal("ФИРМЫ список", menu.TableName)
        Assert.Equal("idФирма", menu.KeyField)
        Assert.Equal("formКомпании", menu.FormName)
        Assert.Null(INIT.get_MenuTagInfo("Нет такого"))
    End Sub
End Class
