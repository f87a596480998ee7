''' <summary>
''' Mirrors the process text into the caption, offers a category code built from that text when the
''' category box is entered, and hides five group tabs on load.
''' </summary>
Public Class formПроцессы
    Private Sub Процесс_TextChanged(sender As Object, e As EventArgs) Handles Процесс.TextChanged
        Caption.Text = Процесс.Text
    End Sub

    ''' <summary>
    ''' Вводим код категории
    ''' </summary>
    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter
        ' Static keeps its value across calls on the same form, so the code is added at most once,
        ' on the first entry while the text has two or more characters.
        Static added As Integer = 0
        Dim value As String

        If added = 0 AndAlso Процесс.Text.Length >= 2 Then
            ' For example, "AB12" gives "A\B".
            value = Процесс.Text.Substring(0, 1) & "\" & Процесс.Text.Substring(1, 1)
            Категория.Items.Add(value)

            added = 1
        End If
    End Sub

    Private Sub formПроцессы_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' RemoveByKey does nothing when no tab has that key.
        groupTabs.TabPages.RemoveByKey("Компании")
        groupTabs.TabPages.RemoveByKey("Источники")
        groupTabs.TabPages.RemoveByKey("Участники")
        groupTabs.TabPages.RemoveByKey("Показатели")
        groupTabs.TabPages.RemoveByKey("Контроли")
    End Sub

End Class
