Namespace Controls
    ''' <summary>Поле даты, связанное со столбцом своего имени (Name).</summary>
    Public Class MyDateTimePicker
        Inherits DateTimePicker
    End Class
End Namespace
