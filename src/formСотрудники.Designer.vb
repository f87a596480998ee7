<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formСотрудники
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
        Me.idКонтЛицо = New galdelix.Controls.MyTextbox()
        Me.ФИО = New galdelix.Controls.MyTextbox()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Имя = New galdelix.Controls.MyTextbox()
        Me.Фамилия = New galdelix.Controls.MyTextbox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Отчество = New galdelix.Controls.MyTextbox()
        Me.idДолжность = New galdelix.Controls.MyComboBox()
        Me.LabelОтчество = New System.Windows.Forms.Label()
        Me.LabelДолжность = New System.Windows.Forms.Label()
        Me.ТелефонРаб = New galdelix.Controls.MyTextbox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Адрес = New galdelix.Controls.MyTextbox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Email = New galdelix.Controls.MyTextbox()
        Me.Примечание = New galdelix.Controls.MyTextbox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Описание = New galdelix.Controls.MyTextbox()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
        Me.idФирма = New galdelix.Controls.MyComboBox()
        Me.Номер = New galdelix.Controls.MyTextbox()
        Me.idПодразделение = New galdelix.Controls.MyComboBox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Пункт = New galdelix.Controls.MyTextbox()
        Me.Sections.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.Sections.Size = New System.Drawing.Size(873, 564)
        Me.Sections.TabIndex = 1
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FlowLayoutPanel5.Controls.Add(Me.idКонтЛицо)
        Me.FlowLayoutPanel5.Controls.Add(Me.ФИО)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(867, 43)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idКонтЛицо
        '
        Me.idКонтЛицо.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idКонтЛицо.Font = New System.Drawing.Font("Arial", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idКонтЛицо.ForeColor = System.Drawing.Color.Black
        Me.idКонтЛицо.Location = New System.Drawing.Point(2, 2)
        Me.idКонтЛицо.Margin = New System.Windows.Forms.Padding(2)
        Me.idКонтЛицо.My_Caption = ""
        Me.idКонтЛицо.My_ConnectionID = -1
        Me.idКонтЛицо.My_Fields = Nothing
        Me.idКонтЛицо.My_Format = Nothing
        Me.idКонтЛицо.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.idКонтЛицо.My_IsMultiselect = False
        Me.idКонтЛицо.My_Name = "idКонтЛицо"
        Me.idКонтЛицо.My_RegularExpression = ""
        Me.idКонтЛицо.My_SQL = ""
        Me.idКонтЛицо.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idКонтЛицо.My_WaterMarkText = ""
        Me.idКонтЛицо.Name = "idКонтЛицо"
        Me.idКонтЛицо.ReadOnly = True
        Me.idКонтЛицо.Size = New System.Drawing.Size(120, 39)
        Me.idКонтЛицо.TabIndex = 4
        Me.idКонтЛицо.TabStop = False
        Me.idКонтЛицо.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ФИО
        '
        Me.ФИО.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ФИО.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ФИО.Font = New System.Drawing.Font("Arial Narrow", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ФИО.ForeColor = System.Drawing.Color.Black
        Me.ФИО.Location = New System.Drawing.Point(126, 2)
        Me.ФИО.Margin = New System.Windows.Forms.Padding(2)
        Me.ФИО.My_Caption = ""
        Me.ФИО.My_ConnectionID = -1
        Me.ФИО.My_Fields = Nothing
        Me.ФИО.My_Format = Nothing
        Me.ФИО.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.ФИО.My_IsMultiselect = False
        Me.ФИО.My_Name = "ФИО"
        Me.ФИО.My_RegularExpression = ""
        Me.ФИО.My_SQL = ""
        Me.ФИО.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ФИО.My_WaterMarkText = ""
        Me.ФИО.Name = "ФИО"
        Me.ФИО.Size = New System.Drawing.Size(671, 38)
        Me.ФИО.TabIndex = 5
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
        Me.PageNavigator1.Size = New System.Drawing.Size(865, 27)
        Me.PageNavigator1.TabIndex = 5
        '
        'groupTabs
        '
        Me.groupTabs.Controls.Add(Me.Характеристики)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 152)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(865, 369)
        Me.groupTabs.TabIndex = 11
        '
        'Характеристики
        '
        Me.Характеристики.AutoScroll = True
        Me.Характеристики.Controls.Add(Me.TableLayoutPanel1)
        Me.Характеристики.Controls.Add(Me.Описание)
        Me.Характеристики.ForeColor = System.Drawing.Color.Black
        Me.Характеристики.Location = New System.Drawing.Point(4, 26)
        Me.Характеристики.Margin = New System.Windows.Forms.Padding(4)
        Me.Характеристики.Name = "Характеристики"
        Me.Характеристики.Size = New System.Drawing.Size(857, 339)
        Me.Характеристики.TabIndex = 1
        Me.Характеристики.Text = "Характеристики"
        Me.Характеристики.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Имя, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Фамилия, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Отчество, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.idДолжность, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelОтчество, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelДолжность, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ТелефонРаб, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Адрес, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Email, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Примечание, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 7)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 12
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(857, 339)
        Me.TableLayoutPanel1.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(3, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 31)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Телефоны:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 31)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Фамилия:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Имя
        '
        Me.Имя.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Имя.ForeColor = System.Drawing.Color.Black
        Me.Имя.Location = New System.Drawing.Point(105, 34)
        Me.Имя.My_Caption = ""
        Me.Имя.My_ConnectionID = -1
        Me.Имя.My_Fields = Nothing
        Me.Имя.My_Format = Nothing
        Me.Имя.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.Имя.My_IsMultiselect = False
        Me.Имя.My_Name = "Имя"
        Me.Имя.My_RegularExpression = ""
        Me.Имя.My_SQL = ""
        Me.Имя.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Имя.My_WaterMarkText = ""
        Me.Имя.Name = "Имя"
        Me.Имя.Size = New System.Drawing.Size(749, 25)
        Me.Имя.TabIndex = 0
        '
        'Фамилия
        '
        Me.Фамилия.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Фамилия.ForeColor = System.Drawing.Color.Black
        Me.Фамилия.Location = New System.Drawing.Point(105, 3)
        Me.Фамилия.My_Caption = ""
        Me.Фамилия.My_ConnectionID = -1
        Me.Фамилия.My_Fields = Nothing
        Me.Фамилия.My_Format = Nothing
        Me.Фамилия.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.Фамилия.My_IsMultiselect = False
        Me.Фамилия.My_Name = "Фамилия"
        Me.Фамилия.My_RegularExpression = ""
        Me.Фамилия.My_SQL = ""
        Me.Фамилия.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Фамилия.My_WaterMarkText = ""
        Me.Фамилия.Name = "Фамилия"
        Me.Фамилия.Size = New System.Drawing.Size(749, 25)
        Me.Фамилия.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 31)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Имя:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Отчество
        '
        Me.Отчество.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Отчество.ForeColor = System.Drawing.Color.Black
        Me.Отчество.Location = New System.Drawing.Point(105, 65)
        Me.Отчество.My_Caption = ""
        Me.Отчество.My_ConnectionID = -1
        Me.Отчество.My_Fields = Nothing
        Me.Отчество.My_Format = Nothing
        Me.Отчество.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.Отчество.My_IsMultiselect = False
        Me.Отчество.My_Name = "Отчество"
        Me.Отчество.My_RegularExpression = ""
        Me.Отчество.My_SQL = ""
        Me.Отчество.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Отчество.My_WaterMarkText = ""
        Me.Отчество.Name = "Отчество"
        Me.Отчество.Size = New System.Drawing.Size(749, 25)
        Me.Отчество.TabIndex = 0
        '
        'idДолжность
        '
        Me.idДолжность.BackColor = System.Drawing.Color.White
        Me.idДолжность.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idДолжность.ForeColor = System.Drawing.Color.Black
        Me.idДолжность.Location = New System.Drawing.Point(105, 96)
        Me.idДолжность.My_Caption = ""
        Me.idДолжность.My_ConnectionID = -1
        Me.idДолжность.My_DataSource = "Combobox_ALL_*"
        Me.idДолжность.My_Fields = Nothing
        Me.idДолжность.My_Filter = ""
        Me.idДолжность.My_Name = "idДолжность"
        Me.idДолжность.My_SQL = ""
        Me.idДолжность.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Customer
        Me.idДолжность.Name = "idДолжность"
        Me.idДолжность.Size = New System.Drawing.Size(749, 25)
        Me.idДолжность.TabIndex = 3
        '
        'LabelОтчество
        '
        Me.LabelОтчество.AutoSize = True
        Me.LabelОтчество.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelОтчество.Location = New System.Drawing.Point(3, 62)
        Me.LabelОтчество.Name = "LabelОтчество"
        Me.LabelОтчество.Size = New System.Drawing.Size(96, 31)
        Me.LabelОтчество.TabIndex = 1
        Me.LabelОтчество.Text = "Отчество:"
        Me.LabelОтчество.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelДолжность
        '
        Me.LabelДолжность.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelДолжность.Location = New System.Drawing.Point(3, 93)
        Me.LabelДолжность.Name = "LabelДолжность"
        Me.LabelДолжность.Size = New System.Drawing.Size(96, 31)
        Me.LabelДолжность.TabIndex = 0
        Me.LabelДолжность.Text = "Должность:"
        Me.LabelДолжность.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ТелефонРаб
        '
        Me.ТелефонРаб.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ТелефонРаб.ForeColor = System.Drawing.Color.Black
        Me.ТелефонРаб.Location = New System.Drawing.Point(105, 127)
        Me.ТелефонРаб.My_Caption = ""
        Me.ТелефонРаб.My_ConnectionID = -1
        Me.ТелефонРаб.My_Fields = Nothing
        Me.ТелефонРаб.My_Format = Nothing
        Me.ТелефонРаб.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.ТелефонРаб.My_IsMultiselect = False
        Me.ТелефонРаб.My_Name = "ТелефонРаб"
        Me.ТелефонРаб.My_RegularExpression = ""
        Me.ТелефонРаб.My_SQL = ""
        Me.ТелефонРаб.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.ТелефонРаб.My_WaterMarkText = ""
        Me.ТелефонРаб.Name = "ТелефонРаб"
        Me.ТелефонРаб.Size = New System.Drawing.Size(749, 25)
        Me.ТелефонРаб.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(3, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 31)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Адрес:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Адрес
        '
        Me.Адрес.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Адрес.ForeColor = System.Drawing.Color.Black
        Me.Адрес.Location = New System.Drawing.Point(105, 158)
        Me.Адрес.My_Caption = ""
        Me.Адрес.My_ConnectionID = -1
        Me.Адрес.My_Fields = Nothing
        Me.Адрес.My_Format = Nothing
        Me.Адрес.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.Адрес.My_IsMultiselect = False
        Me.Адрес.My_Name = "Адрес"
        Me.Адрес.My_RegularExpression = ""
        Me.Адрес.My_SQL = ""
        Me.Адрес.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Адрес.My_WaterMarkText = ""
        Me.Адрес.Name = "Адрес"
        Me.Адрес.Size = New System.Drawing.Size(749, 25)
        Me.Адрес.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(3, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 31)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Email:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Email
        '
        Me.Email.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Email.ForeColor = System.Drawing.Color.Black
        Me.Email.Location = New System.Drawing.Point(105, 189)
        Me.Email.My_Caption = ""
        Me.Email.My_ConnectionID = -1
        Me.Email.My_Fields = Nothing
        Me.Email.My_Format = Nothing
        Me.Email.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.Email.My_IsMultiselect = False
        Me.Email.My_Name = "Email"
        Me.Email.My_RegularExpression = ""
        Me.Email.My_SQL = ""
        Me.Email.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Email.My_WaterMarkText = ""
        Me.Email.Name = "Email"
        Me.Email.Size = New System.Drawing.Size(749, 25)
        Me.Email.TabIndex = 0
        '
        'Примечание
        '
        Me.Примечание.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Примечание.ForeColor = System.Drawing.Color.Black
        Me.Примечание.Location = New System.Drawing.Point(105, 220)
        Me.Примечание.Multiline = True
        Me.Примечание.My_Caption = ""
        Me.Примечание.My_ConnectionID = -1
        Me.Примечание.My_Fields = Nothing
        Me.Примечание.My_Format = Nothing
        Me.Примечание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.Примечание.My_IsMultiselect = False
        Me.Примечание.My_Name = "Примечание"
        Me.Примечание.My_RegularExpression = ""
        Me.Примечание.My_SQL = ""
        Me.Примечание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Примечание.My_WaterMarkText = ""
        Me.Примечание.Name = "Примечание"
        Me.Примечание.Size = New System.Drawing.Size(749, 44)
        Me.Примечание.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(3, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 50)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Примечание:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Описание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.Описание.My_IsMultiselect = False
        Me.Описание.My_Name = "Описание"
        Me.Описание.My_RegularExpression = ""
        Me.Описание.My_SQL = ""
        Me.Описание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Описание.My_WaterMarkText = ""
        Me.Описание.Name = "Описание"
        Me.Описание.Size = New System.Drawing.Size(857, 339)
        Me.Описание.TabIndex = 10
        '
        'Section0
        '
        Me.Section0.AutoScroll = True
        Me.Section0.AutoSize = True
        Me.Section0.Controls.Add(Me.MyPanelTable1)
        Me.Section0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section0.Location = New System.Drawing.Point(4, 52)
        Me.Section0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Section0.Name = "Section0"
        Me.Section0.Size = New System.Drawing.Size(865, 93)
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
        Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 0)
        Me.MyPanelTable1.Controls.Add(Me.idФирма, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.Номер, 3, 1)
        Me.MyPanelTable1.Controls.Add(Me.idПодразделение, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.Пункт, 3, 2)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(0, 0)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.ObjectSave
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 4
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(865, 93)
        Me.MyPanelTable1.TabIndex = 0
        '
        'idОФМСтатус
        '
        Me.idОФМСтатус.BackColor = System.Drawing.Color.White
        Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМСтатус.ForeColor = System.Drawing.Color.Black
        Me.idОФМСтатус.Location = New System.Drawing.Point(673, 3)
        Me.idОФМСтатус.My_Caption = "Статус:"
        Me.idОФМСтатус.My_ConnectionID = -1
        Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idОФМСтатус.My_Fields = Nothing
        Me.idОФМСтатус.My_Filter = ""
        Me.idОФМСтатус.My_Name = "idОФМСтатус"
        Me.idОФМСтатус.My_SQL = ""
        Me.idОФМСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Customer
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(189, 25)
        Me.idОФМСтатус.TabIndex = 7
        '
        'idФирма
        '
        Me.idФирма.BackColor = System.Drawing.Color.White
        Me.idФирма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idФирма.ForeColor = System.Drawing.Color.Black
        Me.idФирма.Location = New System.Drawing.Point(128, 3)
        Me.idФирма.My_Caption = "Компания:"
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_DataSource = "Combobox_ALL_*"
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Filter = ""
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Customer
        Me.idФирма.Name = "idФирма"
        Me.idФирма.Size = New System.Drawing.Size(473, 25)
        Me.idФирма.TabIndex = 1
        '
        'Номер
        '
        Me.Номер.BackColor = System.Drawing.Color.White
        Me.Номер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(673, 34)
        Me.Номер.My_Caption = "Номер:"
        Me.Номер.My_ConnectionID = -1
        Me.Номер.My_Fields = Nothing
        Me.Номер.My_Format = Nothing
        Me.Номер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.Номер.My_IsMultiselect = False
        Me.Номер.My_Name = "Номер"
        Me.Номер.My_RegularExpression = ""
        Me.Номер.My_SQL = ""
        Me.Номер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Номер.My_WaterMarkText = ""
        Me.Номер.Name = "Номер"
        Me.Номер.Size = New System.Drawing.Size(189, 25)
        Me.Номер.TabIndex = 9
        '
        'idПодразделение
        '
        Me.idПодразделение.BackColor = System.Drawing.Color.White
        Me.idПодразделение.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idПодразделение.ForeColor = System.Drawing.Color.Black
        Me.idПодразделение.Location = New System.Drawing.Point(128, 34)
        Me.idПодразделение.My_Caption = "Подразделение:"
        Me.idПодразделение.My_ConnectionID = -1
        Me.idПодразделение.My_DataSource = "Combobox_ALL_*"
        Me.idПодразделение.My_Fields = Nothing
        Me.idПодразделение.My_Filter = ""
        Me.idПодразделение.My_Name = "idПодразделение"
        Me.idПодразделение.My_SQL = ""
        Me.idПодразделение.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Customer
        Me.idПодразделение.Name = "idПодразделение"
        Me.idПодразделение.Size = New System.Drawing.Size(473, 25)
        Me.idПодразделение.TabIndex = 2
        '
        'Категория
        '
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(128, 65)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Boolean
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(473, 25)
        Me.Категория.TabIndex = 29
        '
        'Пункт
        '
        Me.Пункт.BackColor = System.Drawing.Color.White
        Me.Пункт.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Пункт.ForeColor = System.Drawing.Color.Black
        Me.Пункт.Location = New System.Drawing.Point(673, 65)
        Me.Пункт.My_Caption = "Пункт:"
        Me.Пункт.My_ConnectionID = -1
        Me.Пункт.My_Fields = Nothing
        Me.Пункт.My_Format = Nothing
        Me.Пункт.My_FormatType = galdelix.Controls.MyTextbox.FormatType.NoFormat
        Me.Пункт.My_IsMultiselect = False
        Me.Пункт.My_Name = "Пункт"
        Me.Пункт.My_RegularExpression = ""
        Me.Пункт.My_SQL = ""
        Me.Пункт.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Пункт.My_WaterMarkText = ""
        Me.Пункт.Name = "Пункт"
        Me.Пункт.Size = New System.Drawing.Size(189, 25)
        Me.Пункт.TabIndex = 8
        '
        'formСотрудники
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(873, 564)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formСотрудники"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка сотрудника"
        Me.Sections.ResumeLayout(False)
        Me.Sections.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.groupTabs.ResumeLayout(False)
        Me.Характеристики.ResumeLayout(False)
        Me.Характеристики.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Section0.ResumeLayout(False)
        Me.Section0.PerformLayout()
        Me.MyPanelTable1.ResumeLayout(False)
        Me.MyPanelTable1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents Номер As galdelix.Controls.MyTextbox
    Friend WithEvents Пункт As galdelix.Controls.MyTextbox
    Friend WithEvents idФирма As galdelix.Controls.MyComboBox
    Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents idПодразделение As galdelix.Controls.MyComboBox
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As galdelix.Controls.MyTextbox
    Friend WithEvents idКонтЛицо As galdelix.Controls.MyTextbox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelОтчество As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelДолжность As System.Windows.Forms.Label
    Friend WithEvents ФИО As galdelix.Controls.MyTextbox
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
    Friend WithEvents Имя As galdelix.Controls.MyTextbox
    Friend WithEvents Фамилия As galdelix.Controls.MyTextbox
    Friend WithEvents Отчество As galdelix.Controls.MyTextbox
    Friend WithEvents idДолжность As galdelix.Controls.MyComboBox
    Friend WithEvents ТелефонРаб As galdelix.Controls.MyTextbox
    Friend WithEvents Адрес As galdelix.Controls.MyTextbox
    Friend WithEvents Email As galdelix.Controls.MyTextbox
    Friend WithEvents Примечание As galdelix.Controls.MyTextbox
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
