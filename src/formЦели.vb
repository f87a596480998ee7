''' <summary>
''' Fills Категория once, on first focus, with two backslash-joined field pairs, and mirrors Цель's
''' text into Caption.
''' </summary>
Public Class formЦели

    Private Sub Категория_Enter(sender As Object, e As EventArgs) Handles Категория.Enter
        ' Static keeps IsDone between events, so later Enters add nothing; "12" and "3" give
        ' "12\3".
        Static IsDone As Integer = 0
        If IsDone = 0 Then
            Dim item As String
            item = idФирма.Text + "\" + idПодразделение.Text
            Категория.Items.Add(item)
            item = Номер.Text + "\" + Пункт.Text
            Категория.Items.Add(item)
            IsDone = 1
        End If


    End Sub

    Private Sub Цель_TextChanged(sender As Object, e As EventArgs) Handles Цель.TextChanged
        Caption.Text = Цель.text
    End Sub
End Class
