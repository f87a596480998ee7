''' <summary>
''' Event handlers that copy text between form controls, and on first entry to Категория add an item
''' built from the first two characters of НСИ.
''' </summary>
Public Class formНСИ


    Private Sub butCountNumber_Click(sender As System.Object, e As System.EventArgs) Handles butCountNumber.Click
        Номер.Text = idНСИ.Text
    End Sub


    ''' <summary>
    ''' Определение типа колодки
    ''' </summary>
    Private Sub Категория_Enter(sender As System.Object, e As System.EventArgs) Handles Категория.Enter
        Static added As Integer

        ' The Static flag keeps its value between entries, so only one item is ever added; if НСИ
        ' has fewer than two characters, nothing is added and a later entry tries again. For
        ' example, "AB" adds "A\B".
        If added = 0 AndAlso НСИ.Text.Length >= 2 Then
            Dim s As String
            'Определяем тип по признакам
            s = НСИ.Text.Substring(0, 1) & "\" & НСИ.Text.Substring(1, 1)
            Категория.Items.Add(s)
            added = 1
        End If
    End Sub

    Private Sub НСИ_TextChanged(sender As System.Object, e As System.EventArgs) Handles НСИ.TextChanged
        Caption.Text = НСИ.Text
    End Sub

End Class
