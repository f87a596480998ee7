<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formФункции
  Inherits galdelix.Controls.FormDefault

  'Form overrides dispose to clean up the component list.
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

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim Номер As galdelix.Controls.MyTextbox
    Me.Section1 = New System.Windows.Forms.Panel()
    Me.Caption = New System.Windows.Forms.Label()
    Me.Section0 = New System.Windows.Forms.Panel()
    Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
    Me.idФирма = New galdelix.Controls.MyComboBox()
    Me.Функция = New galdelix.Controls.MyTextbox()
    Me.idПодразделение = New galdelix.Controls.MyComboBox()
    Me.idДолжность = New galdelix.Controls.MyComboBox()
    Me.Пункт = New galdelix.Controls.MyTextbox()
    Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
    Me.idParent = New galdelix.Controls.MyComboBox()
    Me.Категория = New galdelix.Controls.MyComboBox()
    Me.Sections = New System.Windows.Forms.TableLayoutPanel()
    Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
    Me.idФункция = New System.Windows.Forms.TextBox()
    Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
    Me.groupTabs = New System.Windows.Forms.TabControl()
    Me.Характеристики = New System.Windows.Forms.TabPage()
    Me.Описание = New System.Windows.Forms.TextBox()
    Me.Процессы = New System.Windows.Forms.TabPage()
    Me.PageDataGrid_Процессы = New galdelix.Controls.PageDataGrid()
    Me.idЦельParent = New galdelix.Controls.MyComboBox()
    Me.Должности = New System.Windows.Forms.TabPage()
    Me.PageDataGrid_Участники = New galdelix.Controls.PageDataGrid()
    Me.Подразделения = New System.Windows.Forms.TabPage()
    Me.PageDataGrid_Показатели = New galdelix.Controls.PageDataGrid()
    Номер = New galdelix.Controls.MyTextbox()
    Me.Section1.SuspendLayout()
    Me.Section0.SuspendLayout()
    Me.MyPanelTable1.SuspendLayout()
    Me.Sections.SuspendLayout()
    Me.FlowLayoutPanel5.SuspendLayout()
    Me.groupTabs.SuspendLayout()
    Me.Характеристики.SuspendLayout()
    Me.Процессы.SuspendLayout()
    Me.Должности.SuspendLayout()
    Me.Подразделения.SuspendLayout()
    Me.SuspendLayout()
    '
    'Номер
    '
    Номер.BackColor = System.Drawing.Color.White
    Номер.Dock = System.Windows.Forms.DockStyle.Fill
    Номер.ForeColor = System.Drawing.Color.Black
    Номер.Location = New System.Drawing.Point(651, 65)
    Номер.My_Caption = "Номер:"
    Номер.My_ConnectionID = -1
    Номер.My_Fields = Nothing
    Номер.My_Format = Nothing
    Номер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
    Номер.My_IsMultiselect = False
    Номер.My_Name = "Номер"
    Номер.My_RegularExpression = ""
    Номер.My_SQL = ""
    Номер.My_WaterMarkColor = System.Drawing.Color.Gray
    Номер.My_WaterMarkText = ""
    Номер.Name = "Номер"
    Номер.Size = New System.Drawing.Size(211, 25)
    Номер.TabIndex = 8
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
    Me.Section1.Size = New System.Drawing.Size(203, 33)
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
    Me.Caption.Size = New System.Drawing.Size(203, 33)
    Me.Caption.TabIndex = 11
    Me.Caption.Text = "Введите функции"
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
    Me.Section0.Size = New System.Drawing.Size(865, 186)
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
    Me.MyPanelTable1.Controls.Add(Me.Функция, 1, 3)
    Me.MyPanelTable1.Controls.Add(Me.idПодразделение, 1, 1)
    Me.MyPanelTable1.Controls.Add(Me.idДолжность, 1, 2)
    Me.MyPanelTable1.Controls.Add(Номер, 3, 2)
    Me.MyPanelTable1.Controls.Add(Me.Пункт, 3, 1)
    Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 0)
    Me.MyPanelTable1.Controls.Add(Me.idParent, 1, 4)
    Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 5)
    Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.MyPanelTable1.Location = New System.Drawing.Point(0, 0)
    Me.MyPanelTable1.My_AutoFormat = False
    Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.None
    Me.MyPanelTable1.My_GroupID = Nothing
    Me.MyPanelTable1.Name = "MyPanelTable1"
    Me.MyPanelTable1.RowCount = 8
    Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
    Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
    Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
    Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
    Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
    Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
    Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
    Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.MyPanelTable1.Size = New System.Drawing.Size(865, 186)
    Me.MyPanelTable1.TabIndex = 12
    '
    'idФирма
    '
    Me.idФирма.BackColor = System.Drawing.Color.White
    Me.idФирма.Dock = System.Windows.Forms.DockStyle.Fill
    Me.idФирма.Location = New System.Drawing.Point(181, 3)
    Me.idФирма.My_Caption = "Компания:"
    Me.idФирма.My_ConnectionID = -1
    Me.idФирма.My_DataSource = "Combobox_ALL_*"
    Me.idФирма.My_Fields = Nothing
    Me.idФирма.My_Filter = ""
    Me.idФирма.My_Name = "idФирма"
    Me.idФирма.My_SQL = ""
    Me.idФирма.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ALL
    Me.idФирма.Name = "idФирма"
    Me.idФирма.Size = New System.Drawing.Size(398, 25)
    Me.idФирма.TabIndex = 0
    '
    'Функция
    '
    Me.MyPanelTable1.SetColumnSpan(Me.Функция, 3)
    Me.Функция.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Функция.ForeColor = System.Drawing.Color.Black
    Me.Функция.Location = New System.Drawing.Point(181, 96)
    Me.Функция.My_Caption = "Функция:"
    Me.Функция.My_ConnectionID = -1
    Me.Функция.My_Fields = Nothing
    Me.Функция.My_Format = Nothing
    Me.Функция.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
    Me.Функция.My_IsMultiselect = False
    Me.Функция.My_Name = "Функция"
    Me.Функция.My_RegularExpression = ""
    Me.Функция.My_SQL = ""
    Me.Функция.My_WaterMarkColor = System.Drawing.Color.Gray
    Me.Функция.My_WaterMarkText = ""
    Me.Функция.Name = "Функция"
    Me.Функция.Size = New System.Drawing.Size(681, 25)
    Me.Функция.TabIndex = 3
    '
    'idПодразделение
    '
    Me.idПодразделение.BackColor = System.Drawing.Color.White
    Me.idПодразделение.Dock = System.Windows.Forms.DockStyle.Fill
    Me.idПодразделение.Location = New System.Drawing.Point(181, 34)
    Me.idПодразделение.My_Caption = "Подразделение:"
    Me.idПодразделение.My_ConnectionID = -1
    Me.idПодразделение.My_DataSource = "Combobox_ALL_*"
    Me.idПодразделение.My_Fields = Nothing
    Me.idПодразделение.My_Filter = ""
    Me.idПодразделение.My_Name = "idПодразделение"
    Me.idПодразделение.My_SQL = ""
    Me.idПодразделение.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ALL
    Me.idПодразделение.Name = "idПодразделение"
    Me.idПодразделение.Size = New System.Drawing.Size(398, 25)
    Me.idПодразделение.TabIndex = 1
    '
    'idДолжность
    '
    Me.idДолжность.BackColor = System.Drawing.Color.White
    Me.idДолжность.Dock = System.Windows.Forms.DockStyle.Fill
    Me.idДолжность.Location = New System.Drawing.Point(181, 65)
    Me.idДолжность.My_Caption = "Должность:"
    Me.idДолжность.My_ConnectionID = -1
    Me.idДолжность.My_DataSource = "Combobox_ALL_*"
    Me.idДолжность.My_Fields = Nothing
    Me.idДолжность.My_Filter = ""
    Me.idДолжность.My_Name = "idДолжность"
    Me.idДолжность.My_SQL = ""
    Me.idДолжность.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ALL
    Me.idДолжность.Name = "idДолжность"
    Me.idДолжность.Size = New System.Drawing.Size(398, 25)
    Me.idДолжность.TabIndex = 2
    '
    'Пункт
    '
    Me.Пункт.BackColor = System.Drawing.Color.White
    Me.Пункт.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Пункт.ForeColor = System.Drawing.Color.Black
    Me.Пункт.Location = New System.Drawing.Point(651, 34)
    Me.Пункт.My_Caption = "Пункт:"
    Me.Пункт.My_ConnectionID = -1
    Me.Пункт.My_Fields = Nothing
    Me.Пункт.My_Format = Nothing
    Me.Пункт.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
    Me.Пункт.My_IsMultiselect = False
    Me.Пункт.My_Name = "Пункт"
    Me.Пункт.My_RegularExpression = ""
    Me.Пункт.My_SQL = ""
    Me.Пункт.My_WaterMarkColor = System.Drawing.Color.Gray
    Me.Пункт.My_WaterMarkText = ""
    Me.Пункт.Name = "Пункт"
    Me.Пункт.Size = New System.Drawing.Size(211, 25)
    Me.Пункт.TabIndex = 7
    '
    'idОФМСтатус
    '
    Me.idОФМСтатус.BackColor = System.Drawing.Color.White
    Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
    Me.idОФМСтатус.Location = New System.Drawing.Point(651, 3)
    Me.idОФМСтатус.MinimumSize = New System.Drawing.Size(178, 0)
    Me.idОФМСтатус.My_Caption = "Статус:"
    Me.idОФМСтатус.My_ConnectionID = -1
    Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
    Me.idОФМСтатус.My_Fields = Nothing
    Me.idОФМСтатус.My_Filter = ""
    Me.idОФМСтатус.My_Name = "idОФМСтатус"
    Me.idОФМСтатус.My_SQL = ""
    Me.idОФМСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ALL
    Me.idОФМСтатус.Name = "idОФМСтатус"
    Me.idОФМСтатус.Size = New System.Drawing.Size(211, 25)
    Me.idОФМСтатус.TabIndex = 6
    '
    'idParent
    '
    Me.idParent.BackColor = System.Drawing.Color.White
    Me.MyPanelTable1.SetColumnSpan(Me.idParent, 3)
    Me.idParent.Dock = System.Windows.Forms.DockStyle.Fill
    Me.idParent.Location = New System.Drawing.Point(181, 127)
    Me.idParent.My_Caption = "Вышестоящая функция:"
    Me.idParent.My_ConnectionID = -1
    Me.idParent.My_DataSource = "Combobox_ALL_*"
    Me.idParent.My_Fields = Nothing
    Me.idParent.My_Filter = ""
    Me.idParent.My_Name = "idParent"
    Me.idParent.My_SQL = ""
    Me.idParent.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ALL
    Me.idParent.Name = "idParent"
    Me.idParent.Size = New System.Drawing.Size(681, 25)
    Me.idParent.TabIndex = 4
    '
    'Категория
    '
    Me.MyPanelTable1.SetColumnSpan(Me.Категория, 3)
    Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Категория.FormattingEnabled = True
    Me.Категория.Location = New System.Drawing.Point(181, 158)
    Me.Категория.My_Caption = "Категория"
    Me.Категория.My_ConnectionID = -1
    Me.Категория.My_DataSource = "Combobox_ALL_*"
    Me.Категория.My_Fields = Nothing
    Me.Категория.My_Filter = ""
    Me.Категория.My_Name = "Категория"
    Me.Категория.My_SQL = ""
    Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ALL
    Me.Категория.Name = "Категория"
    Me.Категория.Size = New System.Drawing.Size(681, 25)
    Me.Категория.TabIndex = 5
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
    Me.Sections.Size = New System.Drawing.Size(873, 566)
    Me.Sections.TabIndex = 1
    '
    'FlowLayoutPanel5
    '
    Me.FlowLayoutPanel5.AutoSize = True
    Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
    Me.FlowLayoutPanel5.Controls.Add(Me.idФункция)
    Me.FlowLayoutPanel5.Controls.Add(Me.Section1)
    Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
    Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
    Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(4)
    Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
    Me.FlowLayoutPanel5.Padding = New System.Windows.Forms.Padding(4)
    Me.FlowLayoutPanel5.Size = New System.Drawing.Size(865, 49)
    Me.FlowLayoutPanel5.TabIndex = 15
    '
    'idФункция
    '
    Me.idФункция.Anchor = System.Windows.Forms.AnchorStyles.Left
    Me.idФункция.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.idФункция.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
    Me.idФункция.ForeColor = System.Drawing.Color.Maroon
    Me.idФункция.Location = New System.Drawing.Point(6, 7)
    Me.idФункция.Margin = New System.Windows.Forms.Padding(2)
    Me.idФункция.Name = "idФункция"
    Me.idФункция.ReadOnly = True
    Me.idФункция.Size = New System.Drawing.Size(120, 34)
    Me.idФункция.TabIndex = 4
    Me.idФункция.TabStop = False
    Me.idФункция.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'PageNavigator1
    '
    Me.PageNavigator1.AutoSize = True
    Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
    Me.PageNavigator1.DataGridView1 = Nothing
    Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.PageNavigator1.Location = New System.Drawing.Point(4, 533)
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
    Me.groupTabs.Controls.Add(Me.Должности)
    Me.groupTabs.Controls.Add(Me.Подразделения)
    Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
    Me.groupTabs.ForeColor = System.Drawing.Color.Black
    Me.groupTabs.Location = New System.Drawing.Point(4, 253)
    Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
    Me.groupTabs.Name = "groupTabs"
    Me.groupTabs.SelectedIndex = 0
    Me.groupTabs.Size = New System.Drawing.Size(865, 270)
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
    Me.Характеристики.Size = New System.Drawing.Size(857, 240)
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
    Me.Описание.Size = New System.Drawing.Size(857, 240)
    Me.Описание.TabIndex = 10
    '
    'Процессы
    '
    Me.Процессы.AutoScroll = True
    Me.Процессы.Controls.Add(Me.PageDataGrid_Процессы)
    Me.Процессы.Controls.Add(Me.idЦельParent)
    Me.Процессы.ForeColor = System.Drawing.Color.Black
    Me.Процессы.Location = New System.Drawing.Point(4, 26)
    Me.Процессы.Margin = New System.Windows.Forms.Padding(4)
    Me.Процессы.Name = "Процессы"
    Me.Процессы.Size = New System.Drawing.Size(857, 243)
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
    Me.PageDataGrid_Процессы.Size = New System.Drawing.Size(836, 315)
    Me.PageDataGrid_Процессы.TabIndex = 1
    '
    'idЦельParent
    '
    Me.idЦельParent.FormattingEnabled = True
    Me.idЦельParent.Location = New System.Drawing.Point(155, 290)
    Me.idЦельParent.My_Caption = "Вышестоящая цель:"
    Me.idЦельParent.My_CaptionLabel = Nothing
    Me.idЦельParent.My_ConnectionID = -1
    Me.idЦельParent.My_DataSource = "Combobox_ALL_*"
    Me.idЦельParent.My_Fields = Nothing
    Me.idЦельParent.My_Filter = ""
    Me.idЦельParent.My_Name = "idЦельParent"
    Me.idЦельParent.My_SQL = ""
    Me.idЦельParent.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.ALL
    Me.idЦельParent.Name = "idЦельParent"
    Me.idЦельParent.Size = New System.Drawing.Size(176, 25)
    Me.idЦельParent.TabIndex = 11
    '
    'Должности
    '
    Me.Должности.Controls.Add(Me.PageDataGrid_Участники)
    Me.Должности.Location = New System.Drawing.Point(4, 26)
    Me.Должности.Name = "Должности"
    Me.Должности.Size = New System.Drawing.Size(857, 243)
    Me.Должности.TabIndex = 8
    Me.Должности.Text = "Должности"
    Me.Должности.UseVisualStyleBackColor = True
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
    Me.PageDataGrid_Участники.Size = New System.Drawing.Size(857, 243)
    Me.PageDataGrid_Участники.TabIndex = 3
    '
    'Подразделения
    '
    Me.Подразделения.AutoScroll = True
    Me.Подразделения.Controls.Add(Me.PageDataGrid_Показатели)
    Me.Подразделения.ForeColor = System.Drawing.Color.Black
    Me.Подразделения.Location = New System.Drawing.Point(4, 26)
    Me.Подразделения.Margin = New System.Windows.Forms.Padding(4)
    Me.Подразделения.Name = "Подразделения"
    Me.Подразделения.Size = New System.Drawing.Size(857, 243)
    Me.Подразделения.TabIndex = 5
    Me.Подразделения.Text = "Подразделения"
    Me.Подразделения.Visible = False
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
    Me.PageDataGrid_Показатели.Size = New System.Drawing.Size(857, 243)
    Me.PageDataGrid_Показатели.TabIndex = 2
    '
    'formФункции
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.ClientSize = New System.Drawing.Size(873, 566)
    Me.Controls.Add(Me.Sections)
    Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
    Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.MinimumSize = New System.Drawing.Size(891, 542)
    Me.Name = "formФункции"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Карточка функции"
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
    Me.Процессы.ResumeLayout(False)
    Me.Процессы.PerformLayout()
    Me.Должности.ResumeLayout(False)
    Me.Должности.PerformLayout()
    Me.Подразделения.ResumeLayout(False)
    Me.Подразделения.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Section1 As System.Windows.Forms.Panel
  Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Section0 As System.Windows.Forms.Panel
  Friend WithEvents idParent As galdelix.Controls.MyComboBox
  Friend WithEvents idПодразделение As galdelix.Controls.MyComboBox
  Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
  Friend WithEvents Caption As System.Windows.Forms.Label
  Friend WithEvents groupTabs As System.Windows.Forms.TabControl
  Friend WithEvents Характеристики As System.Windows.Forms.TabPage
  Friend WithEvents Описание As System.Windows.Forms.TextBox
  Friend WithEvents Процессы As System.Windows.Forms.TabPage
  Friend WithEvents PageDataGrid_Процессы As galdelix.Controls.PageDataGrid
  Friend WithEvents Подразделения As System.Windows.Forms.TabPage
  Friend WithEvents PageDataGrid_Показатели As galdelix.Controls.PageDataGrid
  Friend WithEvents idФункция As System.Windows.Forms.TextBox
  Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
  Friend WithEvents Должности As System.Windows.Forms.TabPage
  Friend WithEvents PageDataGrid_Участники As galdelix.Controls.PageDataGrid
  Friend WithEvents idДолжность As galdelix.Controls.MyComboBox
  Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
  Friend WithEvents idФирма As galdelix.Controls.MyComboBox
  Friend WithEvents Функция As galdelix.Controls.MyTextbox
  Friend WithEvents Пункт As galdelix.Controls.MyTextbox
  Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
  Friend WithEvents Категория As galdelix.Controls.MyComboBox
  Friend WithEvents idЦельParent As galdelix.Controls.MyComboBox
End Class
