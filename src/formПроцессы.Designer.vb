<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formПроцессы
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
        Me.idПроцессParent = New galdelix.Controls.MyComboBox()
        Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
        Me.idЦель = New galdelix.Controls.MyComboBox()
        Me.idСотрудник = New galdelix.Controls.MyComboBox()
        Me.Процесс = New galdelix.Controls.MyTextbox()
        Me.Номер = New galdelix.Controls.MyTextbox()
        Me.Пункт = New galdelix.Controls.MyTextbox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Sections = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.idПроцесс = New galdelix.Controls.MyTextbox()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.Описание = New galdelix.Controls.MyTextbox()
        Me.Компании = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Процессы = New galdelix.Controls.PageDataGrid()
        Me.Источники = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Источники = New galdelix.Controls.PageDataGrid()
        Me.Участники = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Участники = New galdelix.Controls.PageDataGrid()
        Me.Показатели = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Показатели = New galdelix.Controls.PageDataGrid()
        Me.Контроли = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Контроли = New galdelix.Controls.PageDataGrid()
        Me.Section1.SuspendLayout()
        Me.Section0.SuspendLayout()
        Me.MyPanelTable1.SuspendLayout()
        Me.Sections.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.Компании.SuspendLayout()
        Me.Источники.SuspendLayout()
        Me.Участники.SuspendLayout()
        Me.Показатели.SuspendLayout()
        Me.Контроли.SuspendLayout()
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
        Me.Section1.Size = New System.Drawing.Size(197, 33)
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
        Me.Caption.Size = New System.Drawing.Size(197, 33)
        Me.Caption.TabIndex = 11
        Me.Caption.Text = "Введите процесс"
        Me.Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Section0.Size = New System.Drawing.Size(865, 155)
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
        Me.MyPanelTable1.Controls.Add(Me.idПроцессParent, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 0)
        Me.MyPanelTable1.Controls.Add(Me.idЦель, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.idСотрудник, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.Процесс, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.Номер, 3, 1)
        Me.MyPanelTable1.Controls.Add(Me.Пункт, 3, 2)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 4)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(0, 0)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = CType(0, galdelix.Controls.MyPanelTable.ObjectCommand)
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 6
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(865, 155)
        Me.MyPanelTable1.TabIndex = 12
        '
        'idПроцессParent
        '
        Me.idПроцессParent.BackColor = System.Drawing.Color.White
        Me.idПроцессParent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idПроцессParent.ForeColor = System.Drawing.Color.Black
        Me.idПроцессParent.Location = New System.Drawing.Point(180, 96)
        Me.idПроцессParent.My_Caption = "Вышестоящий процесс:"
        Me.idПроцессParent.My_ConnectionID = -1
        Me.idПроцессParent.My_DataSource = "Combobox_ALL_*"
        Me.idПроцессParent.My_Fields = Nothing
        Me.idПроцессParent.My_Filter = ""
        Me.idПроцессParent.My_Name = "idПроцессParent"
        Me.idПроцессParent.My_SQL = ""
        Me.idПроцессParent.My_TypeCombobox = CType(0, galdelix.Controls.MyComboBox.EnumTypeCombobox)
        Me.idПроцессParent.Name = "idПроцессParent"
        Me.idПроцессParent.Size = New System.Drawing.Size(451, 25)
        Me.idПроцессParent.TabIndex = 4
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
        Me.idОФМСтатус.My_TypeCombobox = CType(0, galdelix.Controls.MyComboBox.EnumTypeCombobox)
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(159, 25)
        Me.idОФМСтатус.TabIndex = 7
        '
        'idЦель
        '
        Me.idЦель.BackColor = System.Drawing.Color.White
        Me.idЦель.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idЦель.ForeColor = System.Drawing.Color.Black
        Me.idЦель.Location = New System.Drawing.Point(180, 3)
        Me.idЦель.My_Caption = "Цель:"
        Me.idЦель.My_ConnectionID = -1
        Me.idЦель.My_DataSource = "Combobox_ALL_*"
        Me.idЦель.My_Fields = Nothing
        Me.idЦель.My_Filter = ""
        Me.idЦель.My_Name = "idЦель"
        Me.idЦель.My_SQL = ""
        Me.idЦель.My_TypeCombobox = CType(0, galdelix.Controls.MyComboBox.EnumTypeCombobox)
        Me.idЦель.Name = "idЦель"
        Me.idЦель.Size = New System.Drawing.Size(451, 25)
        Me.idЦель.TabIndex = 1
        '
        'idСотрудник
        '
        Me.idСотрудник.BackColor = System.Drawing.Color.White
        Me.idСотрудник.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idСотрудник.ForeColor = System.Drawing.Color.Black
        Me.idСотрудник.Location = New System.Drawing.Point(180, 34)
        Me.idСотрудник.My_Caption = "Владелец:"
        Me.idСотрудник.My_ConnectionID = -1
        Me.idСотрудник.My_DataSource = "Combobox_ALL_*"
        Me.idСотрудник.My_Fields = Nothing
        Me.idСотрудник.My_Filter = ""
        Me.idСотрудник.My_Name = "idСотрудник"
        Me.idСотрудник.My_SQL = ""
        Me.idСотрудник.My_TypeCombobox = CType(0, galdelix.Controls.MyComboBox.EnumTypeCombobox)
        Me.idСотрудник.Name = "idСотрудник"
        Me.idСотрудник.Size = New System.Drawing.Size(451, 25)
        Me.idСотрудник.TabIndex = 2
        '
        'Процесс
        '
        Me.Процесс.BackColor = System.Drawing.Color.White
        Me.Процесс.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Процесс.ForeColor = System.Drawing.Color.Black
        Me.Процесс.Location = New System.Drawing.Point(180, 65)
        Me.Процесс.My_Caption = "Процесс:"
        Me.Процесс.My_ConnectionID = -1
        Me.Процесс.My_Fields = Nothing
        Me.Процесс.My_Format = Nothing
        Me.Процесс.My_FormatType = CType(0, galdelix.Controls.MyTextbox.FormatType)
        Me.Процесс.My_IsMultiselect = False
        Me.Процесс.My_Name = "Процесс"
        Me.Процесс.My_RegularExpression = ""
        Me.Процесс.My_SQL = ""
        Me.Процесс.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Процесс.My_WaterMarkText = ""
        Me.Процесс.Name = "Процесс"
        Me.Процесс.Size = New System.Drawing.Size(451, 25)
        Me.Процесс.TabIndex = 3
        '
        'Номер
        '
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(703, 34)
        Me.Номер.My_Caption = "Номер:"
        Me.Номер.My_ConnectionID = -1
        Me.Номер.My_Fields = Nothing
        Me.Номер.My_Format = Nothing
        Me.Номер.My_FormatType = CType(0, galdelix.Controls.MyTextbox.FormatType)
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
        Me.Пункт.My_FormatType = CType(0, galdelix.Controls.MyTextbox.FormatType)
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
        'Категория
        '
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(180, 127)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = CType(2, galdelix.Controls.MyComboBox.EnumTypeCombobox)
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(451, 25)
        Me.Категория.TabIndex = 29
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
        Me.Sections.Size = New System.Drawing.Size(873, 551)
        Me.Sections.TabIndex = 1
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FlowLayoutPanel5.Controls.Add(Me.idПроцесс)
        Me.FlowLayoutPanel5.Controls.Add(Me.Section1)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Padding = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(865, 49)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idПроцесс
        '
        Me.idПроцесс.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idПроцесс.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idПроцесс.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idПроцесс.ForeColor = System.Drawing.Color.Black
        Me.idПроцесс.Location = New System.Drawing.Point(6, 7)
        Me.idПроцесс.Margin = New System.Windows.Forms.Padding(2)
        Me.idПроцесс.My_Caption = ""
        Me.idПроцесс.My_ConnectionID = -1
        Me.idПроцесс.My_Fields = Nothing
        Me.idПроцесс.My_Format = Nothing
        Me.idПроцесс.My_FormatType = CType(0, galdelix.Controls.MyTextbox.FormatType)
        Me.idПроцесс.My_IsMultiselect = False
        Me.idПроцесс.My_Name = "idПроцесс"
        Me.idПроцесс.My_RegularExpression = ""
        Me.idПроцесс.My_SQL = ""
        Me.idПроцесс.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idПроцесс.My_WaterMarkText = ""
        Me.idПроцесс.Name = "idПроцесс"
        Me.idПроцесс.ReadOnly = True
        Me.idПроцесс.Size = New System.Drawing.Size(120, 34)
        Me.idПроцесс.TabIndex = 4
        Me.idПроцесс.TabStop = False
        Me.idПроцесс.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 518)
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
        Me.groupTabs.Controls.Add(Me.Компании)
        Me.groupTabs.Controls.Add(Me.Источники)
        Me.groupTabs.Controls.Add(Me.Участники)
        Me.groupTabs.Controls.Add(Me.Показатели)
        Me.groupTabs.Controls.Add(Me.Контроли)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 222)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(865, 286)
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
        Me.Характеристики.Size = New System.Drawing.Size(857, 256)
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
        Me.Описание.My_FormatType = CType(0, galdelix.Controls.MyTextbox.FormatType)
        Me.Описание.My_IsMultiselect = False
        Me.Описание.My_Name = "Описание"
        Me.Описание.My_RegularExpression = ""
        Me.Описание.My_SQL = ""
        Me.Описание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Описание.My_WaterMarkText = ""
        Me.Описание.Name = "Описание"
        Me.Описание.Size = New System.Drawing.Size(857, 256)
        Me.Описание.TabIndex = 10
        '
        'Компании
        '
        Me.Компании.AutoScroll = True
        Me.Компании.Controls.Add(Me.PageDataGrid_Процессы)
        Me.Компании.ForeColor = System.Drawing.Color.Black
        Me.Компании.Location = New System.Drawing.Point(4, 26)
        Me.Компании.Margin = New System.Windows.Forms.Padding(4)
        Me.Компании.Name = "Компании"
        Me.Компании.Size = New System.Drawing.Size(857, 259)
        Me.Компании.TabIndex = 2
        Me.Компании.Text = "Компании"
        Me.Компании.Visible = False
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
        Me.PageDataGrid_Процессы.Size = New System.Drawing.Size(857, 259)
        Me.PageDataGrid_Процессы.TabIndex = 1
        '
        'Источники
        '
        Me.Источники.Controls.Add(Me.PageDataGrid_Источники)
        Me.Источники.Location = New System.Drawing.Point(4, 26)
        Me.Источники.Name = "Источники"
        Me.Источники.Padding = New System.Windows.Forms.Padding(3)
        Me.Источники.Size = New System.Drawing.Size(857, 259)
        Me.Источники.TabIndex = 7
        Me.Источники.Text = "Источники"
        Me.Источники.UseVisualStyleBackColor = True
        '
        'PageDataGrid_Источники
        '
        Me.PageDataGrid_Источники.AutoSize = True
        Me.PageDataGrid_Источники.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageDataGrid_Источники.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDataGrid_Источники.Location = New System.Drawing.Point(3, 3)
        Me.PageDataGrid_Источники.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PageDataGrid_Источники.MinimumSize = New System.Drawing.Size(0, 168)
        Me.PageDataGrid_Источники.Name = "PageDataGrid_Источники"
        Me.PageDataGrid_Источники.Size = New System.Drawing.Size(851, 253)
        Me.PageDataGrid_Источники.TabIndex = 3
        '
        'Участники
        '
        Me.Участники.Controls.Add(Me.PageDataGrid_Участники)
        Me.Участники.Location = New System.Drawing.Point(4, 26)
        Me.Участники.Name = "Участники"
        Me.Участники.Size = New System.Drawing.Size(857, 259)
        Me.Участники.TabIndex = 8
        Me.Участники.Text = "Участники"
        Me.Участники.UseVisualStyleBackColor = True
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
        Me.PageDataGrid_Участники.Size = New System.Drawing.Size(857, 259)
        Me.PageDataGrid_Участники.TabIndex = 3
        '
        'Показатели
        '
        Me.Показатели.AutoScroll = True
        Me.Показатели.Controls.Add(Me.PageDataGrid_Показатели)
        Me.Показатели.ForeColor = System.Drawing.Color.Black
        Me.Показатели.Location = New System.Drawing.Point(4, 26)
        Me.Показатели.Margin = New System.Windows.Forms.Padding(4)
        Me.Показатели.Name = "Показатели"
        Me.Показатели.Size = New System.Drawing.Size(857, 259)
        Me.Показатели.TabIndex = 5
        Me.Показатели.Text = "Показатели"
        Me.Показатели.Visible = False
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
        Me.PageDataGrid_Показатели.Size = New System.Drawing.Size(857, 259)
        Me.PageDataGrid_Показатели.TabIndex = 2
        '
        'Контроли
        '
        Me.Контроли.Controls.Add(Me.PageDataGrid_Контроли)
        Me.Контроли.Location = New System.Drawing.Point(4, 26)
        Me.Контроли.Name = "Контроли"
        Me.Контроли.Size = New System.Drawing.Size(857, 259)
        Me.Контроли.TabIndex = 9
        Me.Контроли.Text = "Контроли"
        Me.Контроли.UseVisualStyleBackColor = True
        '
        'PageDataGrid_Контроли
        '
        Me.PageDataGrid_Контроли.AutoSize = True
        Me.PageDataGrid_Контроли.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageDataGrid_Контроли.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageDataGrid_Контроли.Location = New System.Drawing.Point(0, 0)
        Me.PageDataGrid_Контроли.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PageDataGrid_Контроли.MinimumSize = New System.Drawing.Size(0, 168)
        Me.PageDataGrid_Контроли.Name = "PageDataGrid_Контроли"
        Me.PageDataGrid_Контроли.Size = New System.Drawing.Size(857, 259)
        Me.PageDataGrid_Контроли.TabIndex = 3
        '
        'formПроцессы
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(873, 551)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formПроцессы"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка процесса"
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
        Me.Компании.ResumeLayout(False)
        Me.Компании.PerformLayout()
        Me.Источники.ResumeLayout(False)
        Me.Источники.PerformLayout()
        Me.Участники.ResumeLayout(False)
        Me.Участники.PerformLayout()
        Me.Показатели.ResumeLayout(False)
        Me.Показатели.PerformLayout()
        Me.Контроли.ResumeLayout(False)
        Me.Контроли.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Section1 As System.Windows.Forms.Panel
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents Процесс As galdelix.Controls.MyTextbox
    Friend WithEvents idЦель As galdelix.Controls.MyComboBox
    Friend WithEvents idПроцессParent As galdelix.Controls.MyComboBox
    Friend WithEvents idСотрудник As galdelix.Controls.MyComboBox
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As galdelix.Controls.MyTextbox
    Friend WithEvents Компании As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Процессы As galdelix.Controls.PageDataGrid
    Friend WithEvents Показатели As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Показатели As galdelix.Controls.PageDataGrid
    Friend WithEvents idПроцесс As galdelix.Controls.MyTextbox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Источники As System.Windows.Forms.TabPage
    Friend WithEvents Участники As System.Windows.Forms.TabPage
    Friend WithEvents Контроли As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Источники As galdelix.Controls.PageDataGrid
    Friend WithEvents PageDataGrid_Участники As galdelix.Controls.PageDataGrid
    Friend WithEvents PageDataGrid_Контроли As galdelix.Controls.PageDataGrid
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents Номер As galdelix.Controls.MyTextbox
    Friend WithEvents Пункт As galdelix.Controls.MyTextbox
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
End Class
