''' <summary>
''' Drives each catalog card through its form events against the test database. A card is opened by
''' catalog tag and row key, and its fields are checked against the seeded rows. Edits then fire the
''' forms' handlers, and Категория is entered to see which suggestion items appear. After Save, a
''' direct query proves the change reached the base table. Other tests pin down refusals: a field
''' failing its pattern blocks the save, an empty or one-letter name adds no category item, and
''' watermark text is never stored.
''' </summary>
Public Class CardTests
    Inherits DbTest

    ''' <summary>
    ''' Items are turned into text with ToString, so a list of any item type can be compared, in
    ''' order, with a string array.
    ''' </summary>
    Private Shared Function Items(combo As ComboBox) As String()
        Return combo.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray()
    End Function

    <Fact>
    Public Sub CompanyCard()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 2)
        Assert.Equal("Альфа Логистика", card.Фирма.Text)
        Assert.Equal("Санкт-Петербург", card.idФирмаГород.Text)
        Assert.Equal("Сидоров Олег", card.idРуководитель.Text)
        ' Value is the selected key, a Long because SQLite hands integers back as 64-bit numbers.
        Assert.Equal(3L, card.idРуководитель.Value)
        Assert.Contains(card.MyPanelTable1.Controls.OfType(Of Label), Function(l) l.Text = "Наименование:")
        card.Фирма.Text = "Альфа Лог"
        Assert.Equal("Альфа Лог", card.Фирма1.Text)
        ' The Номер handler replaces -1 with the company id, here 2.
        card.Номер.Text = "-1"
        Assert.Equal("2", card.Номер.Text)
        ' The first Enter adds one country\city item built from the two combos.
        RaiseEnter(card.Категория)
        Assert.Equal({"Россия\Санкт-Петербург"}, Items(card.Категория))
        Assert.True(card.Save())
        ' Read straight from the table, proving that Save wrote the renamed company.
        Assert.Equal("Альфа Лог", Scalar("SELECT Фирма FROM [ФИРМЫ список] WHERE idФирма=2"))
    End Sub

    <Fact>
    Public Sub EmployeeCard()
        Dim card As formСотрудники = OpenCard("Каталог_Сотрудники", 1)
        Assert.Equal("Иванов", card.Фамилия.Text)
        Assert.Equal("Генеральный директор", card.idДолжность.Text)
        card.Фамилия.Text = "Смирнов"
        ' The card is expected to rebuild ФИО from Фамилия and Имя as they change.
        Assert.Equal("Смирнов Иван", card.ФИО.Text)
        RaiseEnter(card.Категория)
        ' The first two letters of the new surname, С and м, joined by a backslash.
        Assert.Equal({"С\м"}, Items(card.Категория))
        card.Save()
        Assert.Equal("Смирнов Иван", Scalar("SELECT ФИО FROM [Сотрудники] WHERE idКонтЛицо=1"))
    End Sub

    <Fact>
    Public Sub EmployeeCategoryWaitsForTwoLetters()
        Dim card As formСотрудники = OpenCard("Каталог_Сотрудники", 1)
        ' With both name fields empty there are not two letters to build the item from, so Enter
        ' must add nothing.
        card.Фамилия.Text = ""
        card.Имя.Text = ""
        RaiseEnter(card.Категория)
        Assert.Empty(Items(card.Категория))
    End Sub

    <Fact>
    Public Sub DepartmentCard()
        Dim card As formПодразделения = OpenCard("Каталог_Подразделения", 2)
        Assert.Equal("Бухгалтерия", card.Подразделение.Text)
        Assert.Equal("Дирекция", card.idПодразделениеParent.Text)
        Assert.Equal("Бухгалтерия", card.Caption.Text)
        RaiseEnter(card.Категория)
        ' Company name and parent department, joined by a backslash.
        Assert.Equal({"Холдинг Альфа\Дирекция"}, Items(card.Категория))
        card.Описание.Text = "Учет и отчетность"
        card.Save()
        Assert.Equal("Учет и отчетность", Scalar("SELECT Описание FROM [Подразделения] WHERE idПодразделение=2"))
    End Sub

    <Fact>
    Public Sub PositionCard()
        Dim card As formДолжности = OpenCard("Каталог_Должности", 2)
        Assert.Equal("Главный бухгалтер", card.idДолжность.Text)
        Assert.Equal("Главный бухгалтер", card.Caption.Text)
        ' The Load handler removes this tab by its key.
        Assert.False(card.groupTabs.TabPages.ContainsKey("Цели"))
        RaiseEnter(card.Категория)
        Assert.Equal({"Холдинг Альфа\Бухгалтерия"}, Items(card.Категория))
        ' Setting the combo's Value directly must be saved as the new id, which is read back as
        ' Long 3.
        card.idДолжность.Value = 3
        card.Save()
        Assert.Equal(3L, Scalar("SELECT idДолжность FROM [ОФМ Должности] WHERE idОФМДолжность=2"))
    End Sub

    <Fact>
    Public Sub GoalCard()
        Dim card As formЦели = OpenCard("Каталог_Цели", 2)
        Assert.Equal("Точный учет", card.Цель.Text)
        Assert.Equal("Рост выручки", card.idЦельParent.Text)
        Assert.Equal("Точный учет", card.Caption.Text)
        RaiseEnter(card.Категория)
        ' The goal card adds two items, in exactly this order.
        Assert.Equal({"Холдинг Альфа\Бухгалтерия", "2\1"}, Items(card.Категория))
        card.Цель.Text = "Учет без ошибок"
        card.Save()
        Assert.Equal("Учет без ошибок", Scalar("SELECT Цель FROM [Цели] WHERE idЦель=2"))
    End Sub

    <Fact>
    Public Sub FunctionCard()
        Dim card As formФункции = OpenCard("Каталог_Функции", 2)
        Assert.Equal("Бухгалтерский учет", card.Функция.Text)
        Assert.Equal("Управление", card.idParent.Text)
        Assert.Equal("Бухгалтерский учет", card.Caption.Text)
        Assert.False(card.groupTabs.TabPages.ContainsKey("Должности"))
        RaiseEnter(card.Категория)
        Assert.Equal({"Холдинг Альфа\Бухгалтерия"}, Items(card.Категория))
        card.Функция.Text = "Учет"
        card.Save()
        Assert.Equal("Учет", Scalar("SELECT Функция FROM [Функции] WHERE idФункция=2"))
    End Sub

    <Fact>
    Public Sub ProcessCard()
        Dim card As formПроцессы = OpenCard("Каталог_Процессы", 1)
        Assert.Equal("Продажи", card.Процесс.Text)
        Assert.Equal("Иванов Иван", card.idСотрудник.Text)
        Assert.Equal("Продажи", card.Caption.Text)
        Assert.False(card.groupTabs.TabPages.ContainsKey("Контроли"))
        RaiseEnter(card.Категория)
        Assert.Equal({"П\р"}, Items(card.Категория))
        card.Процесс.Text = "Сбыт"
        card.Save()
        Assert.Equal("Сбыт", Scalar("SELECT Процесс FROM [Процессы] WHERE idПроцесс=1"))
    End Sub

    <Fact>
    Public Sub ControlCard()
        Dim card As formКонтроли = OpenCard("Каталог_Контроли", 1)
        ' The card is expected to open at exactly its minimum size.
        Assert.Equal(card.MinimumSize, card.Size)
        Assert.Equal("Согласование цены", card.Контроль.Text)
        Assert.Equal("Продажи", card.idПроцесс.Text)
        card.Контроль.Text = "Проверка цены"
        Assert.Equal("Проверка цены", card.Caption.Text)
        Assert.False(card.groupTabs.TabPages.ContainsKey("Риски"))
        RaiseEnter(card.Категория)
        Assert.Equal({"1\1", "П\р"}, Items(card.Категория))
        card.Save()
        Assert.Equal("Проверка цены", Scalar("SELECT Контроль FROM [Контроли] WHERE idКонтроль=1"))
    End Sub

    <Fact>
    Public Sub ControlCategoryWaitsForTwoLetters()
        Dim card As formКонтроли = OpenCard("Каталог_Контроли", 1)
        ' A single letter is not enough for the letter pair, so no item appears.
        card.Контроль.Text = "П"
        RaiseEnter(card.Категория)
        Assert.Empty(Items(card.Категория))
    End Sub

    <Fact>
    Public Sub IndicatorCard()
        Dim card As formПоказатели = OpenCard("Каталог_Показатели", 1)
        Assert.Equal("Выручка", card.Показатель.Text)
        Assert.Equal("Рост выручки", card.idЦель.Text)
        Assert.Equal("Выручка", card.Caption.Text)
        Assert.False(card.groupTabs.TabPages.ContainsKey("Измерения"))
        RaiseEnter(card.Категория)
        Assert.Equal({"Холдинг Альфа\Продажи"}, Items(card.Категория))
        card.Показатель.Text = "Выручка, руб."
        card.Save()
        Assert.Equal("Выручка, руб.", Scalar("SELECT Показатель FROM [Показатели] WHERE idПоказатель=1"))
    End Sub

    <Fact>
    Public Sub DocumentCard()
        Dim card As formДокументы = OpenCard("Каталог_Документы", 1)
        Assert.Equal("Положение о бухгалтерии", card.НРД.Text)
        Assert.Equal("П-1", card.Номер.Text)
        Assert.Equal(New Date(2024, 1, 15), card.Дата.Value)
        Assert.Equal("Приказ", card.idСпособУтверждения.Text)
        ' butCountNumber copies the row's id into Номер.
        card.butCountNumber.PerformClick()
        Assert.Equal("1", card.Номер.Text)
        ' Entering twice still yields one item, because the handler remembers that it already
        ' added it.
        RaiseEnter(card.Категория)
        RaiseEnter(card.Категория)
        Assert.Equal({"П\о"}, Items(card.Категория))
        card.Save()
        Assert.Equal("1", Scalar("SELECT Номер FROM [НРД] WHERE idНРД=1"))
    End Sub

    <Fact>
    Public Sub ReferenceCard()
        Dim card As formНСИ = OpenCard("Каталог_Справочники", 1)
        Assert.Equal("Кабель", card.НСИ.Text)
        Assert.Equal("Архив офиса", card.idМестоХранения.Text)
        card.butCountNumber.PerformClick()
        Assert.Equal("1", card.Номер.Text)
        RaiseEnter(card.Категория)
        ' Кабель gives its first two letters, К and а.
        Assert.Equal({"К\а"}, Items(card.Категория))
        card.НСИ.Text = "Кабели"
        Assert.Equal("Кабели", card.Caption.Text)
        card.Save()
        Assert.Equal("Кабели", Scalar("SELECT НСИ FROM [НСИ] WHERE idНСИ=1"))
    End Sub

    <Fact>
    Public Sub GlossaryCard()
        Dim card As formГлоссарий = OpenCard("Каталог_Глоссарий", 3)
        Assert.Equal("ОФМ", card.Сокращение.Text)
        Assert.Equal("Действует", card.idОФМСтатус.Text)
        card.Термин.Text = "Модель ОФМ"
        Assert.Equal("Модель ОФМ", card.Caption.Text)
        RaiseEnter(card.Категория)
        Assert.Equal({"М\о"}, Items(card.Категория))
        card.Save()
        Assert.Equal("Модель ОФМ", Scalar("SELECT Термин FROM [Глоссарий] WHERE idТермин=3"))
    End Sub

    <Fact>
    Public Sub CityListFollowsCountry()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 1)
        ' The city list holds only the cities of the selected country.
        Assert.Equal({"Москва", "Санкт-Петербург"}, Items(card.idФирмаГород))
        card.idФирмаСтрана.SelectedIndex = 1
        ' Changing the country swaps the list and clears the city, so no city of the old country
        ' stays selected.
        Assert.Equal({"Минск", "Гомель"}, Items(card.idФирмаГород))
        Assert.Null(card.idФирмаГород.Value)
        Assert.Equal({"Иванов Иван", "Петрова Анна"}, Items(card.idРуководитель))
        card.idФирмаСтрана.SelectedIndex = 0
        Assert.Equal({"Москва", "Санкт-Петербург"}, Items(card.idФирмаГород))
        card.idФирмаСтрана.SelectedIndex = 1
        card.idФирмаГород.SelectedIndex = 0
        Assert.True(card.Save())
        ' SQLite's || operator joins both stored ids, country 2 and city 3.
        Assert.Equal("2 3", Scalar("SELECT idФирмаСтрана || ' ' || idФирмаГород FROM [ФИРМЫ список] WHERE idФирма=1"))
    End Sub

    <Fact>
    Public Sub FieldFailingItsPatternBlocksSave()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 1)
        card.Фирма.Text = "Не сохранится"
        card.Email.Text = "не почта"
        ' A bad Email makes Save return False, flags the field and writes nothing, not even the
        ' valid Фирма edit.
        Assert.False(card.Save())
        Assert.True(card.Email.IsFlagged)
        Assert.Equal("Холдинг Альфа", Scalar("SELECT Фирма FROM [ФИРМЫ список] WHERE idФирма=1"))
        card.Email.Text = "info@alfa.ru"
        ' Once the Email matches its pattern, the earlier Фирма edit is saved as well.
        Assert.True(card.Save())
        Assert.Equal("Не сохранится", Scalar("SELECT Фирма FROM [ФИРМЫ список] WHERE idФирма=1"))
    End Sub

    <Fact>
    Public Sub WatermarkNeverReachesDatabase()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 1)
        Assert.Equal("", card.Факс.Text)
        ' The hint text is shown on the field but is not held in Text.
        Assert.Equal("+7(499)123-14-56", card.Факс.My_WaterMarkText)
        card.Save()
        ' The empty field is stored as NULL, not as its watermark.
        Assert.Equal(DBNull.Value, Scalar("SELECT Факс FROM [ФИРМЫ список] WHERE idФирма=1"))
    End Sub

    <Fact>
    Public Sub CardNavigatorLoadsNextRowOfItsGrid()
        Dim card As formКомпании = OpenCard("Каталог_Компании", 2)
        ' The card's navigator walks the catalog grid's rows, here from key 2 to the third and
        ' last row.
        card.PageNavigator1.butNext.PerformClick()
        Assert.Equal("Бета Минск", card.Фирма.Text)
        Assert.Equal("3 / 3", card.PageNavigator1.labPosition.Text)
        card.Фирма.Text = "Бета"
        ' The navigator's save writes the card, which now shows row 3.
        card.PageNavigator1.butSave.PerformClick()
        Assert.Equal("Бета", Scalar("SELECT Фирма FROM [ФИРМЫ список] WHERE idФирма=3"))
    End Sub
End Class
