''' <summary>
''' Keeps ФИО set to the surname and first name joined by a space, and on the first entry to
''' Категория adds one item built from ФИО's first two characters.
''' </summary>
Public Class formСотрудники

    Private Sub Фамилия_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Фамилия.TextChanged
        ФИО.Text = Фамилия.Text & " " & Имя.Text
    End Sub
    Private Sub Имя_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Имя.TextChanged
        ФИО.Text = Фамилия.Text & " " & Имя.Text
    End Sub
    Private Sub Категория_Enter(sender As Object, e As System.EventArgs) Handles Категория.Enter
        ' The Static value persists between calls for this form instance, so the item is added at
        ' most once.
        Static added As Integer = 0
        If added = 0 AndAlso ФИО.Text.Length >= 2 Then
            ' For example, ФИО "Ab Cd" yields "A\b".
            Dim item As String = ФИО.Text.Substring(0, 1) & "\" & ФИО.Text.Substring(1, 1)
            Категория.Items.Add(item)
            added = 1
        End If
    End Sub
 
End Class
