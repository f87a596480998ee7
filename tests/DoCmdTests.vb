''' <summary>
''' Drives the application's real forms against the fresh database that DbTest builds for each test,
''' so every expected value is a row seeded by the shipped script. A test opens a catalog or a card
''' through the main menu helpers, selects a tab on the card and reads the rows that the tab's grid
''' exposes through BindingSource1. Other tests add a row with the navigator's New button and check
''' the defaults it receives. A few tests save and then query the database with Scalar, or call
''' DoCmd routines directly. Because Dispose closes every form, each test starts with no open
''' windows.
''' </summary>
Public Class DoCmdTests
    Inherits DbTest

    ''' <summary>
    ''' Returns a snapshot of the rows in binding-source order. Assertions therefore compare
    ''' sequences, and a change in the grid's sort or filter changes the expected order.
    ''' </summary>
    Private Shared Function GridRows(grid As PageDataGrid) As List(Of DataRowView)
        Return grid.BindingSource1.Cast(Of DataRowView).ToList()
    End Function

    ''' <summary>
    ''' Assumes that clicking New leaves Current on the added row. Callers edit or inspect that view
    ''' before anything is saved.
    ''' </summary>
    Private Shared Function NewRow(grid As PageDataGrid) As DataRowView
        grid.PageNavigator1.butNew.PerformClick()
        Return grid.BindingSource1.Current
    End Function

    <Fact>
    Public Sub CompanyCardTabsShowThatCompanysRows()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 1)
        card.groupTabs.SelectedTab = card.Сотрудники
        Assert.Equal({"Иванов Иван", "Петрова Анна"}, GridRows(card.PageDataGrid_Контакты).Select(Function(r) r("ФИО")))
        card.groupTabs.SelectedTab = card.Подразделения
        Assert.Equal({"Дирекция", "Бухгалтерия"}, GridRows(card.PageDataGrid_Заказы).Select(Function(r) r("Подразделение")))
        card.groupTabs.SelectedTab = card.Документы
        Assert.Equal({"Положение о бухгалтерии", "Регламент продаж"}, GridRows(card.PageDataGrid_Доверенности).Select(Function(r) r("НРД")))
        ' The tab grid's position is still on its first row, so the card that opens belongs to the
        ' first listed document.
        Dim opened As formДокументы = card.PageDataGrid_Доверенности.OpenCard()
        Assert.Equal("Положение о бухгалтерии", opened.НРД.Text)
    End Sub

    <Fact>
    Public Sub CardNavigatorEmptiesTabGridsForTheNextRow()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 1)
        card.groupTabs.SelectedTab = card.Сотрудники
        ' Moving to the next company must refill the selected tab's grid. The unselected grid must
        ' be left with no columns rather than with the previous company's rows.
        card.PageNavigator1.butNext.PerformClick()
        Assert.Equal({"Сидоров Олег"}, GridRows(card.PageDataGrid_Контакты).Select(Function(r) r("ФИО")))
        Assert.Equal(0, card.PageDataGrid_Заказы.DataGridView1.ColumnCount)
    End Sub

    <Fact>
    Public Sub StructureCardTabsShowTheirRows()
        Dim department As formПодразделения = OpenCard("Каталог_Подразделения", 3)
        department.groupTabs.SelectedTab = department.Должности
        ' The key column holds Long values, so the expected value is 3L and not 3.
        Assert.Equal({3L}, GridRows(department.PageDataGrid_Должности).Select(Function(r) r("idОФМДолжность")))
        department.groupTabs.SelectedTab = department.Функции
        Assert.Equal({"Хранение"}, GridRows(department.PageDataGrid_Показатели).Select(Function(r) r("Функция")))
        department.groupTabs.SelectedTab = department.Цели
        Assert.Equal({"Быстрая отгрузка"}, GridRows(department.PageDataGrid_Процессы).Select(Function(r) r("Цель")))

        Dim position As formДолжности = OpenCard("Каталог_Должности", 1)
        position.groupTabs.SelectedTab = position.Функции
        Assert.Equal({"Управление", "Бухгалтерский учет"}, GridRows(position.PageDataGrid_Показатели).Select(Function(r) r("Функция")))

        Dim goal As formЦели = OpenCard("Каталог_Цели", 1)
        goal.groupTabs.SelectedTab = goal.Процессы
        Assert.Equal({"Продажи", "Заключение договоров"}, GridRows(goal.PageDataGrid_Процессы).Select(Function(r) r("Процесс")))
        goal.groupTabs.SelectedTab = goal.Показатели
        Assert.Equal({"Выручка"}, GridRows(goal.PageDataGrid_Показатели).Select(Function(r) r("Показатель")))
    End Sub

    <Fact>
    Public Sub PropertiesTabTakesMenuAndCompanyAndArchiveListsAll()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 2)
        card.groupTabs.SelectedTab = card.groupTabs.TabPages("Свойства")
        ' The Свойства grid is located by its name pattern within the page's controls rather than
        ' through a typed field.
        Dim grid As PageDataGrid = INIT.FindControl(card.groupTabs.TabPages("Свойства").Controls, "PageDataGrid*")
        Assert.Equal({"Логистика"}, GridRows(grid).Select(Function(r) r("Значение")))
        NewRow(grid)("Свойство") = "Склады"
        grid.PageNavigator1.butSave.PerformClick()
        ' After the save the count is 2, one seeded row plus the new one. This shows that the new
        ' row took MenuID 1 and the card's key 2 as ParentID.
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM [Свойства] WHERE MenuID=1 AND ParentID=2"))
        card.groupTabs.SelectedTab = card.groupTabs.TabPages("Архив")
        ' Unlike the Свойства tab, the Архив grid is not narrowed to this company, so it shows 2
        ' rows.
        Assert.Equal(2, GridRows(INIT.FindControl(card.groupTabs.TabPages("Архив").Controls, "PageDataGrid*")).Count)
    End Sub

    <Fact>
    Public Sub CatalogNewRowDefaults()
        Dim employee As DataRowView = NewRow(OpenCatalog("Каталог_Сотрудники").PageDataGrid1)
        Assert.Equal(1L, employee("idФирма"))
        Assert.Equal("Холдинг Альфа", employee("Фирма"))

        Dim attorney As DataRowView = NewRow(OpenCatalog("Каталог_Доверенности").PageDataGrid1)
        Assert.Equal("Холдинг Альфа", attorney("Фирма"))
        Assert.Equal(4L, attorney("Номер"))
        ' Date defaults come from the clock, so only the date part is compared. This keeps the
        ' test stable whatever time it runs.
        Assert.Equal(Now.Date, CDate(attorney("ДатаВыдачи")).Date)

        Dim order As DataRowView = NewRow(OpenCatalog("Каталог_Заказы").PageDataGrid1)
        Assert.Equal(1L, order("idПоставщик"))
        Assert.Equal("Холдинг Альфа", order("Поставщик"))
        ' The customer key is not defaulted; only the supplier side takes the first company.
        Assert.Equal(DBNull.Value, order("idЗаказчик"))
        ' The expected order number is a sequence number joined by "/" to the current year.
        Assert.Equal("3/" & Now.Year, order("Номер"))
        Assert.Equal(Now.Date, CDate(order("Дата")).Date)

        Dim payment As DataRowView = NewRow(OpenCatalog("Каталог_Оплата").PageDataGrid1)
        Assert.Equal(Now.Date, CDate(payment("Дата")).Date)
    End Sub

    <Fact>
    Public Sub CompanyCardEmployeesTabTakesThatCompany()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 2)
        ' Visiting the tab, leaving it and returning lets the test check that a new row still
        ' raises OnDefaultValuesNeeded exactly once and takes company 2.
        card.groupTabs.SelectedTab = card.Сотрудники
        card.groupTabs.SelectedTab = card.Компания
        card.groupTabs.SelectedTab = card.Сотрудники
        Dim calls As Integer = 0
        ' The lambda takes its DataRow ByRef to match the event's delegate signature.
        AddHandler card.PageDataGrid_Контакты.PageNavigator1.OnDefaultValuesNeeded, Sub(s As Object, ByRef r As DataRow) calls += 1
        Dim row As DataRowView = NewRow(card.PageDataGrid_Контакты)
        Assert.Equal(2L, row("idФирма"))
        Assert.Equal("Альфа Логистика", row("Фирма"))
        Assert.Equal(1, calls)
    End Sub

    <Fact>
    Public Sub CardSaveRefreshesOpenCatalog()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 1)
        card.Фирма.Text = "Альфа Холдинг"
        card.Save()
        ' Dispose closed every earlier form, so the first open catalog is the one OpenCard used.
        Dim catalog As FormCatalog = Application.OpenForms.OfType(Of FormCatalog).First()
        Assert.Equal("Альфа Холдинг", GridRows(catalog.PageDataGrid1)(0)("Фирма"))
    End Sub

    <Fact>
    Public Sub ReportButtonFillsReportDataSet()
        Dim main As New formMain
        main.Show()
        Dim rows As Integer = -1
        ' Runs on each idle tick. The Visible check skips ticks before the report is shown; after
        ' that the handler records the row count and closes the report. A report shown modally
        ' would otherwise keep PerformClick from returning.
        Dim closeReport As EventHandler = Sub()
                                              Dim report As formReportSupport = Application.OpenForms.OfType(Of formReportSupport).FirstOrDefault()
                                              If report Is Nothing OrElse Not report.Visible Then Exit Sub
                                              rows = report.Отчеты_DataSet1.Отчет_Техническое_задание_qry.Count
                                              report.Close()
                                          End Sub
        AddHandler Application.Idle, closeReport
        main.butReport.PerformClick()
        ' Application.Idle is shared across tests, so the handler is removed to keep it from
        ' firing in later ones.
        RemoveHandler Application.Idle, closeReport
        Assert.Equal(2, rows)
    End Sub

    <Fact>
    Public Sub BankDefaultsFillCompanyRow()
        Dim grid As PageDataGrid = OpenCatalog("Каталог_Компании").PageDataGrid1
        Dim row As DataRow = NewRow(grid).Row
        ' Called directly on a fresh row, so the bank fields checked below come only from this
        ' routine.
        DoCmd.DefaultValuesNeeded_Bank(grid, row)
        Assert.Equal(1L, row("idФирма"))
        Assert.Equal("44553322", row("БанкБИК"))
        Assert.Equal("40702810600000000001", row("БанкNсчета"))
    End Sub

    <Fact>
    Public Sub InvoiceUpdateRecomputesOrderAndRefreshesForm()
        Dim catalog As FormCatalog = OpenCatalog("Каталог_Заказы")
        ' Removing payment 2 leaves order 1 only partly paid before the recompute. The status is
        ' then checked in both the database and the catalog's first grid row.
        INIT.ExecuteNonQueryParams(0, "DELETE FROM [Оплата] WHERE idОплата=2")
        DoCmd.frmInvoiceUpdate(1, catalog)
        Assert.Equal("Частично оплачен", Scalar("SELECT Статус FROM [ЗАКАЗЫ список] WHERE idЗаказ=1"))
        Assert.Equal("Частично оплачен", GridRows(catalog.PageDataGrid1)(0)("Статус"))
    End Sub
End Class
