Namespace Core
    ''' <summary>
    ''' Одна строка таблицы [Menus]: каталог, его таблица, ключ и карточка.
    ''' </summary>
    Public Class Menus
        Public MenuID As Integer
        Public Tag As String
        Public Caption As String
        Public ConnectionID As Integer
        Public TableName As String
        Public KeyField As String
        Public FormName As String

        ''' <summary>
        ''' Text fields use &amp; "" so that a NULL value becomes an empty string; MenuID and
        ''' ConnectionID are converted directly, so a NULL there throws.
        ''' </summary>
        Public Sub New(row As DataRow)
            MenuID = row("MenuID")
            Tag = row("Tag") & ""
            Caption = row("Caption") & ""
            ConnectionID = row("ConnectionID")
            TableName = row("TableName") & ""
            KeyField = row("KeyField") & ""
            FormName = row("FormName") & ""
        End Sub
    End Class
End Namespace
