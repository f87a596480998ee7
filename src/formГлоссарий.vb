''' <summary>
''' Copies the term into the caption as it is typed, and adds one category item built from the
''' term's first two characters when the category box is entered.
''' </summary>
Public Class formГлоссарий

    Private Sub Термин_TextChanged(sender As Object, e As EventArgs) Handles Термин.TextChanged
        Caption.Text = Me.Термин.Text
    End Sub

    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter
        ' Static keeps this flag between calls, so the item is added only once per form, and only
        ' after the term reaches two characters.
        Static added As Integer = 0
        If added = 0 AndAlso Термин.Text.Length >= 2 Then
            Dim item As String
            ' For example, the term "Ab" gives "A\b".
            item = Термин.Text.Substring(0, 1) & "\" & Термин.Text.Substring(1, 1)
            Категория.Items.Add(item)
            added = 1
        End If
    End Sub

End Class
