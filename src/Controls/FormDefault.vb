Imports Mono.Data.Sqlite

Namespace Controls
    ''' <summary>
    ''' Основа карточек: строка TableName меню по ключу в элементах, чье My_Name (или Name) - столбец;
    ''' Save пишет их обратно. Своя PageNavigator1 ходит по строкам таблицы, из которой открыта карточка.
    ''' </summary>
    Public Class FormDefault
        Inherits Form

        ''' <summary>Имена дополнительных вкладок groupTabs.</summary>
        Public Property My_Tabs As String()
        Public MenuInfo As Core.Menus
        ''' <summary>
        ''' Key of the loaded row. LoadRecord sets it even when no row matches, Save uses it in the
        ''' WHERE clause, and the navigator's refresh reloads by it.
        ''' </summary>
        Public Key As Object

        ''' <summary>
        ''' Set only after a successful SetКатегория and never cleared in this class, so later calls
        ''' on the same form add nothing.
        ''' </summary>
        Private _категорияSet As Boolean

        ''' <summary>Mono сжимает форму с AutoSize до ее содержимого, не глядя на MinimumSize: карточка его держит.</summary>
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            ' Width and height are raised to MinimumSize on every bounds change, e.g. a request of
            ' 300x200 with MinimumSize 640x480 becomes 640x480, while position and the specified
            ' flags pass through.
            MyBase.SetBoundsCore(x, y, Math.Max(width, MinimumSize.Width), Math.Max(height, MinimumSize.Height), specified)
        End Sub

        ''' <summary>Открывает карточку для строки меню с ключом key (grid - таблица, откуда она открыта).</summary>
        Public Sub OpenRecord(menu As Core.Menus, key As Object, Optional grid As PageDataGrid = Nothing)
            Me.MenuInfo = menu
            ' Only the form's own navigator is found. FieldControls does not descend into grids,
            ' so a grid's PageNavigator1 never takes its place.
            Dim nav As PageNavigator = OwnNavigator()
            If nav IsNot Nothing Then
                nav.Card = Me
                ' With grid Nothing the move buttons do nothing, because MoveTo exits without a
                ' grid. With a grid, each move reloads this card for the grid's new current row.
                nav.PageDataGrid1 = grid
                nav.butSave.Visible = True
                nav.butRefresh.Visible = True
            End If
            LoadRecord(key)
        End Sub

        ''' <summary>Собственная панель формы (не панель одной из таблиц).</summary>
        Public Function OwnNavigator() As PageNavigator
            ' Returns Nothing when the form has no panel named PageNavigator1; OpenRecord checks
            ' for that.
            Return FieldControls(Me).OfType(Of PageNavigator).FirstOrDefault(Function(n) n.Name = "PageNavigator1")
        End Function

        ''' <summary>Элементы формы, не заходя внутрь таблиц PageDataGrid.</summary>
        Private Iterator Function FieldControls(parent As Control) As IEnumerable(Of Control)
            ' Depth-first, parent before children, so the order follows each Controls collection
            ' as the form was built.
            For Each ctl As Control In parent.Controls
                Yield ctl
                ' The grid itself is still yielded, but its DataGridView and navigator are not, so
                ' grid cells and navigator buttons never count as fields.
                If TypeOf ctl Is PageDataGrid Then Continue For
                For Each child As Control In FieldControls(ctl)
                    Yield child
                Next
            Next
        End Function

        ''' <summary>
        ''' MyTextbox and MyComboBox are tested before TextBox and ComboBox because they inherit
        ''' from them and bind by My_Name. Plain boxes and pickers, MyDateTimePicker included, bind
        ''' by Name. "" means unbound.
        ''' </summary>
        Private Shared Function FieldName(ctl As Control) As String
            If TypeOf ctl Is MyTextbox Then Return DirectCast(ctl, MyTextbox).My_Name
            If TypeOf ctl Is MyComboBox Then Return DirectCast(ctl, MyComboBox).My_Name
            If TypeOf ctl Is TextBox OrElse TypeOf ctl Is ComboBox OrElse TypeOf ctl Is DateTimePicker Then Return ctl.Name
            Return ""
        End Function

        ''' <summary>Связанные элементы; списки с фильтром - последними, после элементов, за которыми они следуют.</summary>
        Private Function BoundControls(table As DataTable) As List(Of Control)
            ' OrderBy on a Boolean puts False before True and is stable, so unfiltered controls
            ' keep tree order and filtered combo boxes come last. The control they filter on
            ' already holds its value when they fill their lists.
            Return FieldControls(Me).Where(Function(c) FieldName(c) <> "" AndAlso table.Columns.Contains(FieldName(c))).
                OrderBy(Function(c) TypeOf c Is MyComboBox AndAlso DirectCast(c, MyComboBox).My_Filter <> "").ToList()
        End Function

        ''' <summary>Загружает строку с ключом key; таблицы вкладок очищаются.</summary>
        Public Sub LoadRecord(key As Object)
            Me.Key = key
            ' The key is passed as a parameter; only the KeyField column name is placed into the
            ' text.
            Dim row As DataRow = Core.INIT.Dlookup(MenuInfo.TableName, "[" & MenuInfo.KeyField & "]=@key", New SqliteParameter("@key", key))
            ' When no row matches, the fields and tab grids keep what they showed, but Key has
            ' already changed.
            If row Is Nothing Then Exit Sub
            For Each ctl As Control In BoundControls(row.Table)
                ' BoundControls was built from this row's table, so every FieldName here is one of
                ' its columns.
                Dim value As Object = row(FieldName(ctl))
                If TypeOf ctl Is MyComboBox Then
                    ' DBNull becomes Nothing, which the combo's Value setter turns into an empty
                    ' selection or empty text.
                    DirectCast(ctl, MyComboBox).Value = If(IsDBNull(value), Nothing, value)
                ElseIf TypeOf ctl Is DateTimePicker Then
                    ' A null date leaves the picker showing whatever date it had before.
                    If Not IsDBNull(value) Then DirectCast(ctl, DateTimePicker).Value = CDate(value)
                Else
                    ' Concatenating with "" turns DBNull into an empty string.
                    ctl.Text = value & ""
                End If
            Next
            ' Tab grids are emptied so they do not keep showing the previous record's rows.
            For Each grid As PageDataGrid In FieldControls(Me).OfType(Of PageDataGrid)
                grid.Clear()
            Next
            Dim tabs As TabControl = Core.INIT.FindControl(Controls, "groupTabs")
            ' Tab tables are filled here only once the form has a handle and a tab is selected.
            ' Before that this step loads nothing.
            If IsHandleCreated AndAlso tabs?.SelectedTab IsNot Nothing Then DoCmd.SetTables(Me)
        End Sub

        ''' <summary>Пишет связанные столбцы в TableName; не сохраняет, пока поле отмечено ошибкой.</summary>
        Public Function Save() As Boolean
            ' One snapshot of the control tree serves both validation and binding.
            Dim fields As List(Of Control) = FieldControls(Me).ToList()
            ' Every MyTextbox is checked again, so a field the user never left still blocks the
            ' save. On the first failure the method returns False and writes nothing.
            For Each box As MyTextbox In fields.OfType(Of MyTextbox)
                If Not box.CheckText() Then Return False
            Next
            Dim columns As List(Of String) = Core.INIT.TableColumns(MenuInfo.TableName, MenuInfo.ConnectionID)
            ' Unlike LoadRecord, the columns come from TableName's own column list, not from a
            ' loaded row. The key field is left out of SET.
            Dim bound As List(Of Control) = fields.Where(Function(c) FieldName(c) <> MenuInfo.KeyField AndAlso columns.Contains(FieldName(c))).ToList()
            Dim params As New List(Of Common.DbParameter)
            ' Parameter @p{i} follows the index in bound, and the SET list below uses the same
            ' index, e.g. three fields give @p0, @p1, @p2.
            For i As Integer = 0 To bound.Count - 1
                Dim value As Object
                If TypeOf bound(i) Is MyComboBox Then
                    value = DirectCast(bound(i), MyComboBox).Value
                ElseIf TypeOf bound(i) Is DateTimePicker Then
                    value = DirectCast(bound(i), DateTimePicker).Value
                Else
                    value = bound(i).Text
                End If
                ' Nothing and empty text are both written as NULL, so a field can never store an
                ' empty string.
                If value Is Nothing OrElse value.ToString = "" Then value = DBNull.Value
                params.Add(New SqliteParameter("@p" & i, value))
            Next
            params.Add(New SqliteParameter("@key", Key))
            ' Gives, for example, "UPDATE [T] SET [Name]=@p0, [Price]=@p1 WHERE [Id]=@key".
            Dim sql As String = "UPDATE [" & MenuInfo.TableName & "] SET " &
                String.Join(", ", bound.Select(Function(c, i) "[" & FieldName(c) & "]=@p" & i)) & " WHERE [" & MenuInfo.KeyField & "]=@key"
            Using conn = Core.INIT.GetConnection(MenuInfo.ConnectionID), cmd = Core.INIT.CreateCommand(conn, sql, params)
                cmd.ExecuteNonQuery()
            End Using
            ' The result of ExecuteNonQuery is not read, so True is returned even when no row
            ' matched Key.
            DoCmd.Refresh_DataGridView()
            Return True
        End Function

        Protected Overrides Sub OnLoad(e As EventArgs)
            Dim tabs As TabControl = Core.INIT.FindControl(Controls, "groupTabs")
            If tabs IsNot Nothing Then
                ' A Nothing My_Tabs counts as empty. Names already present are skipped, so loading
                ' again adds no duplicates. Each name serves as both key and caption.
                For Each name As String In If(My_Tabs, {})
                    If Not tabs.TabPages.ContainsKey(name) Then tabs.TabPages.Add(name, name)
                Next
                ' Every tab switch calls DoCmd.SetTables for this form. The lambda handler is
                ' never removed.
                AddHandler tabs.SelectedIndexChanged, Sub() DoCmd.SetTables(Me)
            End If
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>Один раз на форму добавляет в Категория подсказку a\b (mode "Substring": 1-я буква a и 2-я буква b).</summary>
        Public Sub SetКатегория(a As Control, b As Control, Optional mode As String = "")
            ' Only the first call that gets past this guard and adds an item has any effect.
            If _категорияSet Then Exit Sub
            Dim item As String
            If mode = "Substring" Then
                ' Substring mode needs a to have at least 1 character and b at least 2. Otherwise
                ' it returns without setting the flag, so a later call can still add the item.
                ' Example: "Alpha" and "Beta" give "A\e".
                If a.Text.Length < 1 OrElse b.Text.Length < 2 Then Exit Sub
                item = a.Text.Substring(0, 1) & "\" & b.Text.Substring(1, 1)
            Else
                ' Whole texts, e.g. "Alpha" and "Beta" give "Alpha\Beta".
                item = a.Text & "\" & b.Text
            End If
            ' The hint is only added to the list of the control named Категория; its Text and
            ' selection are left as they were.
            DirectCast(Core.INIT.FindControl(Controls, "Категория"), ComboBox).Items.Add(item)
            _категорияSet = True
        End Sub
    End Class
End Namespace
