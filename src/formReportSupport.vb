''' <summary>
''' Окно отчета. Заглушка вместо построителя отчетов: данные отчета показываются таблицей.
''' </summary>
Public Class formReportSupport
    Inherits Form

    Public ReadOnly Отчеты_DataSet1 As New Отчеты_DataSet
    ''' <summary>
    ''' The grid is read-only and has no blank new row, since it only displays report data.
    ''' </summary>
    Public ReadOnly DataGridView1 As New DataGridView With {.Name = "DataGridView1", .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

    Public Sub New()
        Name = "formReportSupport"
        Text = "Отчет"
        Size = New Size(900, 500)
        Controls.Add(DataGridView1)
    End Sub

    ''' <summary>Отчет 1 - техническое задание: данные из [Отчет_Техническое_задание_qry].</summary>
    Public Sub OpenReport(reportID As Integer)
        Dim table As Отчеты_DataSet.Отчет_Техническое_задание_qryDataTable = Отчеты_DataSet1.Отчет_Техническое_задание_qry
        Using conn = Core.INIT.GetConnection(0), cmd = Core.INIT.CreateCommand(conn, "SELECT * FROM [Отчет_Техническое_задание_qry]", Nothing),
              adapter As New Mono.Data.Sqlite.SqliteDataAdapter(cmd)
            ' Fill maps the result columns onto the typed table's columns by name.
            adapter.Fill(table)
        End Using
        ' The grid is bound to the dataset's own typed table rather than to a copy.
        DataGridView1.DataSource = table
    End Sub
End Class
