<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formНСИ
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
        Me.idНСИ = New System.Windows.Forms.TextBox()
        Me.Section1 = New System.Windows.Forms.Panel()
        Me.Caption = New System.Windows.Forms.Label()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.Описание = New System.Windows.Forms.TextBox()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.idФирма = New galdelix.Controls.MyComboBox()
        Me.Label1253 = New System.Windows.Forms.Label()
        Me.Дата = New galdelix.Controls.MyDateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Номер = New System.Windows.Forms.TextBox()
        Me.butCountNumber = New System.Windows.Forms.Button()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Label1261 = New System.Windows.Forms.Label()
        Me.НСИ = New galdelix.Controls.MyTextbox()
        Me.idДолжность = New galdelix.Controls.MyComboBox()
        Me.idМестоХранения = New galdelix.Controls.MyComboBox()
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
        Me.Sections.Size = New System.Drawing.Size(873, 495)
        Me.Sections.TabIndex = 1
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FlowLayoutPanel5.Controls.Add(Me.idНСИ)
        Me.FlowLayoutPanel5.Controls.Add(Me.Section1)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Padding = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(865, 49)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idНСИ
        '
        Me.idНСИ.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idНСИ.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idНСИ.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idНСИ.ForeColor = System.Drawing.Color.Maroon
        Me.idНСИ.Location = New System.Drawing.Point(6, 7)
        Me.idНСИ.Margin = New System.Windows.Forms.Padding(2)
        Me.idНСИ.Name = "idНСИ"
        Me.idНСИ.ReadOnly = True
        Me.idНСИ.Size = New System.Drawing.Size(120, 34)
        Me.idНСИ.TabIndex = 4
        Me.idНСИ.TabStop = False
        Me.idНСИ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 195)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(865, 257)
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
        Me.Характеристики.Size = New System.Drawing.Size(857, 227)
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
        Me.Описание.Size = New System.Drawing.Size(857, 227)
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
        Me.Section0.Size = New System.Drawing.Size(865, 128)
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
        Me.MyPanelTable1.Controls.Add(Me.Label1253, 2, 0)
        Me.MyPanelTable1.Controls.Add(Me.Дата, 3, 0)
        Me.MyPanelTable1.Controls.Add(Me.Panel1, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 3)
        Me.MyPanelTable1.Controls.Add(Me.Label1261, 0, 0)
        Me.MyPanelTable1.Controls.Add(Me.НСИ, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.idДолжность, 3, 3)
        Me.MyPanelTable1.Controls.Add(Me.idМестоХранения, 3, 2)
        Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 1)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(0, 0)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = Nothing
        Me.MyPanelTable1.My_GroupID = Nothing
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 6
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(865, 128)
        Me.MyPanelTable1.TabIndex = 11
        '
        'idФирма
        '
        Me.idФирма.BackColor = System.Drawing.Color.White
        Me.idФирма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idФирма.ForeColor = System.Drawing.Color.Black
        Me.idФирма.Location = New System.Drawing.Point(91, 68)
        Me.idФирма.Margin = New System.Windows.Forms.Padding(4)
        Me.idФирма.My_Caption = "Компания:"
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_DataSource = "Combobox_ALL_*"
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Filter = ""
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.[Select]
        Me.idФирма.Name = "idФирма"
        Me.idФирма.Size = New System.Drawing.Size(366, 25)
        Me.idФирма.TabIndex = 34
        '
        'Label1253
        '
        Me.Label1253.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1253.AutoSize = True
        Me.Label1253.ForeColor = System.Drawing.Color.Black
        Me.Label1253.Location = New System.Drawing.Point(465, 8)
        Me.Label1253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1253.Name = "Label1253"
        Me.Label1253.Size = New System.Drawing.Size(137, 17)
        Me.Label1253.TabIndex = 31
        Me.Label1253.Text = "Дата утверждения:"
        Me.Label1253.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Дата
        '
        Me.Дата.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Дата.Location = New System.Drawing.Point(609, 3)
        Me.Дата.Name = "Дата"
        Me.Дата.Size = New System.Drawing.Size(253, 25)
        Me.Дата.TabIndex = 36
        Me.Дата.Value = New Date(2015, 1, 30, 21, 55, 40, 933)
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.Controls.Add(Me.Номер)
        Me.Panel1.Controls.Add(Me.butCountNumber)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(87, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(374, 33)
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
        Me.Номер.TabIndex = 27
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
        Me.butCountNumber.TabIndex = 28
        Me.butCountNumber.Text = "..."
        Me.butCountNumber.UseVisualStyleBackColor = False
        '
        'Категория
        '
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(90, 100)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.[Select]
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(368, 25)
        Me.Категория.TabIndex = 39
        '
        'Label1261
        '
        Me.Label1261.AutoSize = True
        Me.Label1261.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1261.ForeColor = System.Drawing.Color.Black
        Me.Label1261.Location = New System.Drawing.Point(4, 0)
        Me.Label1261.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1261.Name = "Label1261"
        Me.Label1261.Size = New System.Drawing.Size(79, 33)
        Me.Label1261.TabIndex = 29
        Me.Label1261.Text = "Номер:"
        Me.Label1261.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'НСИ
        '
        Me.НСИ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.НСИ.ForeColor = System.Drawing.Color.Black
        Me.НСИ.Location = New System.Drawing.Point(90, 36)
        Me.НСИ.My_Caption = "Название:"
        Me.НСИ.My_ConnectionID = -1
        Me.НСИ.My_Fields = Nothing
        Me.НСИ.My_Format = Nothing
        Me.НСИ.My_FormatType = Nothing
        Me.НСИ.My_IsMultiselect = False
        Me.НСИ.My_Name = "НСИ"
        Me.НСИ.My_RegularExpression = ""
        Me.НСИ.My_SQL = ""
        Me.НСИ.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.НСИ.My_WaterMarkText = ""
        Me.НСИ.Name = "НСИ"
        Me.НСИ.Size = New System.Drawing.Size(368, 25)
        Me.НСИ.TabIndex = 41
        '
        'idДолжность
        '
        Me.idДолжность.BackColor = System.Drawing.Color.White
        Me.idДолжность.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idДолжность.ForeColor = System.Drawing.Color.Black
        Me.idДолжность.Location = New System.Drawing.Point(608, 99)
        Me.idДолжность.Margin = New System.Windows.Forms.Padding(2)
        Me.idДолжность.My_Caption = "Ответcтвенный:"
        Me.idДолжность.My_ConnectionID = -1
        Me.idДолжность.My_DataSource = "Combobox_ALL_*"
        Me.idДолжность.My_Fields = Nothing
        Me.idДолжность.My_Filter = ""
        Me.idДолжность.My_Name = "idДолжность"
        Me.idДолжность.My_SQL = ""
        Me.idДолжность.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.[Select]
        Me.idДолжность.Name = "idДолжность"
        Me.idДолжность.Size = New System.Drawing.Size(255, 25)
        Me.idДолжность.TabIndex = 37
        '
        'idМестоХранения
        '
        Me.idМестоХранения.BackColor = System.Drawing.Color.White
        Me.idМестоХранения.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idМестоХранения.ForeColor = System.Drawing.Color.Blue
        Me.idМестоХранения.Location = New System.Drawing.Point(608, 66)
        Me.idМестоХранения.Margin = New System.Windows.Forms.Padding(2)
        Me.idМестоХранения.My_Caption = "Место хранения:"
        Me.idМестоХранения.My_ConnectionID = -1
        Me.idМестоХранения.My_DataSource = "Combobox_ALL_*"
        Me.idМестоХранения.My_Fields = Nothing
        Me.idМестоХранения.My_Filter = ""
        Me.idМестоХранения.My_Name = "idМестоХранения"
        Me.idМестоХранения.My_SQL = ""
        Me.idМестоХранения.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.[Select]
        Me.idМестоХранения.Name = "idМестоХранения"
        Me.idМестоХранения.Size = New System.Drawing.Size(255, 25)
        Me.idМестоХранения.TabIndex = 41
        '
        'idОФМСтатус
        '
        Me.idОФМСтатус.BackColor = System.Drawing.Color.White
        Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМСтатус.ForeColor = System.Drawing.Color.Black
        Me.idОФМСтатус.Location = New System.Drawing.Point(608, 35)
        Me.idОФМСтатус.Margin = New System.Windows.Forms.Padding(2)
        Me.idОФМСтатус.My_Caption = "Статус:"
        Me.idОФМСтатус.My_ConnectionID = -1
        Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idОФМСтатус.My_Fields = Nothing
        Me.idОФМСтатус.My_Filter = ""
        Me.idОФМСтатус.My_Name = "idОФМСтатус"
        Me.idОФМСтатус.My_SQL = ""
        Me.idОФМСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.[Select]
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(255, 25)
        Me.idОФМСтатус.TabIndex = 7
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
        'formНСИ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(873, 495)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formНСИ"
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
    Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As System.Windows.Forms.TextBox
    Friend WithEvents idНСИ As System.Windows.Forms.TextBox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1261 As System.Windows.Forms.Label
    Friend WithEvents Номер As System.Windows.Forms.TextBox
    Friend WithEvents butCountNumber As System.Windows.Forms.Button
    Friend WithEvents Label1253 As System.Windows.Forms.Label
    Friend WithEvents idФирма As galdelix.Controls.MyComboBox
    Friend WithEvents Дата As galdelix.Controls.MyDateTimePicker
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
    Friend WithEvents НСИ As galdelix.Controls.MyTextbox
    Friend WithEvents idМестоХранения As galdelix.Controls.MyComboBox
    Friend WithEvents idДолжность As galdelix.Controls.MyComboBox
End Class
