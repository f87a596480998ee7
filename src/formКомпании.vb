''' <summary>
''' Keeps form fields in step: editing either name box copies Фирма into Фирма1, a Номер of -1
''' becomes idФирма, and Категория gains one country\city entry on first focus.
''' </summary>
Public Class formКомпании

    Private Sub Фирма_TextChanged(sender As Object, e As EventArgs) Handles Фирма.TextChanged, ЮрНазвание.TextChanged
        Фирма1.Text = Фирма.Text
    End Sub

    Private Sub Номер_TextChanged(sender As Object, e As EventArgs) Handles Номер.TextChanged, Пункт.TextChanged
        If IsNumeric(Номер.Text) AndAlso CDbl(Номер.Text) = -1 Then Номер.Text = idФирма.Text
    End Sub

    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter
        ' Static keeps this flag between calls for the same form instance, so the entry is added
        ' only once.
        Static added As Integer
        Dim newItem As String
        If added = 0 Then
            newItem = idФирмаСтрана.Text & "\" & idФирмаГород.Text
            Категория.Items.Add(newItem)
            added = 1
        End If

    End Sub
End Class
