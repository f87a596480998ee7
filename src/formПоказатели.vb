''' <summary>
''' Adds a path item to Категория on its first entry, copies Показатель's text into Caption as it
''' changes, and removes the Измерения tab when the form loads.
''' </summary>
Public Class formПоказатели
    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter
        ' Static keeps Once between calls for this form, so later entries add no further items.
        Static Once As Integer = 0
        If Once = 0 Then
            Dim Путь As String = idФирма.Text + "\" + idПроцесс.Text
            Категория.Items.Add(Путь)
            Once = 1
        End If
    End Sub
    Private Sub Показатель_TextChanged(sender As Object, e As EventArgs) Handles Показатель.TextChanged
        Caption.Text = Показатель.Text
    End Sub
    Private Sub formПоказатели_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        groupTabs.TabPages.RemoveByKey("Измерения")
    End Sub
End Class
