Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Controls
    ''' <summary>
    ''' Holds only a shared helper; there is no instance state.
    ''' </summary>
    Public Class MyForm
        ''' <summary>
        ''' Каждой названной вкладке - PageDataGrid на таблице того же имени, отобранной по парам
        ''' столбец = значение из ht (Nothing - все строки); новые строки получают эти значения.
        ''' </summary>
        Public Shared Sub LoadTabPages(tabs As TabControl, names As String(), ht As Hashtable)
            For Each name As String In names
                ' Pages are looked up by key, and a name with no page is skipped.
                Dim page As TabPage = tabs.TabPages(name)
                If page Is Nothing Then Continue For
                Dim grid As PageDataGrid = page.Controls.OfType(Of PageDataGrid).FirstOrDefault()
                ' Each page gets its grid once; later calls reuse it and only change its query.
                If grid Is Nothing Then
                    grid = New PageDataGrid With {.Name = "PageDataGrid_" & name, .Dock = DockStyle.Fill}
                    page.Controls.Add(grid)
                End If
                Dim where As New List(Of String)
                Dim params As New List(Of DbParameter)
                If ht IsNot Nothing Then
                    For Each column As String In ht.Keys
                        ' Each parameter is named after its column, e.g. {"OrderId": 7} gives
                        ' "WHERE [OrderId]=@OrderId" with 7 as the value; several pairs are joined
                        ' with AND.
                        where.Add("[" & column & "]=@" & column)
                        params.Add(New SqliteParameter("@" & column, ht(column)))
                    Next
                End If
                ' The same pairs fill new rows, so rows added on the tab still match its filter.
                grid.DefaultValues = ht
                ' Connection id 0 is used for every tab, with editing on and single selection.
                grid.Setting(name, "SELECT * FROM [" & name & "]" & If(where.Count > 0, " WHERE " & String.Join(" AND ", where), ""), 0, True, False, params.ToArray())
                grid.PageNavigator1.PageDataGrid1 = grid
                grid.PageNavigator1.SetDefaultButtons(PageNavigator.TypeView.Default)
            Next
        End Sub
    End Class
End Namespace
