''' <summary>
''' Event handlers copy idНРД's text into Номер on button click, keep Caption equal to НРД, and call
''' SetКатегория when Категория gains focus.
''' </summary>
Public Class formДокументы
    Private Sub butCountNumber_Click(sender As Object, e As EventArgs) Handles butCountNumber.Click
        Номер.Text = idНРД.Text
    End Sub


    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter
        SetКатегория(НРД, НРД, "Substring")
    End Sub

    Private Sub НРД_TextChanged(sender As Object, e As EventArgs) Handles НРД.TextChanged
        ' Runs on every change to НРД, so Caption tracks each edit, including clearing it to
        ' empty.
        Caption.Text = НРД.Text
    End Sub
End Class
