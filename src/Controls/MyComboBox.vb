Namespace Controls
    ''' <summary>
    ''' Поле со списком, связанное со столбцом My_Name. Список - из представления My_DataSource
    ''' (* - это My_Name): первый столбец код, второй текст; My_Filter - элемент формы, по значению
    ''' которого сужается список. Без такого представления значение - это Text.
    ''' </summary>
    Public Class MyComboBox
        Inherits ComboBox

        Public Enum EnumTypeCombobox
            RW_RW
            ALL
            [Boolean]
            CatalogChild
            CatalogSelf
            Customer
            DataSource
            [FALSE]
            Freeze
            TextList
            DefaultAll
            [Select]
            Нет
            ПриЛокальномзапросе
            Произвольный
            Промежуточный
        End Enum

        ''' <summary>Строка списка: код и текст.</summary>
        Public Class Item
            ''' <summary>
            ''' Code from the list row's first column. The Value setter compares it as text.
            ''' </summary>
            Public Id As Object
            Public Text As String
            ''' <summary>
            ''' The ComboBox shows an item through ToString, so only the text appears in the list.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        Public Property My_Name As String = ""
        Public Property My_Caption As String = ""
        Public Property My_CaptionLabel As Label
        Public Property My_ConnectionID As Integer = -1
        Public Property My_DataSource As String = ""
        Public Property My_Fields As String
        Public Property My_Filter As String = ""
        Public Property My_SQL As String = ""
        Public Property My_TypeCombobox As EnumTypeCombobox

        ''' <summary>
        ''' The whole list view, read once. Nothing means there is no view, and the control then
        ''' acts as a plain text box.
        ''' </summary>
        Private _source As DataTable
        ''' <summary>
        ''' Set before the lookup, so a missing view is not looked up again.
        ''' </summary>
        Private _loaded As Boolean
        ''' <summary>
        ''' Found once and subscribed once, so filter changes do not pile up handlers.
        ''' </summary>
        Private _filterControl As Control
        ''' <summary>
        ''' Last code set or chosen. LoadList reapplies it after each refill.
        ''' </summary>
        Private _value As Object

        ''' <summary>Имя представления списка, или "" если его нет в базе.</summary>
        Private Function SourceName() As String
            If My_DataSource = "" Then Return ""
            ' e.g. My_DataSource "*_List" with My_Name "Color" gives "Color_List".
            Dim name As String = My_DataSource.Replace("*", My_Name)
            ' Any sqlite_master entry with that name counts, whether view or table.
            If Core.INIT.Dlookup("sqlite_master", "name=@name", New Mono.Data.Sqlite.SqliteParameter("@name", name)) Is Nothing Then Return ""
            Return name
        End Function

        ''' <summary>Заполняет список из представления с учетом фильтра; выбранный код сохраняется.</summary>
        Public Sub LoadList()
            If Not _loaded Then
                _loaded = True
                Dim name As String = SourceName()
                ' Read on the first call only. Later refills reuse _source, so rows added to the
                ' database afterwards do not appear.
                If name <> "" Then _source = Core.INIT.GetDataTable("SELECT * FROM [" & name & "]", My_ConnectionID)
            End If
            If _source Is Nothing Then Exit Sub
            Dim filterValue As String = Nothing
            ' Filtering needs the control to be on a form. Until then the list is unfiltered.
            If My_Filter <> "" AndAlso FindForm() IsNot Nothing Then
                If _filterControl Is Nothing Then
                    _filterControl = Core.INIT.FindControl(FindForm.Controls, My_Filter)
                    If _filterControl IsNot Nothing Then AddHandler _filterControl.TextChanged, AddressOf FilterChanged
                End If
                ' Filter value as text; a MyComboBox filter gives its code rather than its shown
                ' text.
                If _filterControl IsNot Nothing Then filterValue = ControlValue(_filterControl) & ""
            End If
            ' Saved before Items.Clear drops the selection, then reapplied through Value once the
            ' list is rebuilt.
            Dim keep As Object = _value
            BeginUpdate()
            Items.Clear()
            For Each row As DataRow In _source.Rows
                ' Compares the view's column named like My_Filter with the filter text, e.g. "2"
                ' keeps rows whose column is "2". An empty filter control keeps only rows where
                ' that column is null or empty.
                If filterValue IsNot Nothing AndAlso CStr(row(My_Filter) & "") <> filterValue Then Continue For
                ' Column 0 is the code and column 1 the shown text; a null text becomes "".
                Items.Add(New Item With {.Id = row(0), .Text = row(1) & ""})
            Next
            EndUpdate()
            ' The kept code is selected again if it is still in the filtered list. Otherwise the
            ' Value setter clears code, selection and text.
            Value = keep
        End Sub

        Private Sub FilterChanged(sender As Object, e As EventArgs)
            ' Any text change in the filter control rebuilds this list.
            LoadList()
        End Sub

        Private Shared Function ControlValue(ctl As Control) As Object
            If TypeOf ctl Is MyComboBox Then Return DirectCast(ctl, MyComboBox).Value
            Return ctl.Text
        End Function

        ''' <summary>Код выбранной строки; без представления списка - Text.</summary>
        Public Property Value As Object
            Get
                ' Without a list view, Value is simply Text.
                If _source Is Nothing Then Return Text
                ' Под Mono выбор из списка меняет Text раньше, чем OnSelectedIndexChanged запомнит код.
                If TypeOf SelectedItem Is Item Then Return DirectCast(SelectedItem, Item).Id
                ' With no Item selected, the remembered code is returned; the setter has already
                ' cleared it when nothing matched.
                Return _value
            End Get
            Set(v As Object)
                ' The first assignment loads the list, so _source is known before it is tested.
                If Not _loaded Then LoadList()
                If _source Is Nothing Then
                    Text = v & ""
                    Exit Property
                End If
                _value = v
                For Each it As Item In Items
                    ' Compared as strings, so an integer 5 matches an Int64 5 or the text "5".
                    If it.Id & "" = v & "" Then
                        SelectedItem = it
                        Exit Property
                    End If
                Next
                ' A code not in the current list is dropped rather than kept, so it does not
                ' return when the filter changes back.
                _value = Nothing
                SelectedIndex = -1
                Text = ""
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            ' Keeps _value in step with the user's choice, so Value still returns it after the
            ' list is refilled.
            If TypeOf SelectedItem Is Item Then _value = DirectCast(SelectedItem, Item).Id
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            ' The list loads on first open if no Value was set before.
            If Not _loaded Then LoadList()
            MyBase.OnDropDown(e)
        End Sub
    End Class
End Namespace
