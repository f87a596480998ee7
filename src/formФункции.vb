''' <summary>
''' On load the form hides three tabs, mirrors Функция's text into Caption, and on the first entry
''' into Категория adds one item joining idФирма and idПодразделение.
''' </summary>
Public Class formФункции

  Private Sub Категория_Enter(sender As Object, e As System.EventArgs) Handles Категория.Enter
    Dim item As String
    ' Static keeps this flag across calls, so the item is added only once per form instance.
    Static iInitDone As Integer = 0
    If iInitDone = 0 Then
      ' For example, "A" and "B" become "A\B".
      item = idФирма.Text & "\" & idПодразделение.Text
      Категория.Items.Add(item)
      iInitDone = 1
    End If

  End Sub

  Private Sub Функция_TextChanged(sender As System.Object, e As System.EventArgs) Handles Функция.TextChanged
    Caption.Text = Функция.Text
  End Sub


  Private Sub formФункции_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    ' RemoveByKey matches each tab page's Name, not its displayed text.
    groupTabs.TabPages.RemoveByKey("Процессы")
    groupTabs.TabPages.RemoveByKey("Должности")
    groupTabs.TabPages.RemoveByKey("Подразделения")

  End Sub
End Class
