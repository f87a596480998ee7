<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formДокументы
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
        Me.idНРД = New System.Windows.Forms.TextBox()
        Me.Section1 = New System.Windows.Forms.Panel()
        Me.Caption = New System.Windows.Forms.Label()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.Описание = New System.Windows.Forms.TextBox()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.idФирма = New galdelix.Controls.MyComboBox()
        Me.idСпособУтверждения = New galdelix.Controls.MyComboBox()
        Me.idТипДокумента = New galdelix.Controls.MyComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Номер = New System.Windows.Forms.TextBox()
        Me.Дата = New galdelix.Controls.MyDateTimePicker()
        Me.Label1253 = New System.Windows.Forms.Label()
        Me.butCountNumber = New System.Windows.Forms.Button()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Label1261 = New System.Windows.Forms.Label()
        Me.НРД = New galdelix.Controls.MyTextbox()
        Me.idОФМДолжность = New galdelix.Controls.MyComboBox()
        Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Sections.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.Section1.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.Section0.SuspendLayout()
        Me.MyPanelTable1.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.Sections.Size = New System.Drawing.Size(959, 603)
        Me.Sections.TabIndex = 1
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FlowLayoutPanel5.Controls.Add(Me.idНРД)
        Me.FlowLayoutPanel5.Controls.Add(Me.Section1)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Padding = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(951, 49)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idНРД
        '
        Me.idНРД.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idНРД.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idНРД.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idНРД.ForeColor = System.Drawing.Color.Maroon
        Me.idНРД.Location = New System.Drawing.Point(6, 7)
        Me.idНРД.Margin = New System.Windows.Forms.Padding(2)
        Me.idНРД.Name = "idНРД"
        Me.idНРД.ReadOnly = True
        Me.idНРД.Size = New System.Drawing.Size(120, 34)
        Me.idНРД.TabIndex = 4
        Me.idНРД.TabStop = False
        Me.idНРД.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.Section1.Size = New System.Drawing.Size(210, 33)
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
        Me.Caption.Size = New System.Drawing.Size(210, 33)
        Me.Caption.TabIndex = 11
        Me.Caption.Text = "Введите название"
        Me.Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PageNavigator1
        '
        Me.PageNavigator1.AutoSize = True
        Me.PageNavigator1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PageNavigator1.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.PageNavigator1.DataGridView1 = Nothing
        Me.PageNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PageNavigator1.Location = New System.Drawing.Point(4, 570)
        Me.PageNavigator1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.PageNavigator1.Name = "PageNavigator1"
        Me.PageNavigator1.PageDataGrid1 = Nothing
        Me.PageNavigator1.Pager_Exists = True
        Me.PageNavigator1.Size = New System.Drawing.Size(951, 27)
        Me.PageNavigator1.TabIndex = 5
        '
        'groupTabs
        '
        Me.groupTabs.Controls.Add(Me.Характеристики)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 197)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(951, 363)
        Me.groupTabs.TabIndex = 11
        '
        'Характеристики
        '
        Me.Характеристики.AutoScroll = True
        Me.Характеристики.Controls.Add(Me.Описание)
        Me.Характеристики.ForeColor = System.Drawing.Color.Black
        Me.Характеристики.Location = New System.Drawing.Point(4, 26)
        Me.Характеристики.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Характеристики.Name = "Характеристики"
        Me.Характеристики.Size = New System.Drawing.Size(943, 333)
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
        Me.Описание.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Описание.Multiline = True
        Me.Описание.Name = "Описание"
        Me.Описание.Size = New System.Drawing.Size(943, 333)
        Me.Описание.TabIndex = 10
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
        Me.Section0.Size = New System.Drawing.Size(951, 130)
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
        Me.MyPanelTable1.Controls.Add(Me.idФирма, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.idСпособУтверждения, 3, 1)
        Me.MyPanelTable1.Controls.Add(Me.idТипДокумента, 3, 2)
        Me.MyPanelTable1.Controls.Add(Me.Panel1, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.Label1261, 0, 0)
        Me.MyPanelTable1.Controls.Add(Me.НРД, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.idОФМДолжность, 3, 3)
        Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 0)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(0, 0)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.NA
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 6
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(951, 130)
        Me.MyPanelTable1.TabIndex = 11
        '
        'idФирма
        '
        Me.idФирма.BackColor = System.Drawing.Color.White
        Me.idФирма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idФирма.ForeColor = System.Drawing.Color.Black
        Me.idФирма.Location = New System.Drawing.Point(120, 68)
        Me.idФирма.Margin = New System.Windows.Forms.Padding(4)
        Me.idФирма.My_Caption = "Компания:"
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_DataSource = "Combobox_ALL_*"
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Filter = ""
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.CatalogChild
        Me.idФирма.Name = "idФирма"
        Me.idФирма.Size = New System.Drawing.Size(508, 25)
        Me.idФирма.TabIndex = 4
        '
        'idСпособУтверждения
        '
        Me.idСпособУтверждения.BackColor = System.Drawing.Color.White
        Me.idСпособУтверждения.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idСпособУтверждения.ForeColor = System.Drawing.Color.Black
        Me.idСпособУтверждения.Location = New System.Drawing.Point(760, 35)
        Me.idСпособУтверждения.Margin = New System.Windows.Forms.Padding(2)
        Me.idСпособУтверждения.My_Caption = "Способ утв-я:"
        Me.idСпособУтверждения.My_ConnectionID = -1
        Me.idСпособУтверждения.My_DataSource = "Combobox_ALL_*"
        Me.idСпособУтверждения.My_Fields = Nothing
        Me.idСпособУтверждения.My_Filter = ""
        Me.idСпособУтверждения.My_Name = "idСпособУтверждения"
        Me.idСпособУтверждения.My_SQL = ""
        Me.idСпособУтверждения.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.CatalogChild
        Me.idСпособУтверждения.Name = "idСпособУтверждения"
        Me.idСпособУтверждения.Size = New System.Drawing.Size(189, 25)
        Me.idСпособУтверждения.TabIndex = 7
        '
        'idТипДокумента
        '
        Me.idТипДокумента.BackColor = System.Drawing.Color.White
        Me.idТипДокумента.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idТипДокумента.ForeColor = System.Drawing.Color.Black
        Me.idТипДокумента.Location = New System.Drawing.Point(760, 66)
        Me.idТипДокумента.Margin = New System.Windows.Forms.Padding(2)
        Me.idТипДокумента.My_Caption = "Тип док-та:"
        Me.idТипДокумента.My_ConnectionID = -1
        Me.idТипДокумента.My_DataSource = "Combobox_ALL_*"
        Me.idТипДокумента.My_Fields = Nothing
        Me.idТипДокумента.My_Filter = ""
        Me.idТипДокумента.My_Name = "idТипДокумента"
        Me.idТипДокумента.My_SQL = ""
        Me.idТипДокумента.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.CatalogChild
        Me.idТипДокумента.Name = "idТипДокумента"
        Me.idТипДокумента.Size = New System.Drawing.Size(189, 25)
        Me.idТипДокумента.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Номер)
        Me.Panel1.Controls.Add(Me.Дата)
        Me.Panel1.Controls.Add(Me.Label1253)
        Me.Panel1.Controls.Add(Me.butCountNumber)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(116, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(516, 33)
        Me.Panel1.TabIndex = 22
        '
        'Номер
        '
        Me.Номер.BackColor = System.Drawing.Color.White
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(4, 4)
        Me.Номер.Margin = New System.Windows.Forms.Padding(4)
        Me.Номер.Name = "Номер"
        Me.Номер.Size = New System.Drawing.Size(81, 25)
        Me.Номер.TabIndex = 0
        '
        'Дата
        '
        Me.Дата.Location = New System.Drawing.Point(260, 4)
        Me.Дата.Name = "Дата"
        Me.Дата.Size = New System.Drawing.Size(219, 25)
        Me.Дата.TabIndex = 2
        Me.Дата.Value = New Date(2015, 1, 30, 21, 41, 20, 446)
        '
        'Label1253
        '
        Me.Label1253.AutoSize = True
        Me.Label1253.ForeColor = System.Drawing.Color.Black
        Me.Label1253.Location = New System.Drawing.Point(118, 7)
        Me.Label1253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1253.Name = "Label1253"
        Me.Label1253.Size = New System.Drawing.Size(137, 17)
        Me.Label1253.TabIndex = 31
        Me.Label1253.Text = "Дата утверждения:"
        Me.Label1253.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'butCountNumber
        '
        Me.butCountNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.butCountNumber.BackColor = System.Drawing.Color.White
        Me.butCountNumber.ForeColor = System.Drawing.Color.Black
        Me.butCountNumber.Location = New System.Drawing.Point(84, 4)
        Me.butCountNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.butCountNumber.Name = "butCountNumber"
        Me.butCountNumber.Size = New System.Drawing.Size(35, 24)
        Me.butCountNumber.TabIndex = 1
        Me.butCountNumber.Text = "..."
        Me.butCountNumber.UseVisualStyleBackColor = False
        '
        'Категория
        '
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(119, 100)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.CatalogChild
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(510, 25)
        Me.Категория.TabIndex = 5
        '
        'Label1261
        '
        Me.Label1261.AutoSize = True
        Me.Label1261.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1261.ForeColor = System.Drawing.Color.Black
        Me.Label1261.Location = New System.Drawing.Point(4, 0)
        Me.Label1261.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1261.Name = "Label1261"
        Me.Label1261.Size = New System.Drawing.Size(108, 33)
        Me.Label1261.TabIndex = 29
        Me.Label1261.Text = "Номер:"
        Me.Label1261.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'НРД
        '
        Me.НРД.Dock = System.Windows.Forms.DockStyle.Fill
        Me.НРД.ForeColor = System.Drawing.Color.Black
        Me.НРД.Location = New System.Drawing.Point(119, 36)
        Me.НРД.My_Caption = "Название НРД:"
        Me.НРД.My_ConnectionID = -1
        Me.НРД.My_Fields = Nothing
        Me.НРД.My_Format = Nothing
        Me.НРД.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.НРД.My_IsMultiselect = False
        Me.НРД.My_Name = "НРД"
        Me.НРД.My_RegularExpression = ""
        Me.НРД.My_SQL = ""
        Me.НРД.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.НРД.My_WaterMarkText = ""
        Me.НРД.Name = "НРД"
        Me.НРД.Size = New System.Drawing.Size(510, 25)
        Me.НРД.TabIndex = 3
        '
        'idОФМДолжность
        '
        Me.idОФМДолжность.BackColor = System.Drawing.Color.White
        Me.idОФМДолжность.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМДолжность.ForeColor = System.Drawing.Color.Black
        Me.idОФМДолжность.Location = New System.Drawing.Point(762, 101)
        Me.idОФМДолжность.Margin = New System.Windows.Forms.Padding(4)
        Me.idОФМДолжность.My_Caption = "Ответственный:"
        Me.idОФМДолжность.My_ConnectionID = -1
        Me.idОФМДолжность.My_DataSource = "Combobox_ALL_*"
        Me.idОФМДолжность.My_Fields = Nothing
        Me.idОФМДолжность.My_Filter = ""
        Me.idОФМДолжность.My_Name = "idОФМДолжность"
        Me.idОФМДолжность.My_SQL = ""
        Me.idОФМДолжность.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.CatalogChild
        Me.idОФМДолжность.Name = "idОФМДолжность"
        Me.idОФМДолжность.Size = New System.Drawing.Size(185, 25)
        Me.idОФМДолжность.TabIndex = 9
        '
        'idОФМСтатус
        '
        Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМСтатус.FormattingEnabled = True
        Me.idОФМСтатус.Location = New System.Drawing.Point(761, 3)
        Me.idОФМСтатус.My_Caption = "Статус:"
        Me.idОФМСтатус.My_ConnectionID = -1
        Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idОФМСтатус.My_Fields = Nothing
        Me.idОФМСтатус.My_Filter = ""
        Me.idОФМСтатус.My_Name = "idОФМСтатус"
        Me.idОФМСтатус.My_SQL = ""
        Me.idОФМСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.CatalogSelf
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(187, 25)
        Me.idОФМСтатус.TabIndex = 36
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
        'formДокументы
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(959, 603)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formДокументы"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка документа"
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.Section1.ResumeLayout(False)
        Me.Section1.PerformLayout()
        Me.groupTabs.ResumeLayout(False)
        Me.Характеристики.ResumeLayout(False)
        Me.Характеристики.PerformLayout()
        Me.Section0.ResumeLayout(False)
        Me.Section0.PerformLayout()
        Me.MyPanelTable1.ResumeLayout(False)
        Me.MyPanelTable1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Section1 As System.Windows.Forms.Panel
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As System.Windows.Forms.TextBox
    Friend WithEvents idНРД As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1261 As System.Windows.Forms.Label
    Friend WithEvents Номер As System.Windows.Forms.TextBox
    Friend WithEvents butCountNumber As System.Windows.Forms.Button
    Friend WithEvents Label1253 As System.Windows.Forms.Label
    Friend WithEvents idФирма As galdelix.Controls.MyComboBox
    Friend WithEvents idСпособУтверждения As galdelix.Controls.MyComboBox
    Friend WithEvents idТипДокумента As galdelix.Controls.MyComboBox
    Friend WithEvents Дата As galdelix.Controls.MyDateTimePicker
    Friend WithEvents idОФМДолжность As galdelix.Controls.MyComboBox
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
    Friend WithEvents НРД As galdelix.Controls.MyTextbox
    Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
End Class
