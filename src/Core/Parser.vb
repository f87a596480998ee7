Namespace Core
    Public Class Parser
        ''' <summary>
        ''' Каждое {Имя} в SQL заменяется значением одноименного элемента формы: MyComboBox дает выбранный
        ''' код, прочие - Text; числа как есть, текст в кавычках с удвоенными ''.
        ''' </summary>
        Public Shared Function FormData(sql As String, form As Control) As String
            Return System.Text.RegularExpressions.Regex.Replace(sql, "\{([^}]+)\}",
                Function(m)
                    Dim ctl As Control = INIT.FindControl(form.Controls, m.Groups(1).Value)
                    Dim value As Object = ""
                    If TypeOf ctl Is Controls.MyComboBox Then
                        value = DirectCast(ctl, Controls.MyComboBox).Value
                    ElseIf ctl IsNot Nothing Then
                        value = ctl.Text
                    End If
                    If IsNumeric(value) Then Return CStr(value)
                    Return "'" & CStr(value).Replace("'", "''") & "'"
                End Function)
        End Function
    End Class
End Namespace
