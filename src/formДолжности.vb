' Shows the selected position as the caption, adds one company\department entry to the category
' list on first entry, and drops two tabs at load.
Imports System.Resources
Imports galdelix.Core

Partial Public Class formДолжности

    Private Sub idДолжность_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles idДолжность.SelectedIndexChanged
        Me.Caption.Text = idДолжность.Text
    End Sub
    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter

        ' The Static flag persists per form instance, so the path built from the current company
        ' and department text is added only on the first Enter.
        Static added As Integer = 0
        If added = 0 Then
            Dim s As String = Me.idФирма.Text & "\" & Me.idПодразделение.Text

            Категория.Items.Add(s)
            added = 1
        End If

    End Sub

    Private Sub formДолжности_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Removes by tab Name; a missing key does nothing.
        groupTabs.TabPages.RemoveByKey("Цели")
        groupTabs.TabPages.RemoveByKey("Сотрудники")

    End Sub
End Class
