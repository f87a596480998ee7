Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Controls
    ''' <summary>
    ''' Таблица каталога с панелью навигации PageNavigator1. Правки, новые и удаленные строки
    ''' сохраняются в таблицу TableName меню; двойной щелчок открывает карточку меню.
    ''' </summary>
    Public Class PageDataGrid
        Inherits UserControl

        Public WithEvents DataGridView1 As New DataGridView With {.Name = "DataGridView1", .Dock = DockStyle.Fill}
        Public ReadOnly PageNavigator1 As New PageNavigator With {.Name = "PageNavigator1", .Dock = DockStyle.Bottom, .AutoSize = True}
        Public ReadOnly BindingSource1 As New BindingSource
        ''' <summary>
        ''' Looked up from the tag given to Setting; supplies KeyField, TableName and FormName.
        ''' </summary>
        Public MenuInfo As Core.Menus
        ''' <summary>Значения, которые получает каждая новая строка (столбец = значение).</summary>
        Public DefaultValues As Hashtable

        ''' <summary>
        ''' Query, connection and parameters are kept so Refill can run the same query again.
        ''' </summary>
        Private _sql As String
        Private _connectionID As Integer
        Private _params As DbParameter()

        Public Sub New()
            ' The Fill grid is added before the Bottom navigator, so the navigator is docked first
            ' and the grid takes the remaining space.
            Controls.Add(DataGridView1)
            Controls.Add(PageNavigator1)
        End Sub

        Public Sub Setting(menuTag As String, sql As String, connectionID As Integer, allowEdit As Boolean, multiSelect As Boolean, ParamArray params() As DbParameter)
            ' On tab grids the tag is the table name, so the menu found is the one for that table.
            MenuInfo = Core.INIT.get_MenuTagInfo(menuTag)
            _sql = sql
            _connectionID = connectionID
            _params = params
            DataGridView1.ReadOnly = Not allowEdit
            ' No blank last row: Mono's DataGridView throws when a row is typed into it; New adds rows.
            DataGridView1.AllowUserToAddRows = False
            ' Rows can be deleted from the grid only when it is editable.
            DataGridView1.AllowUserToDeleteRows = allowEdit
            DataGridView1.MultiSelect = multiSelect
            ' Setting loads the data at once.
            Refill()
        End Sub

        ''' <summary>Перечитывает SQL, сохраняя позицию.</summary>
        Public Sub Refill()
            ' The position is read before the data source is replaced.
            Dim position As Integer = BindingSource1.Position
            Dim table As DataTable = Core.INIT.GetDataTable(_sql, _connectionID, _params)
            ' The handler goes on each new table, so new rows always get defaults, whichever table
            ' is current.
            AddHandler table.TableNewRow, AddressOf Table_NewRow
            BindingSource1.DataSource = table
            ' Setting the source to Nothing first makes the grid rebind even though BindingSource1
            ' is the same object.
            DataGridView1.DataSource = Nothing
            DataGridView1.DataSource = BindingSource1
            ' The old position is clamped into the new row range, e.g. 7 with 5 rows gives 4. An
            ' empty table gives -1.
            BindingSource1.Position = Math.Min(Math.Max(position, 0), BindingSource1.Count - 1)
        End Sub

        ''' <summary>Убирает данные и столбцы (до следующего Setting).</summary>
        Public Sub Clear()
            BindingSource1.DataSource = Nothing
            DataGridView1.DataSource = Nothing
            ' Columns are removed as well, so nothing of the old record stays visible until
            ' Setting or Refill binds again.
            DataGridView1.Columns.Clear()
        End Sub

        Private Sub Table_NewRow(sender As Object, e As DataTableNewRowEventArgs)
            Dim row As DataRow = e.Row
            If DefaultValues IsNot Nothing Then
                For Each key As String In DefaultValues.Keys
                    ' Only defaults whose column exists in the table are applied.
                    If row.Table.Columns.Contains(key) Then row(key) = DefaultValues(key)
                Next
            End If
            ' Raised after the defaults are applied, so handlers see them and can overwrite them.
            PageNavigator1.RaiseDefaultValuesNeeded(Me, row)
        End Sub

        ''' <summary>Ключ текущей строки (столбец KeyField меню).</summary>
        Public Function CurrentKey() As Object
            Dim view As DataRowView = BindingSource1.Current
            ' Nothing when the source is empty.
            If view Is Nothing Then Return Nothing
            Return view(MenuInfo.KeyField)
        End Function

        ''' <summary>Записывает добавленные, измененные и удаленные строки в TableName меню.</summary>
        Public Sub SaveChanges()
            ' Pending cell and row edits are committed first, so their RowState is Added or
            ' Modified before the loop reads it.
            DataGridView1.EndEdit()
            BindingSource1.EndEdit()
            ' Nothing after Clear, and then there is nothing to save.
            Dim table As DataTable = BindingSource1.DataSource
            If table Is Nothing Then Exit Sub
            Dim key As String = MenuInfo.KeyField
            ' Only columns present in both the real table and the grid's data are written, and
            ' never the key, so view-only columns are skipped and inserts leave the key to the
            ' database.
            Dim columns As List(Of String) = Core.INIT.TableColumns(MenuInfo.TableName, _connectionID).
                Where(Function(c) table.Columns.Contains(c) AndAlso c <> key).ToList()
            Using conn = Core.INIT.GetConnection(_connectionID)
                For Each row As DataRow In table.Rows
                    Dim params As New List(Of DbParameter)
                    For i As Integer = 0 To columns.Count - 1
                        ' A deleted row's current values cannot be read, so it gets no value
                        ' parameters; it needs only @key.
                        If row.RowState <> DataRowState.Deleted Then params.Add(New SqliteParameter("@p" & i, row(columns(i))))
                    Next
                    Dim sql As String
                    Select Case row.RowState
                        Case DataRowState.Added
                            sql = "INSERT INTO [" & MenuInfo.TableName & "] (" & String.Join(", ", columns.Select(Function(c) "[" & c & "]")) &
                                ") VALUES (" & String.Join(", ", params.Select(Function(p) p.ParameterName)) & "); SELECT last_insert_rowid()"
                        Case DataRowState.Modified
                            sql = "UPDATE [" & MenuInfo.TableName & "] SET " & String.Join(", ", columns.Select(Function(c, i) "[" & c & "]=@p" & i)) &
                                " WHERE [" & key & "]=@key"
                            ' The original key is used, so a row whose key was edited in the grid
                            ' is still found.
                            params.Add(New SqliteParameter("@key", row(key, DataRowVersion.Original)))
                        Case DataRowState.Deleted
                            sql = "DELETE FROM [" & MenuInfo.TableName & "] WHERE [" & key & "]=@key"
                            params.Add(New SqliteParameter("@key", row(key, DataRowVersion.Original)))
                        Case Else
                            ' Unchanged rows are skipped.
                            Continue For
                    End Select
                    Using cmd = Core.INIT.CreateCommand(conn, sql, params)
                        ' ExecuteScalar runs all three statements; only the insert's result is
                        ' used, as the new row's key.
                        Dim id As Object = cmd.ExecuteScalar()
                        If row.RowState = DataRowState.Added Then row(key) = id
                    End Using
                Next
            End Using
            ' Done after every row is written: added and modified rows become unchanged and
            ' deleted rows are removed, so saving again repeats nothing.
            table.AcceptChanges()
        End Sub

        ''' <summary>Открывает карточку меню (FormName) для текущей строки.</summary>
        Public Function OpenCard() As FormDefault
            If MenuInfo Is Nothing OrElse MenuInfo.FormName = "" OrElse BindingSource1.Current Is Nothing Then Return Nothing
            ' Looks up the type named by FormName under galdelix in this assembly; it must derive
            ' from FormDefault and have a constructor with no parameters.
            Dim card As FormDefault = Activator.CreateInstance(GetType(PageDataGrid).Assembly.GetType("galdelix." & MenuInfo.FormName))
            ' The grid is passed so the card's own navigator moves through this grid's rows.
            card.OpenRecord(MenuInfo, CurrentKey(), Me)
            card.Show()
            Return card
        End Function

        Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
            ' The header row has index -1 and opens no card.
            If e.RowIndex >= 0 Then OpenCard()
        End Sub
    End Class
End Namespace
