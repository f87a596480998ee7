<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formКонтроли
    Inherits galdelix.Controls.FormDefault

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Sections = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.idКонтроль = New System.Windows.Forms.TextBox()
        Me.Section1 = New System.Windows.Forms.Panel()
        Me.Caption = New System.Windows.Forms.Label()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.Описание = New System.Windows.Forms.TextBox()
        Me.Риски = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Риски = New galdelix.Controls.PageDataGrid()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.idПроцесс = New galdelix.Controls.MyComboBox()
        Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
        Me.idДолжность = New galdelix.Controls.MyComboBox()
        Me.Контроль = New galdelix.Controls.MyTextbox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Номер = New galdelix.Controls.MyTextbox()
        Me.Пункт = New galdelix.Controls.MyTextbox()
        Me.Sections.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.Section1.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.Риски.SuspendLayout()
        Me.Section0.SuspendLayout()
        Me.MyPanelTable1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Sections
        '
        Me.Sections.ColumnCount = 1
        Me.Sections.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Sections.Controls.Add(Me.FlowLayoutPanel5, 0, 0)
        Me.Sections.Controls.Add(Me.PageNavigator1, 0, 3)
        Me.Sections.Controls.Add(Me.groupTabs, 0, 2)
        Me.Sections.Controls.Add(Me.Section0, 0, 1)
        Me.Sections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Sections.Location = New System.Drawing.Point(0, 0)
        Me.Sections.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Sections.Name = "Sections"
        Me.Sections.RowCount = 4
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.Sections.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.Sections.Size = New System.Drawing.Size(873, 495)
        Me.Sections.TabIndex = 1
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FlowLayoutPanel5.Controls.Add(Me.idКонтроль)
        Me.FlowLayoutPanel5.Controls.Add(Me.Section1)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Padding = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(865, 49)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idКонтроль
        '
        Me.idКонтроль.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idКонтроль.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idКонтроль.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idКонтроль.ForeColor = System.Drawing.Color.Maroon
        Me.idКонтроль.Location = New System.Drawing.Point(6, 7)
        Me.idКонтроль.Margin = New System.Windows.Forms.Padding(2)
        Me.idКонтроль.Name = "idКонтроль"
        Me.idКонтроль.ReadOnly = True
        Me.idКонтроль.Size = New System.Drawing.Size(120, 34)
        Me.idКонтроль.TabIndex = 4
        Me.idКонтроль.TabStop = False
        Me.idКонтроль.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Section1
        '
        Me.Section1.AutoScroll = True
        Me.Section1.AutoSize = True
        Me.Section1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Section1.BackColor = System.Drawing.Color.Teal
        Me.Section1.Controls.Add(Me.Caption)
        Me.Section1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section1.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Section1.ForeColor = System.Drawing.Color.White
        Me.Section1.Location = New System.Drawing.Point(132, 8)
        Me.Section1.Margin = New System.Windows.Forms.Padding(4)
        Me.Section1.Name = "Section1"
        Me.Section1.Size = New System.Drawing.Size(209, 33)
        Me.Section1.TabIndex = 0
        '
        'Caption
        '
        Me.Caption.AutoSize = True
        Me.Caption.BackColor = System.Drawing.Color.Transparent
        Me.Caption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Caption.Font = New System.Drawing.Font("Arial Narrow", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Caption.Location = New System.Drawing.Point(0, 0)
        Me.Caption.Name = "Caption"
        Me.Caption.Size = New System.Drawing.Size(209, 33)
        Me.Caption.TabIndex = 11
        Me.Caption.Text = "Введите контроль"
        Me.Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 462)
        Me.PageNavigator1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PageNavigator1.Name = "PageNavigator1"
        Me.PageNavigator1.PageDataGrid1 = Nothing
        Me.PageNavigator1.Pager_Exists = True
        Me.PageNavigator1.Size = New System.Drawing.Size(865, 27)
        Me.PageNavigator1.TabIndex = 5
        '
        'groupTabs
        '
        Me.groupTabs.Controls.Add(Me.Характеристики)
        Me.groupTabs.Controls.Add(Me.Риски)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 191)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(865, 261)
        Me.groupTabs.TabIndex = 11
        '
        'Характеристики
        '
        Me.Характеристики.AutoScroll = True
        Me.Характеристики.Controls.Add(Me.Описание)
        Me.Характеристики.ForeColor = System.Drawing.Color.Black
        Me.Характеристики.Location = New System.Drawing.Point(4, 26)
        Me.Характеристики.Margin = New System.Windows.Forms.Padding(4)
        Me.Характеристики.Name = "Характеристики"
        Me.Характеристики.Size = New System.Drawing.Size(857, 231)
        Me.Характеристики.TabIndex = 1
        Me.Характеристики.Text = "Характеристики"
        Me.Характеристики.Visible = False
        '
        'Описание
        '
        Me.Описание.BackColor = System.Drawing.Color.White
        Me.Описание.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Описание.ForeColor = System.Drawing.Color.Black
        Me.Описание.Location = New System.Drawing.Point(0, 0)
        Me.Описание.Margin = New System.Windows.Forms.Padding(4)
        Me.Описание.Multiline = True
        Me.Описание.Name = "Описание"
        Me.Описание.Size = New System.Drawing.Size(857, 231)
        Me.Описание.TabIndex = 10
        '
        'Риски
        '
        Me.Риски.AutoScroll = True
        Me.Риски.Controls.Add(Me.PageDataGrid_Риски)
        Me.Риски.ForeColor = System.Drawing.Color.Black
        Me.Риски.Location = New System.Drawing.Point(4, 26)
        Me.Риски.Margin = New System.Windows.Forms.Padding(4)
        Me.Риски.Name = "Риски"
        Me.Риски.Size = New System.Drawing.Size(857, 241)
        Me.Риски.TabIndex = 5
        Me.Риски.Text = "Риски"
        Me.Риски.Visible = False
        '
        'PageDataGrid_Риски
        '
        Me.PageDataGrid_Риски.AutoSize = True
        Me.PageDataGrid_Риски.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageDataGrid_Риски.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDataGrid_Риски.Location = New System.Drawing.Point(0, 0)
        Me.PageDataGrid_Риски.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PageDataGrid_Риски.MinimumSize = New System.Drawing.Size(0, 141)
        Me.PageDataGrid_Риски.Name = "PageDataGrid_Риски"
        Me.PageDataGrid_Риски.Size = New System.Drawing.Size(857, 241)
        Me.PageDataGrid_Риски.TabIndex = 2
        '
        'Section0
        '
        Me.Section0.AutoScroll = True
        Me.Section0.AutoSize = True
        Me.Section0.Controls.Add(Me.MyPanelTable1)
        Me.Section0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section0.Location = New System.Drawing.Point(4, 60)
        Me.Section0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Section0.Name = "Section0"
        Me.Section0.Size = New System.Drawing.Size(865, 124)
        Me.Section0.TabIndex = 3
        '
        'MyPanelTable1
        '
        Me.MyPanelTable1.AutoSize = True
        Me.MyPanelTable1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MyPanelTable1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.MyPanelTable1.ColumnCount = 4
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.Controls.Add(Me.idПроцесс, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 0)
        Me.MyPanelTable1.Controls.Add(Me.idДолжность, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.Контроль, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.Номер, 3, 1)
        Me.MyPanelTable1.Controls.Add(Me.Пункт, 3, 2)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(0, 0)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.FALSE
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 5
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(865, 124)
        Me.MyPanelTable1.TabIndex = 11
        '
        'idПроцесс
        '
        Me.idПроцесс.BackColor = System.Drawing.Color.White
        Me.idПроцесс.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idПроцесс.ForeColor = System.Drawing.Color.Black
        Me.idПроцесс.Location = New System.Drawing.Point(111, 3)
        Me.idПроцесс.My_Caption = "Процесс:"
        Me.idПроцесс.My_ConnectionID = -1
        Me.idПроцесс.My_DataSource = "Combobox_ALL_*"
        Me.idПроцесс.My_Fields = Nothing
        Me.idПроцесс.My_Filter = ""
        Me.idПроцесс.My_Name = "idПроцесс"
        Me.idПроцесс.My_SQL = ""
        Me.idПроцесс.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.FALSE
        Me.idПроцесс.Name = "idПроцесс"
        Me.idПроцесс.Size = New System.Drawing.Size(520, 25)
        Me.idПроцесс.TabIndex = 1
        '
        'idОФМСтатус
        '
        Me.idОФМСтатус.BackColor = System.Drawing.Color.White
        Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМСтатус.ForeColor = System.Drawing.Color.Black
        Me.idОФМСтатус.Location = New System.Drawing.Point(703, 3)
        Me.idОФМСтатус.My_Caption = "Статус:"
        Me.idОФМСтатус.My_ConnectionID = -1
        Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idОФМСтатус.My_Fields = Nothing
        Me.idОФМСтатус.My_Filter = ""
        Me.idОФМСтатус.My_Name = "idОФМСтатус"
        Me.idОФМСтатус.My_SQL = ""
        Me.idОФМСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.FALSE
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(159, 25)
        Me.idОФМСтатус.TabIndex = 7
        '
        'idДолжность
        '
        Me.idДолжность.BackColor = System.Drawing.Color.White
        Me.idДолжность.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idДолжность.ForeColor = System.Drawing.Color.Black
        Me.idДолжность.Location = New System.Drawing.Point(111, 34)
        Me.idДолжность.My_Caption = "Исполнитель:"
        Me.idДолжность.My_ConnectionID = -1
        Me.idДолжность.My_DataSource = "Combobox_ALL_*"
        Me.idДолжность.My_Fields = Nothing
        Me.idДолжность.My_Filter = ""
        Me.idДолжность.My_Name = "idДолжность"
        Me.idДолжность.My_SQL = ""
        Me.idДолжность.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.FALSE
        Me.idДолжность.Name = "idДолжность"
        Me.idДолжность.Size = New System.Drawing.Size(520, 25)
        Me.idДолжность.TabIndex = 2
        '
        'Контроль
        '
        Me.Контроль.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Контроль.ForeColor = System.Drawing.Color.Black
        Me.Контроль.Location = New System.Drawing.Point(111, 65)
        Me.Контроль.My_Caption = "Контроль:"
        Me.Контроль.My_ConnectionID = -1
        Me.Контроль.My_Fields = Nothing
        Me.Контроль.My_Format = Nothing
        Me.Контроль.My_FormatType = galdelix.Controls.MyTextbox.FormatType.FALSE
        Me.Контроль.My_IsMultiselect = False
        Me.Контроль.My_Name = "Контроль"
        Me.Контроль.My_RegularExpression = ""
        Me.Контроль.My_SQL = ""
        Me.Контроль.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Контроль.My_WaterMarkText = ""
        Me.Контроль.Name = "Контроль"
        Me.Контроль.Size = New System.Drawing.Size(520, 25)
        Me.Контроль.TabIndex = 4
        '
        'Категория
        '
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(111, 96)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.TextList
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(520, 25)
        Me.Категория.TabIndex = 29
        '
        'Номер
        '
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(703, 34)
        Me.Номер.My_Caption = "Номер:"
        Me.Номер.My_ConnectionID = -1
        Me.Номер.My_Fields = Nothing
        Me.Номер.My_Format = Nothing
        Me.Номер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.FALSE
        Me.Номер.My_IsMultiselect = False
        Me.Номер.My_Name = "Номер"
        Me.Номер.My_RegularExpression = ""
        Me.Номер.My_SQL = ""
        Me.Номер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Номер.My_WaterMarkText = ""
        Me.Номер.Name = "Номер"
        Me.Номер.Size = New System.Drawing.Size(159, 25)
        Me.Номер.TabIndex = 45
        '
        'Пункт
        '
        Me.Пункт.ForeColor = System.Drawing.Color.Black
        Me.Пункт.Location = New System.Drawing.Point(703, 65)
        Me.Пункт.My_Caption = "Пункт:"
        Me.Пункт.My_ConnectionID = -1
        Me.Пункт.My_Fields = Nothing
        Me.Пункт.My_Format = Nothing
        Me.Пункт.My_FormatType = galdelix.Controls.MyTextbox.FormatType.FALSE
        Me.Пункт.My_IsMultiselect = False
        Me.Пункт.My_Name = "Пункт"
        Me.Пункт.My_RegularExpression = ""
        Me.Пункт.My_SQL = ""
        Me.Пункт.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Пункт.My_WaterMarkText = ""
        Me.Пункт.Name = "Пункт"
        Me.Пункт.Size = New System.Drawing.Size(159, 25)
        Me.Пункт.TabIndex = 43
        '
        'formКонтроли
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(873, 495)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formКонтроли"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка контролей"
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.Section1.ResumeLayout(False)
        Me.Section1.PerformLayout()
        Me.groupTabs.ResumeLayout(False)
        Me.Характеристики.ResumeLayout(False)
        Me.Характеристики.PerformLayout()
        Me.Риски.ResumeLayout(False)
        Me.Риски.PerformLayout()
        Me.Section0.ResumeLayout(False)
        Me.Section0.PerformLayout()
        Me.MyPanelTable1.ResumeLayout(False)
        Me.MyPanelTable1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Section1 As System.Windows.Forms.Panel
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents idПроцесс As galdelix.Controls.MyComboBox
    Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents idДолжность As galdelix.Controls.MyComboBox
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As System.Windows.Forms.TextBox
    Friend WithEvents Риски As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Риски As galdelix.Controls.PageDataGrid
    Friend WithEvents idКонтроль As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Контроль As galdelix.Controls.MyTextbox
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
    Friend WithEvents Пункт As galdelix.Controls.MyTextbox
    Friend WithEvents Номер As galdelix.Controls.MyTextbox
End Class
