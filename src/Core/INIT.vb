Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Core
    ''' <summary>
    ''' Общие данные программы и доступ к базе (SQLite вместо файла Access).
    ''' </summary>
    Public Class INIT
        ''' <summary>Меню каталога, открытого или активированного последним.</summary>
        Public Shared CurrentMenu As Menus

        ''' <summary>Строка подключения 0: ConnectionString, пока она пуста - Config_InterfaceConnectionString.</summary>
        Public Shared Function ConnectionString(connectionID As Integer) As String
            ConnectionString = My.Settings.ConnectionString
            If String.IsNullOrEmpty(ConnectionString) Then ConnectionString = My.Settings.Config_InterfaceConnectionString
        End Function

        ''' <summary>Путь к файлу базы из строки подключения (|DataDirectory| - папка программы).</summary>
        Public Shared Function DatabaseFile(Optional connectionID As Integer = 0) As String
            ' DbConnectionStringBuilder parses the key=value pairs, so Data Source is found
            ' wherever it stands in the string and whatever the case of its key.
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = ConnectionString(connectionID)
            ' A host can point the database elsewhere by setting DataDirectory on the AppDomain;
            ' when it is not set, the program folder is used.
            Dim dataDirectory As String = AppDomain.CurrentDomain.GetData("DataDirectory")
            If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            ' The token becomes the folder plus a slash, and GetFullPath turns the result into an
            ' absolute path, resolving a relative Data Source against the current directory.
            Return Path.GetFullPath(builder("Data Source").ToString.Replace("|DataDirectory|", dataDirectory & "/"))
        End Function

        ''' <summary>Создает базу из сценария App_Data\*.sql папки программы, если файла базы нет.</summary>
        Public Shared Sub CreateDatabase()
            Dim file As String = DatabaseFile()
            ' An existing file is never touched, so the script runs only when the base is missing.
            If IO.File.Exists(file) Then Exit Sub
            ' The folder must exist before the connection opens, since opening creates the
            ' database file but not its directory.
            Directory.CreateDirectory(Path.GetDirectoryName(file))
            ' The script is named after the database file: a base holding.db is built from
            ' App_Data/holding.sql in the program folder, not in the data folder.
            Dim script As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App_Data", Path.GetFileNameWithoutExtension(file) & ".sql")
            ' Opening the connection creates the empty database file; the whole script then runs
            ' as one command text holding all its statements.
            Using conn = GetConnection(0), cmd = conn.CreateCommand()
                cmd.CommandText = IO.File.ReadAllText(script)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' Each call opens a new connection that the caller owns and must dispose; every helper in
        ''' this class wraps it in Using.
        ''' </summary>
        Public Shared Function GetConnection(connectionID As Integer) As SqliteConnection
            GetConnection = New SqliteConnection(ConnectionString(connectionID))
            GetConnection.Open()
        End Function

        ''' <summary>Команда с параметрами: имена и значения любых DbParameter переходят в SQLite.</summary>
        Public Shared Function CreateCommand(conn As SqliteConnection, sql As String, params As IEnumerable(Of DbParameter)) As SqliteCommand
            CreateCommand = conn.CreateCommand()
            CreateCommand.CommandText = sql
            ' DCount passes Nothing here. A ParamArray called with no arguments gives an empty
            ' array instead, which the loop simply skips.
            If params Is Nothing Then Exit Function
            For Each p As DbParameter In params
                ' Only name and value are copied, so DbType, Size and Direction are dropped and
                ' SQLite binds by the value's own type; this lets OleDb-style parameters run on
                ' SQLite.
                CreateCommand.Parameters.AddWithValue(p.ParameterName, p.Value)
            Next
        End Function

        Public Shared Function GetDataTable(sql As String, connectionID As Integer, ParamArray params() As DbParameter) As DataTable
            GetDataTable = New DataTable()
            ' The connection is closed before returning, so callers get a disconnected table they
            ' can keep after it.
            Using conn = GetConnection(connectionID), cmd = CreateCommand(conn, sql, params), adapter As New SqliteDataAdapter(cmd)
                adapter.Fill(GetDataTable)
            End Using
        End Function

        ''' <summary>Имена столбцов таблицы базы.</summary>
        Public Shared Function TableColumns(table As String, connectionID As Integer) As List(Of String)
            Return GetDataTable("PRAGMA table_info([" & table & "])", connectionID).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("name"))).ToList()
        End Function

        Public Shared Function get_MenuTagInfo(tag As String) As Menus
            ' The tag is passed as a parameter, so it is matched literally; no matching row gives
            ' Nothing rather than an error.
            Dim row As DataRow = Dlookup("Menus", "Tag=@Tag", New SqliteParameter("@Tag", tag))
            If row IsNot Nothing Then Return New Menus(row)
            Return Nothing
        End Function

        Public Shared Function AllMenus() As List(Of Menus)
            Return GetDataTable("SELECT * FROM [Menus] ORDER BY MenuID", 0).Rows.Cast(Of DataRow).Select(Function(r) New Menus(r)).ToList()
        End Function

        ''' <summary>Поиск элемента в глубину; имя может содержать * (оператор Like).</summary>
        Public Shared Function FindControl(controls As Control.ControlCollection, name As String) As Control
            ' The search is depth-first: each control is tested before its children, and a whole
            ' subtree is searched before the next sibling, so the first match in that order wins.
            For Each ctl As Control In controls
                ' Like must match the whole name: * stands for any run of characters and ? for
                ' exactly one.
                If ctl.Name Like name Then Return ctl
                Dim found As Control = FindControl(ctl.Controls, name)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        ''' <summary>Первая строка таблицы, отвечающая условию, или Nothing (подключение 0).</summary>
        Public Shared Function Dlookup(table As String, where As String, ParamArray params() As DbParameter) As DataRow
            ' The where text is spliced in as written, so values belong in params. LIMIT 1 without
            ' ORDER BY leaves it to SQLite which matching row comes first, and lookups always use
            ' connection 0.
            Dim dt As DataTable = GetDataTable("SELECT * FROM [" & table & "] WHERE " & where & " LIMIT 1", 0, params)
            If dt.Rows.Count = 0 Then Return Nothing
            Return dt.Rows(0)
        End Function

        Public Shared Function DCount(field As String, table As String, connectionID As Integer) As Integer
            ' COUNT of a column counts its non-null values, not all rows.
            Using conn = GetConnection(connectionID), cmd = CreateCommand(conn, "SELECT COUNT([" & field & "]) FROM [" & table & "]", Nothing)
                ' SQLite returns the count as a Long; CInt narrows it and throws once the count
                ' passes Integer range.
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>
        ''' Выполняет SQL с параметрами. Имя без пробелов - сохраненный запрос: его текст берется из [Запросы].
        ''' </summary>
        Public Shared Function ExecuteNonQueryParams(connectionID As Integer, sql As String, ParamArray params() As DbParameter) As Integer
            ' SQL with no space after trimming, such as formUpdateStatOrders, is taken as a saved
            ' query name. Its text comes from the SQL column of the [Запросы] row whose Запрос
            ' matches.
            If Not sql.Trim.Contains(" ") Then
                Dim saved As DataRow = Dlookup("Запросы", "Запрос=@Запрос", New SqliteParameter("@Запрос", sql))
                ' With no such row, the name itself runs as SQL. The lookup always reads
                ' connection 0, whatever connectionID the statement then runs on.
                If saved IsNot Nothing Then sql = saved("SQL")
            End If
            Using conn = GetConnection(connectionID), cmd = CreateCommand(conn, sql, params)
                ' Returns the number of rows the statement changed.
                Return cmd.ExecuteNonQuery()
            End Using
        End Function
    End Class
End Namespace
