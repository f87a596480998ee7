<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formЦели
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
        Me.idЦель = New System.Windows.Forms.TextBox()
        Me.Section1 = New System.Windows.Forms.Panel()
        Me.Caption = New System.Windows.Forms.Label()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.Описание = New System.Windows.Forms.TextBox()
        Me.Процессы = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Процессы = New galdelix.Controls.PageDataGrid()
        Me.Показатели = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Показатели = New galdelix.Controls.PageDataGrid()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.idФирма = New galdelix.Controls.MyComboBox()
        Me.idПодразделение = New galdelix.Controls.MyComboBox()
        Me.idДолжность = New galdelix.Controls.MyComboBox()
        Me.Цель = New galdelix.Controls.MyTextbox()
        Me.idЦельParent = New galdelix.Controls.MyComboBox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Номер = New galdelix.Controls.MyTextbox()
        Me.Пункт = New galdelix.Controls.MyTextbox()
        Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Sections.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.Section1.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.Процессы.SuspendLayout()
        Me.Показатели.SuspendLayout()
        Me.Section0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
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
        Me.Sections.Size = New System.Drawing.Size(873, 559)
        Me.Sections.TabIndex = 1
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FlowLayoutPanel5.Controls.Add(Me.idЦель)
        Me.FlowLayoutPanel5.Controls.Add(Me.Section1)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(867, 41)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idЦель
        '
        Me.idЦель.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idЦель.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idЦель.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idЦель.ForeColor = System.Drawing.Color.Maroon
        Me.idЦель.Location = New System.Drawing.Point(2, 3)
        Me.idЦель.Margin = New System.Windows.Forms.Padding(2)
        Me.idЦель.Name = "idЦель"
        Me.idЦель.ReadOnly = True
        Me.idЦель.Size = New System.Drawing.Size(120, 34)
        Me.idЦель.TabIndex = 4
        Me.idЦель.TabStop = False
        Me.idЦель.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Section1.Location = New System.Drawing.Point(128, 4)
        Me.Section1.Margin = New System.Windows.Forms.Padding(4)
        Me.Section1.Name = "Section1"
        Me.Section1.Size = New System.Drawing.Size(162, 33)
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
        Me.Caption.Size = New System.Drawing.Size(162, 33)
        Me.Caption.TabIndex = 11
        Me.Caption.Text = "Введите цель"
        Me.Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 526)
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
        Me.groupTabs.Controls.Add(Me.Процессы)
        Me.groupTabs.Controls.Add(Me.Показатели)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 267)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(865, 249)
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
        Me.Характеристики.Size = New System.Drawing.Size(857, 219)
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
        Me.Описание.Size = New System.Drawing.Size(857, 219)
        Me.Описание.TabIndex = 10
        '
        'Процессы
        '
        Me.Процессы.AutoScroll = True
        Me.Процессы.Controls.Add(Me.PageDataGrid_Процессы)
        Me.Процессы.ForeColor = System.Drawing.Color.Black
        Me.Процессы.Location = New System.Drawing.Point(4, 26)
        Me.Процессы.Margin = New System.Windows.Forms.Padding(4)
        Me.Процессы.Name = "Процессы"
        Me.Процессы.Size = New System.Drawing.Size(857, 222)
        Me.Процессы.TabIndex = 2
        Me.Процессы.Text = "Процессы"
        Me.Процессы.Visible = False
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
        Me.PageDataGrid_Процессы.Size = New System.Drawing.Size(857, 222)
        Me.PageDataGrid_Процессы.TabIndex = 1
        '
        'Показатели
        '
        Me.Показатели.AutoScroll = True
        Me.Показатели.Controls.Add(Me.PageDataGrid_Показатели)
        Me.Показатели.ForeColor = System.Drawing.Color.Black
        Me.Показатели.Location = New System.Drawing.Point(4, 26)
        Me.Показатели.Margin = New System.Windows.Forms.Padding(4)
        Me.Показатели.Name = "Показатели"
        Me.Показатели.Size = New System.Drawing.Size(857, 222)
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
        Me.PageDataGrid_Показатели.Size = New System.Drawing.Size(857, 222)
        Me.PageDataGrid_Показатели.TabIndex = 2
        '
        'Section0
        '
        Me.Section0.AutoScroll = True
        Me.Section0.AutoSize = True
        Me.Section0.Controls.Add(Me.GroupBox1)
        Me.Section0.Controls.Add(Me.FlowLayoutPanel3)
        Me.Section0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section0.Location = New System.Drawing.Point(4, 50)
        Me.Section0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Section0.Name = "Section0"
        Me.Section0.Size = New System.Drawing.Size(865, 210)
        Me.Section0.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSize = True
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.MyPanelTable1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(865, 210)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Основные характеристики"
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
        Me.MyPanelTable1.Controls.Add(Me.idПодразделение, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.idДолжность, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.Цель, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.idЦельParent, 1, 4)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 5)
        Me.MyPanelTable1.Controls.Add(Me.Номер, 3, 2)
        Me.MyPanelTable1.Controls.Add(Me.Пункт, 3, 1)
        Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 0)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(3, 21)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = CType(0, galdelix.Controls.MyPanelTable.ObjectCommand)
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 7
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(859, 186)
        Me.MyPanelTable1.TabIndex = 11
        '
        'idФирма
        '
        Me.idФирма.BackColor = System.Drawing.Color.White
        Me.idФирма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idФирма.ForeColor = System.Drawing.Color.Black
        Me.idФирма.Location = New System.Drawing.Point(156, 3)
        Me.idФирма.My_Caption = "Компания:"
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_DataSource = "Combobox_ALL_*"
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Filter = ""
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.DataSource
        Me.idФирма.Name = "idФирма"
        Me.idФирма.Size = New System.Drawing.Size(436, 25)
        Me.idФирма.TabIndex = 0
        '
        'idПодразделение
        '
        Me.idПодразделение.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idПодразделение.FormattingEnabled = True
        Me.idПодразделение.Location = New System.Drawing.Point(156, 34)
        Me.idПодразделение.My_Caption = "Подразделение:"
        Me.idПодразделение.My_ConnectionID = -1
        Me.idПодразделение.My_DataSource = "Combobox_ALL_*"
        Me.idПодразделение.My_Fields = Nothing
        Me.idПодразделение.My_Filter = ""
        Me.idПодразделение.My_Name = "idПодразделение"
        Me.idПодразделение.My_SQL = ""
        Me.idПодразделение.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.DataSource
        Me.idПодразделение.Name = "idПодразделение"
        Me.idПодразделение.Size = New System.Drawing.Size(436, 25)
        Me.idПодразделение.TabIndex = 2
        '
        'idДолжность
        '
        Me.idДолжность.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idДолжность.FormattingEnabled = True
        Me.idДолжность.Location = New System.Drawing.Point(156, 65)
        Me.idДолжность.My_Caption = "Должность:"
        Me.idДолжность.My_ConnectionID = -1
        Me.idДолжность.My_DataSource = "Combobox_ALL_*"
        Me.idДолжность.My_Fields = Nothing
        Me.idДолжность.My_Filter = ""
        Me.idДолжность.My_Name = "idДолжность"
        Me.idДолжность.My_SQL = ""
        Me.idДолжность.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.DataSource
        Me.idДолжность.Name = "idДолжность"
        Me.idДолжность.Size = New System.Drawing.Size(436, 25)
        Me.idДолжность.TabIndex = 5
        '
        'Цель
        '
        Me.MyPanelTable1.SetColumnSpan(Me.Цель, 3)
        Me.Цель.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Цель.ForeColor = System.Drawing.Color.Black
        Me.Цель.Location = New System.Drawing.Point(156, 96)
        Me.Цель.My_Caption = "Цель:"
        Me.Цель.My_ConnectionID = -1
        Me.Цель.My_Fields = Nothing
        Me.Цель.My_Format = Nothing
        Me.Цель.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NotFormat
        Me.Цель.My_IsMultiselect = False
        Me.Цель.My_Name = "Цель"
        Me.Цель.My_RegularExpression = ""
        Me.Цель.My_SQL = ""
        Me.Цель.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Цель.My_WaterMarkText = ""
        Me.Цель.Name = "Цель"
        Me.Цель.Size = New System.Drawing.Size(700, 25)
        Me.Цель.TabIndex = 8
        '
        'idЦельParent
        '
        Me.MyPanelTable1.SetColumnSpan(Me.idЦельParent, 3)
        Me.idЦельParent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idЦельParent.FormattingEnabled = True
        Me.idЦельParent.Location = New System.Drawing.Point(156, 127)
        Me.idЦельParent.My_Caption = "Вышестоящая цель:"
        Me.idЦельParent.My_ConnectionID = -1
        Me.idЦельParent.My_DataSource = "Combobox_ALL_*"
        Me.idЦельParent.My_Fields = Nothing
        Me.idЦельParent.My_Filter = ""
        Me.idЦельParent.My_Name = "idЦельParent"
        Me.idЦельParent.My_SQL = ""
        Me.idЦельParent.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.DataSource
        Me.idЦельParent.Name = "idЦельParent"
        Me.idЦельParent.Size = New System.Drawing.Size(700, 25)
        Me.idЦельParent.TabIndex = 11
        '
        'Категория
        '
        Me.MyPanelTable1.SetColumnSpan(Me.Категория, 3)
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(156, 158)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.DataSource
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(700, 25)
        Me.Категория.TabIndex = 14
        '
        'Номер
        '
        Me.Номер.BackColor = System.Drawing.Color.White
        Me.Номер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(663, 64)
        Me.Номер.Margin = New System.Windows.Forms.Padding(2)
        Me.Номер.My_Caption = "Номер:"
        Me.Номер.My_ConnectionID = -1
        Me.Номер.My_Fields = Nothing
        Me.Номер.My_Format = Nothing
        Me.Номер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NotFormat
        Me.Номер.My_IsMultiselect = False
        Me.Номер.My_Name = "Номер"
        Me.Номер.My_RegularExpression = ""
        Me.Номер.My_SQL = ""
        Me.Номер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Номер.My_WaterMarkText = ""
        Me.Номер.Name = "Номер"
        Me.Номер.Size = New System.Drawing.Size(194, 25)
        Me.Номер.TabIndex = 19
        '
        'Пункт
        '
        Me.Пункт.BackColor = System.Drawing.Color.White
        Me.Пункт.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Пункт.ForeColor = System.Drawing.Color.Black
        Me.Пункт.Location = New System.Drawing.Point(663, 33)
        Me.Пункт.Margin = New System.Windows.Forms.Padding(2)
        Me.Пункт.My_Caption = "Пункт:"
        Me.Пункт.My_ConnectionID = -1
        Me.Пункт.My_Fields = Nothing
        Me.Пункт.My_Format = Nothing
        Me.Пункт.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NotFormat
        Me.Пункт.My_IsMultiselect = False
        Me.Пункт.My_Name = "Пункт"
        Me.Пункт.My_RegularExpression = ""
        Me.Пункт.My_SQL = ""
        Me.Пункт.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Пункт.My_WaterMarkText = ""
        Me.Пункт.Name = "Пункт"
        Me.Пункт.Size = New System.Drawing.Size(194, 25)
        Me.Пункт.TabIndex = 18
        '
        'idОФМСтатус
        '
        Me.idОФМСтатус.BackColor = System.Drawing.Color.White
        Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМСтатус.ForeColor = System.Drawing.Color.Black
        Me.idОФМСтатус.Location = New System.Drawing.Point(663, 2)
        Me.idОФМСтатус.Margin = New System.Windows.Forms.Padding(2)
        Me.idОФМСтатус.MinimumSize = New System.Drawing.Size(178, 0)
        Me.idОФМСтатус.My_Caption = "Статус:"
        Me.idОФМСтатус.My_ConnectionID = -1
        Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idОФМСтатус.My_Fields = Nothing
        Me.idОФМСтатус.My_Filter = ""
        Me.idОФМСтатус.My_Name = "idОФМСтатус"
        Me.idОФМСтатус.My_SQL = ""
        Me.idОФМСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.DataSource
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(194, 25)
        Me.idОФМСтатус.TabIndex = 17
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
        'formЦели
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(873, 559)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formЦели"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка целей"
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.Section1.ResumeLayout(False)
        Me.Section1.PerformLayout()
        Me.groupTabs.ResumeLayout(False)
        Me.Характеристики.ResumeLayout(False)
        Me.Характеристики.PerformLayout()
        Me.Процессы.ResumeLayout(False)
        Me.Процессы.PerformLayout()
        Me.Показатели.ResumeLayout(False)
        Me.Показатели.PerformLayout()
        Me.Section0.ResumeLayout(False)
        Me.Section0.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.MyPanelTable1.ResumeLayout(False)
        Me.MyPanelTable1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Section1 As System.Windows.Forms.Panel
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents idФирма As galdelix.Controls.MyComboBox
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As System.Windows.Forms.TextBox
    Friend WithEvents Процессы As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Процессы As galdelix.Controls.PageDataGrid
    Friend WithEvents Показатели As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Показатели As galdelix.Controls.PageDataGrid
    Friend WithEvents idЦель As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents idПодразделение As galdelix.Controls.MyComboBox
    Friend WithEvents idДолжность As galdelix.Controls.MyComboBox
    Friend WithEvents Цель As galdelix.Controls.MyTextbox
    Friend WithEvents idЦельParent As galdelix.Controls.MyComboBox
    Friend WithEvents Номер As galdelix.Controls.MyTextbox
    Friend WithEvents Пункт As galdelix.Controls.MyTextbox
    Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
End Class
