''' <summary>Главное окно: пункт меню на каждую строку [Menus] и верхняя кнопка "Report".</summary>
Public Class formMain
    Inherits Form

    Public ReadOnly MenuStrip1 As New MenuStrip With {.Name = "MenuStrip1", .Dock = DockStyle.Left, .LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow}
    Public ReadOnly ToolStrip1 As New ToolStrip With {.Name = "ToolStrip1"}
    Public ReadOnly butReport As New ToolStripButton("Report") With {.Name = "butReport"}

    Public Sub New()
        Name = "formMain"
        Text = "Управление холдингом"
        Size = New Size(900, 600)
        For Each menu As Core.Menus In Core.INIT.AllMenus()
            ' The item is named by the menu's Tag and carries the Menus object itself in its Tag.
            Dim item As New ToolStripMenuItem(menu.Caption) With {.Name = menu.Tag, .Tag = menu}
            ' VB gives each For Each pass its own menu variable, so each item opens its own
            ' catalog.
            AddHandler item.Click, Sub() OpenCatalog(menu)
            MenuStrip1.Items.Add(item)
        Next
        ToolStrip1.Items.Add(butReport)
        AddHandler butReport.Click, Sub() DoCmd.TopButtonClick(Me, "Report")
        Controls.Add(MenuStrip1)
        Controls.Add(ToolStrip1)
        MainMenuStrip = MenuStrip1
    End Sub

    ''' <summary>Открывает окно каталога меню.</summary>
    Public Function OpenCatalog(menu As Core.Menus) As Controls.FormCatalog
        ' Every click builds a new window, so opening the same menu twice shows two catalogs.
        OpenCatalog = New Controls.FormCatalog(menu)
        OpenCatalog.Show()
    End Function
End Class
