''' <summary>
''' Keeps Caption in step with Подразделение as it is typed, and seeds an empty Категория list with
''' one entry built from the two id fields when the list is entered.
''' </summary>
Public Class formПодразделения

    Private Sub Подразделение_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Подразделение.TextChanged
        Caption.Text = Подразделение.Text
    End Sub

    Private Sub Категория_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Категория.Enter
        ' Seeding happens only while the list is empty, so later entries add nothing, even if the
        ' ids have changed since; for example, ids "A" and "B" give "A\B".
        If Категория.Items.Count = 0 Then
            Категория.Items.Add(idФирма.Text & "\" & idПодразделениеParent.Text)
        End If
    End Sub
End Class
