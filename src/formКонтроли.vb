Public Class formКонтроли
    ''' <summary>
    ''' При вводе данных в строку контроля меняем текст в заголовке
    ''' </summary>
    Private Sub Контроль_TextChanged(sender As Object, e As EventArgs) Handles Контроль.TextChanged
        Caption.Text = Контроль.Text()
    End Sub

    ''' <summary>
    ''' Автоматическое формирование категории из номер контроля
    ''' </summary>
    Private Sub butCategory_Click(sender As Object, e As EventArgs)
        'з\д.1
        If Контроль.Text.Length >= 2 Then Категория.Text = Контроль.Text().Substring(0, 1) & "\" & Контроль.Text().Substring(1, 1)
    End Sub

    ''' <summary>
    ''' The key is the tab page Name; if it is renamed, nothing is removed.
    ''' </summary>
    Private Sub formКонтроли_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Убираем вкладку РИСКИ, т.к. образец не имеет рисков
        groupTabs.TabPages.RemoveByKey("Риски")

    End Sub

    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter
        ' Suggestions are built once, while the list is empty and the name has two characters;
        ' later edits do not refresh them.
        If Категория.Items.Count = 0 AndAlso Контроль.Text.Length >= 2 Then
            Категория.Items.Add(Номер.Text + "\" + Пункт.Text)
            Категория.Items.Add(Контроль.Text().Substring(0, 1) & "\" & Контроль.Text().Substring(1, 1))
        End If
    End Sub
End Class
