<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formДолжности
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
        Me.idОФМДолжность = New System.Windows.Forms.TextBox()
        Me.Section1 = New System.Windows.Forms.Panel()
        Me.Caption = New System.Windows.Forms.Label()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.Описание = New System.Windows.Forms.TextBox()
        Me.Цели = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Процессы = New galdelix.Controls.PageDataGrid()
        Me.Сотрудники = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Участники = New galdelix.Controls.PageDataGrid()
        Me.Функции = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Показатели = New galdelix.Controls.PageDataGrid()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.MyPanelTable2 = New galdelix.Controls.MyPanelTable()
        Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
        Me.Номер = New galdelix.Controls.MyTextbox()
        Me.Пункт = New galdelix.Controls.MyTextbox()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.idФирма = New galdelix.Controls.MyComboBox()
        Me.idПодразделение = New galdelix.Controls.MyComboBox()
        Me.idДолжность = New galdelix.Controls.MyComboBox()
        Me.idДолжностьParent = New galdelix.Controls.MyComboBox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Sections.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.Section1.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.Цели.SuspendLayout()
        Me.Сотрудники.SuspendLayout()
        Me.Функции.SuspendLayout()
        Me.Section0.SuspendLayout()
        Me.MyPanelTable2.SuspendLayout()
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
        Me.Sections.Size = New System.Drawing.Size(873, 585)
        Me.Sections.TabIndex = 1
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FlowLayoutPanel5.Controls.Add(Me.idОФМДолжность)
        Me.FlowLayoutPanel5.Controls.Add(Me.Section1)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Padding = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(865, 49)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idОФМДолжность
        '
        Me.idОФМДолжность.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idОФМДолжность.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idОФМДолжность.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idОФМДолжность.ForeColor = System.Drawing.Color.Maroon
        Me.idОФМДолжность.Location = New System.Drawing.Point(6, 7)
        Me.idОФМДолжность.Margin = New System.Windows.Forms.Padding(2)
        Me.idОФМДолжность.Name = "idОФМДолжность"
        Me.idОФМДолжность.ReadOnly = True
        Me.idОФМДолжность.Size = New System.Drawing.Size(120, 34)
        Me.idОФМДолжность.TabIndex = 4
        Me.idОФМДолжность.TabStop = False
        Me.idОФМДолжность.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Section1.Size = New System.Drawing.Size(225, 33)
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
        Me.Caption.Size = New System.Drawing.Size(225, 33)
        Me.Caption.TabIndex = 11
        Me.Caption.Text = "Введите должность"
        Me.Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 552)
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
        Me.groupTabs.Controls.Add(Me.Цели)
        Me.groupTabs.Controls.Add(Me.Сотрудники)
        Me.groupTabs.Controls.Add(Me.Функции)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 223)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(865, 319)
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
        Me.Характеристики.Size = New System.Drawing.Size(857, 289)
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
        Me.Описание.Size = New System.Drawing.Size(857, 289)
        Me.Описание.TabIndex = 10
        '
        'Цели
        '
        Me.Цели.AutoScroll = True
        Me.Цели.Controls.Add(Me.PageDataGrid_Процессы)
        Me.Цели.ForeColor = System.Drawing.Color.Black
        Me.Цели.Location = New System.Drawing.Point(4, 26)
        Me.Цели.Margin = New System.Windows.Forms.Padding(4)
        Me.Цели.Name = "Цели"
        Me.Цели.Size = New System.Drawing.Size(857, 289)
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
        Me.PageDataGrid_Процессы.Size = New System.Drawing.Size(857, 289)
        Me.PageDataGrid_Процессы.TabIndex = 1
        '
        'Сотрудники
        '
        Me.Сотрудники.Controls.Add(Me.PageDataGrid_Участники)
        Me.Сотрудники.Location = New System.Drawing.Point(4, 26)
        Me.Сотрудники.Name = "Сотрудники"
        Me.Сотрудники.Size = New System.Drawing.Size(857, 289)
        Me.Сотрудники.TabIndex = 8
        Me.Сотрудники.Text = "Сотрудники"
        Me.Сотрудники.UseVisualStyleBackColor = True
        '
        'PageDataGrid_Участники
        '
        Me.PageDataGrid_Участники.AutoSize = True
        Me.PageDataGrid_Участники.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageDataGrid_Участники.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDataGrid_Участники.Location = New System.Drawing.Point(0, 0)
        Me.PageDataGrid_Участники.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PageDataGrid_Участники.MinimumSize = New System.Drawing.Size(0, 168)
        Me.PageDataGrid_Участники.Name = "PageDataGrid_Участники"
        Me.PageDataGrid_Участники.Size = New System.Drawing.Size(857, 289)
        Me.PageDataGrid_Участники.TabIndex = 3
        '
        'Функции
        '
        Me.Функции.AutoScroll = True
        Me.Функции.Controls.Add(Me.PageDataGrid_Показатели)
        Me.Функции.ForeColor = System.Drawing.Color.Black
        Me.Функции.Location = New System.Drawing.Point(4, 26)
        Me.Функции.Margin = New System.Windows.Forms.Padding(4)
        Me.Функции.Name = "Функции"
        Me.Функции.Size = New System.Drawing.Size(857, 289)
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
        Me.PageDataGrid_Показатели.Size = New System.Drawing.Size(857, 289)
        Me.PageDataGrid_Показатели.TabIndex = 2
        '
        'Section0
        '
        Me.Section0.AutoScroll = True
        Me.Section0.AutoSize = True
        Me.Section0.Controls.Add(Me.MyPanelTable2)
        Me.Section0.Controls.Add(Me.MyPanelTable1)
        Me.Section0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section0.Location = New System.Drawing.Point(4, 60)
        Me.Section0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Section0.Name = "Section0"
        Me.Section0.Size = New System.Drawing.Size(865, 156)
        Me.Section0.TabIndex = 3
        '
        'MyPanelTable2
        '
        Me.MyPanelTable2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MyPanelTable2.ColumnCount = 2
        Me.MyPanelTable2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable2.Controls.Add(Me.idОФМСтатус, 1, 0)
        Me.MyPanelTable2.Controls.Add(Me.Номер, 1, 1)
        Me.MyPanelTable2.Controls.Add(Me.Пункт, 1, 2)
        Me.MyPanelTable2.Location = New System.Drawing.Point(631, 0)
        Me.MyPanelTable2.My_AutoFormat = False
        Me.MyPanelTable2.My_Command = Nothing
        Me.MyPanelTable2.My_GroupID = Nothing
        Me.MyPanelTable2.Name = "MyPanelTable2"
        Me.MyPanelTable2.RowCount = 4
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable2.Size = New System.Drawing.Size(232, 148)
        Me.MyPanelTable2.TabIndex = 0
        '
        'idОФМСтатус
        '
        Me.idОФМСтатус.BackColor = System.Drawing.Color.White
        Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМСтатус.ForeColor = System.Drawing.Color.Black
        Me.idОФМСтатус.Location = New System.Drawing.Point(69, 3)
        Me.idОФМСтатус.My_Caption = "Статус:"
        Me.idОФМСтатус.My_ConnectionID = -1
        Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idОФМСтатус.My_Fields = Nothing
        Me.idОФМСтатус.My_Filter = ""
        Me.idОФМСтатус.My_Name = "idОФМСтатус"
        Me.idОФМСтатус.My_SQL = ""
        Me.idОФМСтатус.My_TypeCombobox = Nothing
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(160, 25)
        Me.idОФМСтатус.TabIndex = 7
        '
        'Номер
        '
        Me.Номер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(69, 34)
        Me.Номер.My_Caption = "Номер:"
        Me.Номер.My_ConnectionID = -1
        Me.Номер.My_Fields = Nothing
        Me.Номер.My_Format = Nothing
        Me.Номер.My_FormatType = Nothing
        Me.Номер.My_IsMultiselect = False
        Me.Номер.My_Name = "Номер"
        Me.Номер.My_RegularExpression = ""
        Me.Номер.My_SQL = ""
        Me.Номер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Номер.My_WaterMarkText = ""
        Me.Номер.Name = "Номер"
        Me.Номер.Size = New System.Drawing.Size(160, 25)
        Me.Номер.TabIndex = 9
        '
        'Пункт
        '
        Me.Пункт.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Пункт.ForeColor = System.Drawing.Color.Black
        Me.Пункт.Location = New System.Drawing.Point(69, 65)
        Me.Пункт.My_Caption = "Пункт:"
        Me.Пункт.My_ConnectionID = -1
        Me.Пункт.My_Fields = Nothing
        Me.Пункт.My_Format = Nothing
        Me.Пункт.My_FormatType = Nothing
        Me.Пункт.My_IsMultiselect = False
        Me.Пункт.My_Name = "Пункт"
        Me.Пункт.My_RegularExpression = ""
        Me.Пункт.My_SQL = ""
        Me.Пункт.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Пункт.My_WaterMarkText = ""
        Me.Пункт.Name = "Пункт"
        Me.Пункт.Size = New System.Drawing.Size(160, 25)
        Me.Пункт.TabIndex = 10
        '
        'MyPanelTable1
        '
        Me.MyPanelTable1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MyPanelTable1.ColumnCount = 2
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.90129!))
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.09871!))
        Me.MyPanelTable1.Controls.Add(Me.idФирма, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.idПодразделение, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.idДолжность, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.idДолжностьParent, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 4)
        Me.MyPanelTable1.Location = New System.Drawing.Point(7, 5)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = Nothing
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 6
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(621, 148)
        Me.MyPanelTable1.TabIndex = 11
        '
        'idФирма
        '
        Me.idФирма.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idФирма.BackColor = System.Drawing.Color.White
        Me.idФирма.ForeColor = System.Drawing.Color.Black
        Me.idФирма.Location = New System.Drawing.Point(194, 3)
        Me.idФирма.My_Caption = "Компания:"
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_DataSource = "Combobox_ALL_*"
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Filter = ""
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_TypeCombobox = Nothing
        Me.idФирма.Name = "idФирма"
        Me.idФирма.Size = New System.Drawing.Size(424, 25)
        Me.idФирма.TabIndex = 1
        '
        'idПодразделение
        '
        Me.idПодразделение.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idПодразделение.BackColor = System.Drawing.Color.White
        Me.idПодразделение.ForeColor = System.Drawing.Color.Black
        Me.idПодразделение.Location = New System.Drawing.Point(194, 30)
        Me.idПодразделение.My_Caption = "Подразделение:"
        Me.idПодразделение.My_ConnectionID = -1
        Me.idПодразделение.My_DataSource = "Combobox_ALL_*"
        Me.idПодразделение.My_Fields = Nothing
        Me.idПодразделение.My_Filter = ""
        Me.idПодразделение.My_Name = "idПодразделение"
        Me.idПодразделение.My_SQL = ""
        Me.idПодразделение.My_TypeCombobox = Nothing
        Me.idПодразделение.Name = "idПодразделение"
        Me.idПодразделение.Size = New System.Drawing.Size(424, 25)
        Me.idПодразделение.TabIndex = 2
        '
        'idДолжность
        '
        Me.idДолжность.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idДолжность.BackColor = System.Drawing.Color.White
        Me.idДолжность.ForeColor = System.Drawing.Color.Black
        Me.idДолжность.Location = New System.Drawing.Point(194, 57)
        Me.idДолжность.My_Caption = "Должность:"
        Me.idДолжность.My_ConnectionID = -1
        Me.idДолжность.My_DataSource = "Combobox_ALL_*"
        Me.idДолжность.My_Fields = Nothing
        Me.idДолжность.My_Filter = ""
        Me.idДолжность.My_Name = "idДолжность"
        Me.idДолжность.My_SQL = ""
        Me.idДолжность.My_TypeCombobox = Nothing
        Me.idДолжность.Name = "idДолжность"
        Me.idДолжность.Size = New System.Drawing.Size(424, 25)
        Me.idДолжность.TabIndex = 30
        '
        'idДолжностьParent
        '
        Me.idДолжностьParent.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idДолжностьParent.BackColor = System.Drawing.Color.White
        Me.idДолжностьParent.ForeColor = System.Drawing.Color.Black
        Me.idДолжностьParent.Location = New System.Drawing.Point(194, 84)
        Me.idДолжностьParent.My_Caption = "Выш.-щая должность:"
        Me.idДолжностьParent.My_ConnectionID = -1
        Me.idДолжностьParent.My_DataSource = "Combobox_ALL_*"
        Me.idДолжностьParent.My_Fields = Nothing
        Me.idДолжностьParent.My_Filter = ""
        Me.idДолжностьParent.My_Name = "idДолжностьParent"
        Me.idДолжностьParent.My_SQL = ""
        Me.idДолжностьParent.My_TypeCombobox = Nothing
        Me.idДолжностьParent.Name = "idДолжностьParent"
        Me.idДолжностьParent.Size = New System.Drawing.Size(424, 25)
        Me.idДолжностьParent.TabIndex = 4
        '
        'Категория
        '
        Me.Категория.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(194, 111)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = Nothing
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(424, 25)
        Me.Категория.TabIndex = 33
        '
        'formДолжности
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(873, 585)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formДолжности"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка должности"
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.Section1.ResumeLayout(False)
        Me.Section1.PerformLayout()
        Me.groupTabs.ResumeLayout(False)
        Me.Характеристики.ResumeLayout(False)
        Me.Характеристики.PerformLayout()
        Me.Цели.ResumeLayout(False)
        Me.Цели.PerformLayout()
        Me.Сотрудники.ResumeLayout(False)
        Me.Сотрудники.PerformLayout()
        Me.Функции.ResumeLayout(False)
        Me.Функции.PerformLayout()
        Me.Section0.ResumeLayout(False)
        Me.MyPanelTable2.ResumeLayout(False)
        Me.MyPanelTable2.PerformLayout()
        Me.MyPanelTable1.ResumeLayout(False)
        Me.MyPanelTable1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Section1 As System.Windows.Forms.Panel
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents idФирма As galdelix.Controls.MyComboBox
    Friend WithEvents idДолжностьParent As galdelix.Controls.MyComboBox
    Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents idПодразделение As galdelix.Controls.MyComboBox
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As System.Windows.Forms.TextBox
    Friend WithEvents Цели As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Процессы As galdelix.Controls.PageDataGrid
    Friend WithEvents Функции As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Показатели As galdelix.Controls.PageDataGrid
    Friend WithEvents idОФМДолжность As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Сотрудники As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Участники As galdelix.Controls.PageDataGrid
    Friend WithEvents idДолжность As galdelix.Controls.MyComboBox
    Friend WithEvents MyPanelTable2 As galdelix.Controls.MyPanelTable
    Friend WithEvents Номер As galdelix.Controls.MyTextbox
    Friend WithEvents Пункт As galdelix.Controls.MyTextbox
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
End Class
