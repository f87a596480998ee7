<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formПодразделения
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
        Me.Section1 = New System.Windows.Forms.Panel()
        Me.Caption = New System.Windows.Forms.Label()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.idФирма = New galdelix.Controls.MyComboBox()
        Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
        Me.Пункт = New galdelix.Controls.MyTextbox()
        Me.Номер = New galdelix.Controls.MyTextbox()
        Me.Подразделение = New galdelix.Controls.MyTextbox()
        Me.КраткоеНазвание = New galdelix.Controls.MyTextbox()
        Me.idПодразделениеParent = New galdelix.Controls.MyComboBox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Sections = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.idПодразделение = New galdelix.Controls.MyTextbox()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.Описание = New galdelix.Controls.MyTextbox()
        Me.Должности = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Должности = New galdelix.Controls.PageDataGrid()
        Me.Функции = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Показатели = New galdelix.Controls.PageDataGrid()
        Me.Цели = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Процессы = New galdelix.Controls.PageDataGrid()
        Me.Section1.SuspendLayout()
        Me.Section0.SuspendLayout()
        Me.MyPanelTable1.SuspendLayout()
        Me.Sections.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.Должности.SuspendLayout()
        Me.Функции.SuspendLayout()
        Me.Цели.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Section1.Size = New System.Drawing.Size(276, 33)
        Me.Section1.TabIndex = 0
        '
        'Caption
        '
        Me.Caption.AutoSize = True
        Me.Caption.BackColor = System.Drawing.Color.Transparent
        Me.Caption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Caption.Font = New System.Drawing.Font("Arial Narrow", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Caption.Location = New System.Drawing.Point(0, 0)
        Me.Caption.Margin = New System.Windows.Forms.Padding(0)
        Me.Caption.Name = "Caption"
        Me.Caption.Size = New System.Drawing.Size(276, 33)
        Me.Caption.TabIndex = 11
        Me.Caption.Text = "Введите подразделение"
        Me.Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Section0
        '
        Me.Section0.AutoScroll = True
        Me.Section0.AutoSize = True
        Me.Section0.Controls.Add(Me.MyPanelTable1)
        Me.Section0.Controls.Add(Me.FlowLayoutPanel3)
        Me.Section0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section0.Location = New System.Drawing.Point(4, 60)
        Me.Section0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Section0.Name = "Section0"
        Me.Section0.Size = New System.Drawing.Size(881, 155)
        Me.Section0.TabIndex = 3
        '
        'MyPanelTable1
        '
        Me.MyPanelTable1.AutoSize = True
        Me.MyPanelTable1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MyPanelTable1.ColumnCount = 4
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.Controls.Add(Me.idФирма, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 0)
        Me.MyPanelTable1.Controls.Add(Me.Пункт, 3, 1)
        Me.MyPanelTable1.Controls.Add(Me.Номер, 3, 2)
        Me.MyPanelTable1.Controls.Add(Me.Подразделение, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.КраткоеНазвание, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.idПодразделениеParent, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 4)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(0, 0)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.Нет
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 6
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(881, 155)
        Me.MyPanelTable1.TabIndex = 1
        '
        'idФирма
        '
        Me.idФирма.BackColor = System.Drawing.Color.White
        Me.idФирма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idФирма.ForeColor = System.Drawing.Color.Black
        Me.idФирма.Location = New System.Drawing.Point(198, 3)
        Me.idФирма.My_Caption = "Компания:"
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_DataSource = "Combobox_ALL_*"
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Filter = ""
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Нет
        Me.idФирма.Name = "idФирма"
        Me.idФирма.Size = New System.Drawing.Size(430, 25)
        Me.idФирма.TabIndex = 0
        '
        'idОФМСтатус
        '
        Me.idОФМСтатус.BackColor = System.Drawing.Color.White
        Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМСтатус.ForeColor = System.Drawing.Color.Black
        Me.idОФМСтатус.Location = New System.Drawing.Point(700, 3)
        Me.idОФМСтатус.MinimumSize = New System.Drawing.Size(178, 0)
        Me.idОФМСтатус.My_Caption = "Статус:"
        Me.idОФМСтатус.My_ConnectionID = -1
        Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idОФМСтатус.My_Fields = Nothing
        Me.idОФМСтатус.My_Filter = ""
        Me.idОФМСтатус.My_Name = "idОФМСтатус"
        Me.idОФМСтатус.My_SQL = ""
        Me.idОФМСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Нет
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(178, 25)
        Me.idОФМСтатус.TabIndex = 7
        '
        'Пункт
        '
        Me.Пункт.BackColor = System.Drawing.Color.White
        Me.Пункт.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Пункт.ForeColor = System.Drawing.Color.Black
        Me.Пункт.Location = New System.Drawing.Point(700, 34)
        Me.Пункт.My_Caption = "Пункт:"
        Me.Пункт.My_ConnectionID = -1
        Me.Пункт.My_Fields = Nothing
        Me.Пункт.My_Format = Nothing
        Me.Пункт.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Нет
        Me.Пункт.My_IsMultiselect = False
        Me.Пункт.My_Name = "Пункт"
        Me.Пункт.My_RegularExpression = ""
        Me.Пункт.My_SQL = ""
        Me.Пункт.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Пункт.My_WaterMarkText = ""
        Me.Пункт.Name = "Пункт"
        Me.Пункт.Size = New System.Drawing.Size(178, 25)
        Me.Пункт.TabIndex = 8
        '
        'Номер
        '
        Me.Номер.BackColor = System.Drawing.Color.White
        Me.Номер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(700, 65)
        Me.Номер.My_Caption = "Номер:"
        Me.Номер.My_ConnectionID = -1
        Me.Номер.My_Fields = Nothing
        Me.Номер.My_Format = Nothing
        Me.Номер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Нет
        Me.Номер.My_IsMultiselect = False
        Me.Номер.My_Name = "Номер"
        Me.Номер.My_RegularExpression = ""
        Me.Номер.My_SQL = ""
        Me.Номер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Номер.My_WaterMarkText = ""
        Me.Номер.Name = "Номер"
        Me.Номер.Size = New System.Drawing.Size(178, 25)
        Me.Номер.TabIndex = 9
        '
        'Подразделение
        '
        Me.Подразделение.BackColor = System.Drawing.Color.White
        Me.Подразделение.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Подразделение.ForeColor = System.Drawing.Color.Black
        Me.Подразделение.Location = New System.Drawing.Point(198, 34)
        Me.Подразделение.My_Caption = "Подразделение:"
        Me.Подразделение.My_ConnectionID = -1
        Me.Подразделение.My_Fields = Nothing
        Me.Подразделение.My_Format = Nothing
        Me.Подразделение.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Нет
        Me.Подразделение.My_IsMultiselect = False
        Me.Подразделение.My_Name = "Подразделение"
        Me.Подразделение.My_RegularExpression = ""
        Me.Подразделение.My_SQL = ""
        Me.Подразделение.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Подразделение.My_WaterMarkText = ""
        Me.Подразделение.Name = "Подразделение"
        Me.Подразделение.Size = New System.Drawing.Size(430, 25)
        Me.Подразделение.TabIndex = 3
        '
        'КраткоеНазвание
        '
        Me.КраткоеНазвание.BackColor = System.Drawing.Color.White
        Me.КраткоеНазвание.Dock = System.Windows.Forms.DockStyle.Fill
        Me.КраткоеНазвание.ForeColor = System.Drawing.Color.Black
        Me.КраткоеНазвание.Location = New System.Drawing.Point(198, 65)
        Me.КраткоеНазвание.My_Caption = "Краткое название:"
        Me.КраткоеНазвание.My_ConnectionID = -1
        Me.КраткоеНазвание.My_Fields = Nothing
        Me.КраткоеНазвание.My_Format = Nothing
        Me.КраткоеНазвание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Нет
        Me.КраткоеНазвание.My_IsMultiselect = False
        Me.КраткоеНазвание.My_Name = "КраткоеНазвание"
        Me.КраткоеНазвание.My_RegularExpression = ""
        Me.КраткоеНазвание.My_SQL = ""
        Me.КраткоеНазвание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.КраткоеНазвание.My_WaterMarkText = ""
        Me.КраткоеНазвание.Name = "КраткоеНазвание"
        Me.КраткоеНазвание.Size = New System.Drawing.Size(430, 25)
        Me.КраткоеНазвание.TabIndex = 31
        '
        'idПодразделениеParent
        '
        Me.idПодразделениеParent.BackColor = System.Drawing.Color.White
        Me.idПодразделениеParent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idПодразделениеParent.ForeColor = System.Drawing.Color.Black
        Me.idПодразделениеParent.Location = New System.Drawing.Point(198, 96)
        Me.idПодразделениеParent.My_Caption = "Выш.-щее подразделение:"
        Me.idПодразделениеParent.My_ConnectionID = -1
        Me.idПодразделениеParent.My_DataSource = "Combobox_ALL_*"
        Me.idПодразделениеParent.My_Fields = Nothing
        Me.idПодразделениеParent.My_Filter = ""
        Me.idПодразделениеParent.My_Name = "idПодразделениеParent"
        Me.idПодразделениеParent.My_SQL = ""
        Me.idПодразделениеParent.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Нет
        Me.idПодразделениеParent.Name = "idПодразделениеParent"
        Me.idПодразделениеParent.Size = New System.Drawing.Size(430, 25)
        Me.idПодразделениеParent.TabIndex = 4
        '
        'Категория
        '
        Me.MyPanelTable1.SetColumnSpan(Me.Категория, 3)
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(198, 127)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ПриЛокальномзапросе
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(680, 25)
        Me.Категория.TabIndex = 1589
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.AutoSize = True
        Me.FlowLayoutPanel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(0, 0)
        Me.FlowLayoutPanel3.TabIndex = 23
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
        Me.Sections.Size = New System.Drawing.Size(889, 564)
        Me.Sections.TabIndex = 1
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FlowLayoutPanel5.Controls.Add(Me.idПодразделение)
        Me.FlowLayoutPanel5.Controls.Add(Me.Section1)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Padding = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(881, 49)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idПодразделение
        '
        Me.idПодразделение.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idПодразделение.Dock = System.Windows.Forms.DockStyle.Left
        Me.idПодразделение.Font = New System.Drawing.Font("Arial", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idПодразделение.ForeColor = System.Drawing.Color.Black
        Me.idПодразделение.Location = New System.Drawing.Point(6, 6)
        Me.idПодразделение.Margin = New System.Windows.Forms.Padding(2)
        Me.idПодразделение.My_Caption = ""
        Me.idПодразделение.My_ConnectionID = -1
        Me.idПодразделение.My_Fields = Nothing
        Me.idПодразделение.My_Format = Nothing
        Me.idПодразделение.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Нет
        Me.idПодразделение.My_IsMultiselect = False
        Me.idПодразделение.My_Name = "idПодразделение"
        Me.idПодразделение.My_RegularExpression = ""
        Me.idПодразделение.My_SQL = ""
        Me.idПодразделение.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idПодразделение.My_WaterMarkText = ""
        Me.idПодразделение.Name = "idПодразделение"
        Me.idПодразделение.ReadOnly = True
        Me.idПодразделение.Size = New System.Drawing.Size(120, 39)
        Me.idПодразделение.TabIndex = 4
        Me.idПодразделение.TabStop = False
        Me.idПодразделение.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 531)
        Me.PageNavigator1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PageNavigator1.Name = "PageNavigator1"
        Me.PageNavigator1.PageDataGrid1 = Nothing
        Me.PageNavigator1.Pager_Exists = True
        Me.PageNavigator1.Size = New System.Drawing.Size(881, 27)
        Me.PageNavigator1.TabIndex = 5
        '
        'groupTabs
        '
        Me.groupTabs.Controls.Add(Me.Характеристики)
        Me.groupTabs.Controls.Add(Me.Должности)
        Me.groupTabs.Controls.Add(Me.Функции)
        Me.groupTabs.Controls.Add(Me.Цели)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 222)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(881, 299)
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
        Me.Характеристики.Size = New System.Drawing.Size(873, 269)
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
        Me.Описание.My_Caption = ""
        Me.Описание.My_ConnectionID = -1
        Me.Описание.My_Fields = Nothing
        Me.Описание.My_Format = Nothing
        Me.Описание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Нет
        Me.Описание.My_IsMultiselect = False
        Me.Описание.My_Name = "Описание"
        Me.Описание.My_RegularExpression = ""
        Me.Описание.My_SQL = ""
        Me.Описание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Описание.My_WaterMarkText = ""
        Me.Описание.Name = "Описание"
        Me.Описание.Size = New System.Drawing.Size(873, 269)
        Me.Описание.TabIndex = 10
        '
        'Должности
        '
        Me.Должности.Controls.Add(Me.PageDataGrid_Должности)
        Me.Должности.Location = New System.Drawing.Point(4, 26)
        Me.Должности.Name = "Должности"
        Me.Должности.Size = New System.Drawing.Size(873, 282)
        Me.Должности.TabIndex = 7
        Me.Должности.Text = "Должности"
        Me.Должности.UseVisualStyleBackColor = True
        '
        'PageDataGrid_Должности
        '
        Me.PageDataGrid_Должности.AutoSize = True
        Me.PageDataGrid_Должности.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageDataGrid_Должности.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDataGrid_Должности.Location = New System.Drawing.Point(0, 0)
        Me.PageDataGrid_Должности.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PageDataGrid_Должности.MinimumSize = New System.Drawing.Size(0, 168)
        Me.PageDataGrid_Должности.Name = "PageDataGrid_Должности"
        Me.PageDataGrid_Должности.Size = New System.Drawing.Size(873, 282)
        Me.PageDataGrid_Должности.TabIndex = 3
        '
        'Функции
        '
        Me.Функции.AutoScroll = True
        Me.Функции.Controls.Add(Me.PageDataGrid_Показатели)
        Me.Функции.ForeColor = System.Drawing.Color.Black
        Me.Функции.Location = New System.Drawing.Point(4, 26)
        Me.Функции.Margin = New System.Windows.Forms.Padding(4)
        Me.Функции.Name = "Функции"
        Me.Функции.Size = New System.Drawing.Size(873, 282)
        Me.Функции.TabIndex = 5
        Me.Функции.Text = "Функции"
        Me.Функции.Visible = False
        '
        'PageDataGrid_Показатели
        '
        Me.PageDataGrid_Показатели.AutoSize = True
        Me.PageDataGrid_Показатели.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageDataGrid_Показатели.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDataGrid_Показатели.Location = New System.Drawing.Point(0, 0)
        Me.PageDataGrid_Показатели.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PageDataGrid_Показатели.MinimumSize = New System.Drawing.Size(0, 141)
        Me.PageDataGrid_Показатели.Name = "PageDataGrid_Показатели"
        Me.PageDataGrid_Показатели.Size = New System.Drawing.Size(873, 282)
        Me.PageDataGrid_Показатели.TabIndex = 2
        '
        'Цели
        '
        Me.Цели.AutoScroll = True
        Me.Цели.Controls.Add(Me.PageDataGrid_Процессы)
        Me.Цели.ForeColor = System.Drawing.Color.Black
        Me.Цели.Location = New System.Drawing.Point(4, 26)
        Me.Цели.Margin = New System.Windows.Forms.Padding(4)
        Me.Цели.Name = "Цели"
        Me.Цели.Size = New System.Drawing.Size(873, 282)
        Me.Цели.TabIndex = 2
        Me.Цели.Text = "Цели"
        Me.Цели.Visible = False
        '
        'PageDataGrid_Процессы
        '
        Me.PageDataGrid_Процессы.AutoSize = True
        Me.PageDataGrid_Процессы.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageDataGrid_Процессы.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDataGrid_Процессы.Location = New System.Drawing.Point(0, 0)
        Me.PageDataGrid_Процессы.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PageDataGrid_Процессы.MinimumSize = New System.Drawing.Size(0, 119)
        Me.PageDataGrid_Процессы.Name = "PageDataGrid_Процессы"
        Me.PageDataGrid_Процессы.Size = New System.Drawing.Size(873, 282)
        Me.PageDataGrid_Процессы.TabIndex = 1
        '
        'formПодразделения
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(889, 564)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formПодразделения"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка подразделения"
        Me.Section1.ResumeLayout(False)
        Me.Section1.PerformLayout()
        Me.Section0.ResumeLayout(False)
        Me.Section0.PerformLayout()
        Me.MyPanelTable1.ResumeLayout(False)
        Me.MyPanelTable1.PerformLayout()
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.groupTabs.ResumeLayout(False)
        Me.Характеристики.ResumeLayout(False)
        Me.Характеристики.PerformLayout()
        Me.Должности.ResumeLayout(False)
        Me.Должности.PerformLayout()
        Me.Функции.ResumeLayout(False)
        Me.Функции.PerformLayout()
        Me.Цели.ResumeLayout(False)
        Me.Цели.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Section1 As System.Windows.Forms.Panel
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents Номер As galdelix.Controls.MyTextbox
    Friend WithEvents Пункт As galdelix.Controls.MyTextbox
    Friend WithEvents Подразделение As galdelix.Controls.MyTextbox
    Friend WithEvents idПодразделениеParent As galdelix.Controls.MyComboBox
    Friend WithEvents idФирма As galdelix.Controls.MyComboBox
    Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As galdelix.Controls.MyTextbox
    Friend WithEvents Цели As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Процессы As galdelix.Controls.PageDataGrid
    Friend WithEvents Функции As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Показатели As galdelix.Controls.PageDataGrid
    Friend WithEvents idПодразделение As galdelix.Controls.MyTextbox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents КраткоеНазвание As galdelix.Controls.MyTextbox
    Friend WithEvents Должности As System.Windows.Forms.TabPage
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
    Friend WithEvents PageDataGrid_Должности As galdelix.Controls.PageDataGrid
End Class
