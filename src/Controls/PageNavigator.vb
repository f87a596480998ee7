Namespace Controls
    ''' <summary>
    ''' Панель навигации: первая, предыдущая, позиция n / N, следующая, последняя запись, новая,
    ''' удалить, сохранить, обновить. Ведет таблицу PageDataGrid1 или, на карточке (Card), саму карточку.
    ''' </summary>
    Public Class PageNavigator
        Inherits UserControl

        Public Enum TypeView
            [Default]
        End Enum

        ''' <summary>Новая строка таблицы, до того как ее правит пользователь.</summary>
        Public Event OnDefaultValuesNeeded(sender As Object, ByRef row As DataRow)

        Public ReadOnly butFirst As New Button With {.Name = "butFirst", .Text = "|<"}
        Public ReadOnly butPrevious As New Button With {.Name = "butPrevious", .Text = "<"}
        ''' <summary>
        ''' Shows "n / N" for the linked grid.
        ''' </summary>
        Public ReadOnly labPosition As New Label With {.Name = "labPosition", .AutoSize = True, .Anchor = AnchorStyles.Left}
        Public ReadOnly butNext As New Button With {.Name = "butNext", .Text = ">"}
        Public ReadOnly butLast As New Button With {.Name = "butLast", .Text = ">|"}
        ''' <summary>
        ''' These four stay hidden until SetDefaultButtons or FormDefault.OpenRecord shows them.
        ''' </summary>
        Public ReadOnly butNew As New Button With {.Name = "butNew", .Text = "Новый", .Visible = False}
        Public ReadOnly butDelete As New Button With {.Name = "butDelete", .Text = "Удалить", .Visible = False}
        Public ReadOnly butSave As New Button With {.Name = "butSave", .Text = "Сохранить", .Visible = False}
        Public ReadOnly butRefresh As New Button With {.Name = "butRefresh", .Text = "Обновить", .Visible = False}

        ''' <summary>
        ''' Set to the grid's DataGridView1 whenever PageDataGrid1 is assigned a grid.
        ''' </summary>
        Public Property DataGridView1 As DataGridView
        ''' <summary>Карточка, которую ведет эта панель (ее собственная панель).</summary>
        Public Property Card As FormDefault

        ''' <summary>
        ''' The grid whose BindingSource the buttons move; the card, if any, follows it.
        ''' </summary>
        Private _grid As PageDataGrid

        Public Sub New()
            ' Not wrapping keeps every button and the label on one row.
            Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoSize = True, .WrapContents = False}
            For Each ctl As Control In New Control() {butFirst, butPrevious, labPosition, butNext, butLast, butNew, butDelete, butSave, butRefresh}
                If TypeOf ctl Is Button Then DirectCast(ctl, Button).AutoSize = True
                panel.Controls.Add(ctl)
            Next
            Controls.Add(panel)
            AddHandler butFirst.Click, Sub() MoveTo(Sub(b) b.MoveFirst())
            AddHandler butPrevious.Click, Sub() MoveTo(Sub(b) b.MovePrevious())
            AddHandler butNext.Click, Sub() MoveTo(Sub(b) b.MoveNext())
            AddHandler butLast.Click, Sub() MoveTo(Sub(b) b.MoveLast())
            ' AddNew makes a table row, which raises TableNewRow so defaults are filled. The
            ' cursor then moves to the new row, which stays Added until SaveChanges.
            AddHandler butNew.Click, Sub() If _grid IsNot Nothing Then _grid.BindingSource1.Position = _grid.BindingSource1.IndexOf(_grid.BindingSource1.AddNew())
            ' With no grid the condition is Nothing, which counts as False. RemoveCurrent only
            ' marks the row, and SaveChanges turns that into a DELETE.
            AddHandler butDelete.Click, Sub() If _grid?.BindingSource1.Count > 0 Then _grid.BindingSource1.RemoveCurrent()
            AddHandler butSave.Click, Sub() Save()
            ' Nothing means the current position is kept.
            AddHandler butRefresh.Click, Sub() Record_Refresh(Nothing)
        End Sub

        Public Property Pager_Exists As Boolean
            Get
                Return labPosition.Visible
            End Get
            Set(value As Boolean)
                ' Hides only the position label; the buttons stay as they are.
                labPosition.Visible = value
            End Set
        End Property

        Public Property PageDataGrid1 As PageDataGrid
            Get
                Return _grid
            End Get
            Set(value As PageDataGrid)
                ' Handlers are taken off the old grid so the label does not follow two grids.
                If _grid IsNot Nothing Then RemoveHandler _grid.BindingSource1.ListChanged, AddressOf ShowPosition
                If _grid IsNot Nothing Then RemoveHandler _grid.BindingSource1.PositionChanged, AddressOf ShowPosition
                _grid = value
                If _grid Is Nothing Then Exit Property
                DataGridView1 = _grid.DataGridView1
                AddHandler _grid.BindingSource1.ListChanged, AddressOf ShowPosition
                AddHandler _grid.BindingSource1.PositionChanged, AddressOf ShowPosition
                ' The label is filled at once instead of waiting for the first change.
                ShowPosition(Nothing, Nothing)
            End Set
        End Property

        Public Sub SetDefaultButtons(view As TypeView)
            ' Every one of the eight buttons becomes visible whatever the view argument is.
            For Each but As Button In {butFirst, butPrevious, butNext, butLast, butNew, butDelete, butSave, butRefresh}
                but.Visible = True
            Next
        End Sub

        Private Sub ShowPosition(sender As Object, e As EventArgs)
            ' e.g. position 0 of 5 shows "1 / 5"; an empty list has position -1 and shows "0 / 0".
            labPosition.Text = (_grid.BindingSource1.Position + 1) & " / " & _grid.BindingSource1.Count
        End Sub

        Private Sub MoveTo(action As Action(Of BindingSource))
            If _grid Is Nothing Then Exit Sub
            action(_grid.BindingSource1)
            ' On a card, each move loads the record for the grid's new current key, so the card
            ' follows the grid.
            If Card IsNot Nothing Then Card.LoadRecord(_grid.CurrentKey())
        End Sub

        Private Sub Save()
            If Card IsNot Nothing Then
                ' The result is not read; a card with a flagged field simply writes nothing.
                Card.Save()
            Else
                _grid?.SaveChanges()
            End If
        End Sub

        ''' <summary>Перечитывает данные; row = Nothing - позиция сохраняется.</summary>
        Public Sub Record_Refresh(row As DataRow)
            If Card IsNot Nothing Then
                ' The card reloads by its own Key; the row argument is not consulted.
                Card.LoadRecord(Card.Key)
            Else
                _grid?.Refill()
            End If
        End Sub

        Friend Sub RaiseDefaultValuesNeeded(sender As Object, ByRef row As DataRow)
            ' Friend so PageDataGrid can raise this event, since a VB event can only be raised by
            ' the class that declares it.
            RaiseEvent OnDefaultValuesNeeded(sender, row)
        End Sub
    End Class
End Namespace
