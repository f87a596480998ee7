Namespace Controls
    ''' <summary>Таблица полей: слева от каждого поля с My_Caption - надпись с этим текстом.</summary>
    Public Class MyPanelTable
        Inherits TableLayoutPanel

        Public Enum ObjectCommand
            None
            [FALSE]
            INSERT
            NA
            ObjectSave
            Дефолт
            Нет
        End Enum

        Public Property My_AutoFormat As Boolean
        Public Property My_Command As ObjectCommand
        Public Property My_GroupID As String
        Public Property My_DatabaseFields As String

        Protected Overrides Sub OnCreateControl()
            ' Copied to a list first because labels are added to Controls inside the loop.
            For Each ctl As Control In Controls.Cast(Of Control).ToList()
                Dim caption As String = ""
                If TypeOf ctl Is MyTextbox Then caption = DirectCast(ctl, MyTextbox).My_Caption
                If TypeOf ctl Is MyComboBox Then caption = DirectCast(ctl, MyComboBox).My_Caption
                Dim cell As TableLayoutPanelCellPosition = GetPositionFromControl(ctl)
                ' A label is added only for a captioned field outside column 0 whose left cell is
                ' empty, e.g. a field at column 2, row 1 gets its label at column 1, row 1. A
                ' later run finds that cell taken and adds nothing.
                If caption = "" OrElse cell.Column < 1 OrElse GetControlFromPosition(cell.Column - 1, cell.Row) IsNot Nothing Then Continue For
                ' Anchored right and right-aligned so the text sits against the field.
                Controls.Add(New Label With {.Text = caption, .AutoSize = True, .Anchor = AnchorStyles.Right, .TextAlign = ContentAlignment.MiddleRight}, cell.Column - 1, cell.Row)
            Next
            MyBase.OnCreateControl()
        End Sub
    End Class
End Namespace
