Namespace Controls
    ''' <summary>Окно одного каталога: строки представления [Tag_SELECT] в PageDataGrid.</summary>
    Public Class FormCatalog
        Inherits Form

        Public ReadOnly MenuInfo As Core.Menus
        Public ReadOnly PageDataGrid1 As New PageDataGrid With {.Name = "PageDataGrid1", .Dock = DockStyle.Fill}

        Public Sub New(menu As Core.Menus)
            Me.MenuInfo = menu
            ' The name carries the menu Tag, so Tag "Goods" gives "FormCatalog_Goods" and each
            ' catalog window has its own name.
            Name = "FormCatalog_" & menu.Tag
            Text = menu.Caption
            Size = New Size(900, 500)
            Controls.Add(PageDataGrid1)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            Core.INIT.CurrentMenu = MenuInfo
            ' The grid reads the view named after the Tag plus "_SELECT", e.g. [Goods_SELECT],
            ' with editing allowed and single-row selection.
            PageDataGrid1.Setting(MenuInfo.Tag, "SELECT * FROM [" & MenuInfo.Tag & "_SELECT]", MenuInfo.ConnectionID, True, False)
            ' Linking the navigator to the grid gives its move buttons and position label a
            ' BindingSource; before this they have none.
            PageDataGrid1.PageNavigator1.PageDataGrid1 = PageDataGrid1
            PageDataGrid1.PageNavigator1.SetDefaultButtons(PageNavigator.TypeView.Default)
            ' The handler runs for every new grid row, after the grid's own DefaultValues are
            ' applied.
            AddHandler PageDataGrid1.PageNavigator1.OnDefaultValuesNeeded, AddressOf DoCmd.DefaultValuesNeeded_Catalog
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnActivated(e As EventArgs)
            ' Set again on every activation, so after switching between windows
            ' Core.INIT.CurrentMenu is the menu of the window activated last, not the one loaded
            ' last.
            Core.INIT.CurrentMenu = MenuInfo
            MyBase.OnActivated(e)
        End Sub
    End Class
End Namespace
