' Sets up and fills the data grids on a catalog form's tabs, and supplies default values for new
' grid rows. SetTables reads the selected page of the form's "groupTabs" control. It either
' reloads that page through LoadTabPages or binds the page's own grid once, using a menu tag and a
' query filtered by a placeholder that Parser.FormData resolves against the form. The
' DefaultValuesNeeded_* handlers prefill a new DataRow: firm fields, running numbers from DCount
' plus one, and the current time. Option Compare Text makes every string test here
' case-insensitive, including the page, form and button name matches. Most members catch their own
' exceptions and show them in a MsgBox instead of rethrowing.
Option Compare Text
Imports galdelix.Core

Public Class DoCmd
    ''' <summary>
    ''' Returns False on every path. Only pages named in the Select Case do anything; any other page
    ''' name exits at once.
    ''' </summary>
    Public Shared Function SetTables(ByVal frm As Form, Optional ByVal SQL As String = "") As Boolean
        SetTables = False
        Dim btn As String = ""
        Dim Фирма As formКомпании
        Dim tagMenu As Core.Menus
        Dim div As TabControl = INIT.FindControl(frm.Controls, "groupTabs")
        Dim tp As TabPage = div.SelectedTab
        ' The grid is searched only inside the selected page, so each tab keeps its own grid and
        ' its own configuration.
        Dim dg As Controls.PageDataGrid = INIT.FindControl(tp.Controls, "PageDataGrid*")
        Select Case tp.Name
            ' These pages get no grid binding. The page is rebuilt by LoadTabPages from a
            ' Hashtable holding MenuID and, for company forms or unrecognised forms, ParentID.
            Case "Свойства", "Анализ" ' кнопки {НОВЫЙ элемент,УДАЛИТЬ элемент} не нужны
                Dim HT As New Hashtable
                Select Case frm.Name
                    Case "formКомпании"
                        Фирма = frm
                        tagMenu = INIT.get_MenuTagInfo("Каталог_Компании")
                        HT.Add("ParentID", Фирма.idФирма.Text)
                    Case "formСотрудники"
                        tagMenu = INIT.get_MenuTagInfo("Каталог_Сотрудники")
                    Case Else
                        tagMenu = INIT.get_MenuTagInfo("Каталог_Компании")
                        HT.Add("ParentID", tagMenu.MenuID)
                End Select
                ' Hashtable.Add throws on a duplicate key, and each branch above adds ParentID at
                ' most once, so adding MenuID here cannot collide.
                HT.Add("MenuID", tagMenu.MenuID)
                Controls.MyForm.LoadTabPages(div, {tp.Name}, HT)
                Exit Function
            Case "Сотрудники", "Контактные лица", "Конт_Лица"
                btn = "Каталог_Сотрудники"
                SQL = Parser.FormData("SELECT * FROM [Каталог_Сотрудники_SELECT] WHERE [idФирма]={idФирма}", frm)
                ' Removing before adding leaves exactly one subscription however often the tab is
                ' reselected. RemoveHandler on a handler that is not attached does nothing.
                RemoveHandler dg.PageNavigator1.OnDefaultValuesNeeded, AddressOf DefaultValuesNeeded_User
                AddHandler dg.PageNavigator1.OnDefaultValuesNeeded, AddressOf DefaultValuesNeeded_User
            Case "Подразделения"
                btn = "Каталог_Подразделения"
                SQL = Parser.FormData("SELECT * FROM [Каталог_Подразделения_SELECT] WHERE [idФирма]={idФирма}", frm)
            Case "Должности"
                btn = "Каталог_Должности"
                SQL = Parser.FormData("SELECT * FROM [Каталог_Должности_SELECT] WHERE [idФирма]={idФирма}", frm)
            Case "Функции"
                btn = "Каталог_Функции"
                SQL = Parser.FormData("SELECT * FROM [Каталог_Функции_SELECT] WHERE [idФирма]={idФирма}", frm)
            Case "Показатели"
                btn = "Каталог_Показатели"
                ' Показатели and Процессы filter by idЦель instead of idФирма, so the form must
                ' supply that value for the placeholder.
                SQL = Parser.FormData("SELECT * FROM [Каталог_Показатели_SELECT] WHERE [idЦель]={idЦель}", frm)
            Case "Процессы"
                btn = "Каталог_Процессы"
                SQL = Parser.FormData("SELECT * FROM [Каталог_Процессы_SELECT] WHERE [idЦель]={idЦель}", frm)
            Case "Цели"
                btn = "Каталог_Цели"
                SQL = Parser.FormData("SELECT * FROM [Каталог_Цели_SELECT] WHERE [idФирма]={idФирма}", frm)
            Case "Контроли"
                btn = "Каталог_Контроли"
                SQL = Parser.FormData("SELECT * FROM [Каталог_Контроли_SELECT] WHERE [idФирма]={idФирма}", frm)
            Case "Документы"
                btn = "Каталог_Документы"
                SQL = Parser.FormData("SELECT * FROM [Каталог_Документы_SELECT] WHERE [idФирма]={idФирма}", frm)
            Case "Справочники"
                btn = "Каталог_Справочники"
                SQL = Parser.FormData("SELECT * FROM [Каталог_Справочники_SELECT] WHERE [idФирма]={idФирма}", frm)
            Case "Архив"
                ' Архив is reloaded with no parameter table.
                Controls.MyForm.LoadTabPages(div, {"Архив"}, Nothing)
                Exit Function
            Case Else
                Exit Function
        End Select
        If SQL <> "" Then
            ' A grid with no columns has not been bound yet. Later visits to the same tab keep the
            ' loaded rows and run no new query.
            If dg.DataGridView1.ColumnCount = 0 Then
                dg.Setting(btn, SQL, 0, True, False)
                ' The navigator is linked back to its grid before its buttons are set.
                dg.PageNavigator1.PageDataGrid1 = dg
                dg.PageNavigator1.SetDefaultButtons(Controls.PageNavigator.TypeView.Default)
            End If
        End If
    End Function
    ''' <summary>
    ''' Выполняет обработку события "наступает ввод строки DataGridView1"
    ''' </summary>
    Public Shared Sub DefaultValuesNeeded_Catalog(ByVal sender As Object, ByRef row As DataRow)
        Dim ctl As Control = sender
        Try
            ' The menu tag picks the handler; an unlisted tag leaves the row untouched. The
            ' handlers catch their own errors, so this Catch mainly covers reading the tag.
            Select Case INIT.CurrentMenu.Tag
                Case "Каталог_Сотрудники" ' Форма.SourceObject - это Таблица или Запрос ВЫБОРКИ
                    DefaultValuesNeeded_User(sender, row)
                Case "Каталог_Доверенности"
                    DefaultValuesNeeded_Доверенность(sender, row)
                Case "Каталог_Заказы"
                    DefaultValuesNeeded_Invoice(sender, row)
                Case "Каталог_Оплата"
                    DefaultValuesNeeded_Payment(sender, row)
            End Select
        Catch ex As System.Exception
            MsgBox(ex.Message, vbCritical, "PageDataGrid.DefaultValuesNeeded_Catalog(sender,e)")
        End Try
    End Sub
    ''' <summary>
    ''' Выполняет обработку события "наступает ввод строки DataGridView1" для Каталог_Доверенности 
    ''' </summary>
    Public Shared Sub DefaultValuesNeeded_Доверенность(ByVal sender As Object, ByRef row As DataRow)
        Dim ctl As Control = sender
        Try
            ' Firm fields come from the enclosing company form when there is one. Otherwise they
            ' come from the row Dlookup returns for idФирмаСтатус=1; if that finds nothing, they
            ' stay empty.
            If TypeOf ctl.FindForm Is formКомпании Then
                Dim Фирма As formКомпании = ctl.FindForm
                row("idФирма") = Фирма.idФирма.Text
                row("Фирма") = Фирма.Фирма.Text
            Else
                Dim ФИРМЫ_список As DataRow = INIT.Dlookup("ФИРМЫ список", "idФирмаСтатус=1")
                If Not ФИРМЫ_список Is Nothing Then
                    row("idФирма") = ФИРМЫ_список("idФирма")
                    row("Фирма") = ФИРМЫ_список("Фирма")
                End If
            End If
            Dim tagMenu As Core.Menus = INIT.get_MenuTagInfo("Каталог_Доверенности")
            ' The number is the whole list's count plus one, using the menu's connection and no
            ' criteria. For example, 12 existing rows give number 13, counted across all firms.
            row("Номер") = 1 + INIT.DCount("idДоверенность", "ФИРМЫ доверенности_список", tagMenu.ConnectionID)
            ' Now stores the time of day as well as the date.
            row("ДатаВыдачи") = Now
        Catch ex As System.Exception
            MsgBox(ex.Message, vbCritical, "PageDataGrid.DataGridView1_DefaultValuesNeeded(sender,e)")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same firm defaulting as the power-of-attorney handler, without a number or date.
    ''' SetTables attaches it directly to employee-page navigators.
    ''' </summary>
    Public Shared Sub DefaultValuesNeeded_User(ByVal sender As Object, ByRef row As DataRow)
        Dim ctl As Control = sender
        Try
            If TypeOf ctl.FindForm Is formКомпании Then
                Dim Фирма As formКомпании = ctl.FindForm
                row("idФирма") = Фирма.idФирма.Text
                row("Фирма") = Фирма.Фирма.Text
            Else
                Dim ФИРМЫ_список As DataRow = INIT.Dlookup("ФИРМЫ список", "idФирмаСтатус=1")
                If Not ФИРМЫ_список Is Nothing Then
                    row("idФирма") = ФИРМЫ_список("idФирма")
                    row("Фирма") = ФИРМЫ_список("Фирма")
                End If
            End If
        Catch ex As System.Exception
            MsgBox(ex.Message, vbCritical, "PageDataGrid.DataGridView1_DefaultValuesNeeded(sender,e)")
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same firm defaulting, then writes fixed literal values into the four bank columns
    ''' of every new row.
    ''' </summary>
    Public Shared Sub DefaultValuesNeeded_Bank(ByVal sender As Object, ByRef row As DataRow)
        Dim ctl As Control = sender
        Try
            If TypeOf ctl.FindForm Is formКомпании Then
                Dim Фирма As formКомпании = ctl.FindForm
                row("idФирма") = Фирма.idФирма.Text
                row("Фирма") = Фирма.Фирма.Text
            Else
                Dim ФИРМЫ_список As DataRow = INIT.Dlookup("ФИРМЫ список", "idФирмаСтатус=1")
                If Not ФИРМЫ_список Is Nothing Then
                    row("idФирма") = ФИРМЫ_список("idФирма")
                    row("Фирма") = ФИРМЫ_список("Фирма")
                End If
            End If

            row("БанкБИК") = "44553322"
            row("БанкИмя") = "Банк (ОАО), г.Москва"
            row("БанкNсчета") = "40702810600000000001"
            row("БанкКорСчет") = "30101800000000000001"

        Catch ex As System.Exception
            MsgBox(ex.Message, vbCritical, "PageDataGrid.DataGridView1_DefaultValuesNeeded(sender,e)")
        End Try
    End Sub
    ''' <summary>
    ''' Выполняет обработку события "наступает ввод строки DataGridView1" для Каталог_Заказы 
    ''' </summary>
    Public Shared Sub DefaultValuesNeeded_Invoice(ByVal sender As Object, ByRef row As DataRow)
        Dim ctl As Control = sender
        Try
            ' по нажатию "добавить заказ" в полях: idПоставщик,Поставщик
            ' заносятся данные из таблицы [ФИРМЫ список] 
            ' где выполняется условие idФирмаСтатус=1
            Dim ФИРМЫ_список As DataRow = INIT.Dlookup("ФИРМЫ список", "idФирмаСтатус=1")
            If Not ФИРМЫ_список Is Nothing Then
                row("idПоставщик") = ФИРМЫ_список("idФирма")
                row("Поставщик") = ФИРМЫ_список("Фирма")
            End If
            ' The customer is filled only on a company form; elsewhere only the supplier fields
            ' from the lookup are set.
            If TypeOf ctl.FindForm Is formКомпании Then
                Dim Фирма As formКомпании = ctl.FindForm
                row("idЗаказчик") = Фирма.idФирма.Text
                row("Заказчик") = Фирма.Фирма.Text
            End If
            Dim tagMenu As Core.Menus = INIT.get_MenuTagInfo("Каталог_Заказы")
            ' A count of 41 orders gives "42/" followed by the current four-digit year. The count
            ' is not filtered by year, so numbering does not restart each year.
            row("Номер") = (1 + INIT.DCount("idЗаказ", "ЗАКАЗЫ список", tagMenu.ConnectionID)) & "/" & Now.Year
            row("Дата") = Now
        Catch ex As System.Exception
            MsgBox(ex.Message, vbCritical, "PageDataGrid.DataGridView1_DefaultValuesNeeded(sender,e)")
        End Try
    End Sub
    Public Shared Sub DefaultValuesNeeded_Payment(ByVal sender As Object, ByRef row As DataRow)
        Try
            ' Payment rows only receive the current date and time.
            row("Дата") = Now
        Catch ex As System.Exception
            MsgBox(ex.Message, vbCritical, "PageDataGrid.DataGridView1_DefaultValuesNeeded(sender,e)")
        End Try
    End Sub
    Public Shared Sub frmInvoiceUpdate(idDocum As Integer, Optional frmInvoice As Form = Nothing)
        ' The connection is taken from the current menu, not from the invoice form, so the right
        ' menu must be current when this is called.
        Dim connectionId As Integer = INIT.CurrentMenu.ConnectionID
        INIT.ExecuteNonQueryParams(connectionId, "formUpdateStatOrders", New OleDb.OleDbParameter("@idЗаказ", idDocum))

        If frmInvoice IsNot Nothing Then
            ' Find searches all nested controls and uses the first PageNavigator1 found. Passing
            ' no form runs only the update command.
            Dim ctls As Control() = frmInvoice.Controls.Find("PageNavigator1", True)
            If ctls.Length > 0 Then
                Dim PN As Controls.PageNavigator = ctls(0)
                PN.Record_Refresh(Nothing)
            End If
        End If
    End Sub
    Public Shared Function TopButtonClick(ByVal frm As Object, ByVal ButtonName As String) As Boolean
        TopButtonClick = False
        Try
            ' Only the "Report" button is handled, matched case-insensitively. Any other name
            ' returns False so the caller can handle it.
            If ButtonName = "Report" Then
                TopButtonClick = True
                ' Using disposes the report form after its modal dialog closes.
                Using newfrm As New formReportSupport
                    newfrm.OpenReport(1)
                    newfrm.ShowDialog()
                End Using
            End If
        Catch ex As Exception
            ' A failure while opening the report is shown and reported back as not handled.
            TopButtonClick = False
            MsgBox(ex.Message, vbCritical, "DoCmd.TopButtonClick(frm, ButtonName)")
        End Try
    End Function
    Public Shared Sub Refresh_DataGridView()
        ' Only the first open FormCatalog is refreshed; the loop stops there even if more are
        ' open.
        For Each frm As Form In Application.OpenForms
            If TypeOf frm Is Controls.FormCatalog Then
                Dim PN As Controls.PageNavigator = INIT.FindControl(frm.Controls, "PageNavigator1")
                PN.Record_Refresh(Nothing)
                Exit For
            End If
        Next
    End Sub
End Class
