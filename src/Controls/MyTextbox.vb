Namespace Controls
    ''' <summary>
    ''' Поле ввода, связанное со столбцом My_Name. Пока оно пусто и не в фокусе, поверх него видна
    ''' подсказка My_WaterMarkText (в Text она не попадает). Текст, не отвечающий непустому
    ''' My_RegularExpression, при уходе из поля отмечается, и карточка не сохраняется.
    ''' </summary>
    Public Class MyTextbox
        Inherits TextBox

        Public Enum FormatType
            NoType
            NoFormat
            None
            NotFormat
            [FALSE]
            Email
            Url
            Нет
            Текст
        End Enum

        Public Property My_Name As String = ""
        Public Property My_Caption As String = ""
        Public Property My_ConnectionID As Integer = -1
        Public Property My_Fields As String
        Public Property My_Format As String
        Public Property My_FormatType As FormatType
        Public Property My_IsMultiselect As Boolean
        Public Property My_RegularExpression As String = ""
        Public Property My_SQL As String = ""

        ''' <summary>
        ''' A child label filling the box; its Text is the hint, so the hint never becomes the box's
        ''' Text.
        ''' </summary>
        Private ReadOnly _waterMark As New Label With {.AutoSize = False, .Dock = DockStyle.Fill, .Visible = False}
        Private _flagged As Boolean
        ''' <summary>
        ''' Color before the error mark, restored when the mark is cleared.
        ''' </summary>
        Private _backColor As Color

        Public Sub New()
            Controls.Add(_waterMark)
            ' The label covers the box, so a click on it focuses the box, and OnGotFocus then
            ' hides the label.
            AddHandler _waterMark.Click, Sub() Focus()
        End Sub

        Public Property My_WaterMarkText As String
            Get
                Return _waterMark.Text
            End Get
            Set(value As String)
                ' Visibility is worked out again so a new hint appears at once on an empty box.
                _waterMark.Text = value
                ShowWaterMark()
            End Set
        End Property

        Public Property My_WaterMarkColor As Color
            Get
                Return _waterMark.ForeColor
            End Get
            Set(value As Color)
                _waterMark.ForeColor = value
            End Set
        End Property

        ''' <summary>Текст не отвечает My_RegularExpression.</summary>
        Public ReadOnly Property IsFlagged As Boolean
            Get
                Return _flagged
            End Get
        End Property

        Private Sub ShowWaterMark()
            ' Background and font are copied each time so the hint matches the box, including the
            ' error color while flagged.
            _waterMark.BackColor = BackColor
            _waterMark.Font = Font
            ' Visible only when the box is empty, not focused and the hint is not empty.
            _waterMark.Visible = Text = "" AndAlso Not Focused AndAlso _waterMark.Text <> ""
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ShowWaterMark()
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            ShowWaterMark()
            MyBase.OnGotFocus(e)
        End Sub

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            ShowWaterMark()
            MyBase.OnLostFocus(e)
        End Sub

        ''' <summary>Проверяет текст по My_RegularExpression и отмечает поле цветом.</summary>
        Public Function CheckText() As Boolean
            ' An empty pattern turns the check off, and empty text always passes. IsMatch succeeds
            ' on a match anywhere unless the pattern is anchored, e.g. "\d+" accepts "a1".
            Dim bad As Boolean = My_RegularExpression <> "" AndAlso Text <> "" AndAlso
                Not System.Text.RegularExpressions.Regex.IsMatch(Text, My_RegularExpression)
            ' The color is saved only when the box turns bad, so a repeated failure does not save
            ' MistyRose as the original color.
            If bad AndAlso Not _flagged Then
                _backColor = BackColor
                BackColor = Color.MistyRose
            ElseIf Not bad AndAlso _flagged Then
                BackColor = _backColor
            End If
            _flagged = bad
            Return Not bad
        End Function

        Protected Overrides Sub OnLeave(e As EventArgs)
            ' The result is ignored here; leaving the field only marks it, and Save is what
            ' refuses.
            CheckText()
            MyBase.OnLeave(e)
        End Sub
    End Class
End Namespace
