<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formПоказатели
    Inherits galdelix.Controls.FormDefault

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Section1 = New System.Windows.Forms.Panel()
        Me.Caption = New System.Windows.Forms.Label()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
        Me.idФирма = New galdelix.Controls.MyComboBox()
        Me.idПроцесс = New galdelix.Controls.MyComboBox()
        Me.idЦель = New galdelix.Controls.MyComboBox()
        Me.Номер = New galdelix.Controls.MyTextbox()
        Me.Пункт = New galdelix.Controls.MyTextbox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Показатель = New galdelix.Controls.MyTextbox()
        Me.Sections = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.idПоказатель = New galdelix.Controls.MyTextbox()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.Описание = New galdelix.Controls.MyTextbox()
        Me.Измерения = New System.Windows.Forms.TabPage()
        Me.PageDataGrid_Процессы = New galdelix.Controls.PageDataGrid()
        Me.Section1.SuspendLayout()
        Me.Section0.SuspendLayout()
        Me.MyPanelTable1.SuspendLayout()
        Me.Sections.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.Измерения.SuspendLayout()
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
        Me.Section1.Size = New System.Drawing.Size(230, 33)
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
        Me.Caption.Size = New System.Drawing.Size(230, 33)
        Me.Caption.TabIndex = 11
        Me.Caption.Text = "Введите показатель"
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
        Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 0)
        Me.MyPanelTable1.Controls.Add(Me.idФирма, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.idПроцесс, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.idЦель, 1, 2)
        Me.MyPanelTable1.Controls.Add(Me.Номер, 3, 1)
        Me.MyPanelTable1.Controls.Add(Me.Пункт, 3, 2)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 4)
        Me.MyPanelTable1.Controls.Add(Me.Показатель, 1, 3)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(0, 0)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.INSERT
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
        'idОФМСтатус
        '
        Me.idОФМСтатус.BackColor = System.Drawing.Color.White
        Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМСтатус.ForeColor = System.Drawing.Color.Black
        Me.idОФМСтатус.Location = New System.Drawing.Point(684, 3)
        Me.idОФМСтатус.MinimumSize = New System.Drawing.Size(178, 0)
        Me.idОФМСтатус.My_Caption = "Статус:"
        Me.idОФМСтатус.My_ConnectionID = -1
        Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idОФМСтатус.My_Fields = Nothing
        Me.idОФМСтатус.My_Filter = ""
        Me.idОФМСтатус.My_Name = "idОФМСтатус"
        Me.idОФМСтатус.My_SQL = ""
        Me.idОФМСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.[DefaultAll]
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(178, 25)
        Me.idОФМСтатус.TabIndex = 7
        '
        'idФирма
        '
        Me.idФирма.BackColor = System.Drawing.Color.White
        Me.idФирма.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idФирма.ForeColor = System.Drawing.Color.Black
        Me.idФирма.Location = New System.Drawing.Point(100, 3)
        Me.idФирма.My_Caption = "Компания:"
        Me.idФирма.My_ConnectionID = -1
        Me.idФирма.My_DataSource = "Combobox_ALL_*"
        Me.idФирма.My_Fields = Nothing
        Me.idФирма.My_Filter = ""
        Me.idФирма.My_Name = "idФирма"
        Me.idФирма.My_SQL = ""
        Me.idФирма.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.[DefaultAll]
        Me.idФирма.Name = "idФирма"
        Me.idФирма.Size = New System.Drawing.Size(512, 25)
        Me.idФирма.TabIndex = 1
        '
        'idПроцесс
        '
        Me.idПроцесс.BackColor = System.Drawing.Color.White
        Me.idПроцесс.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idПроцесс.ForeColor = System.Drawing.Color.Black
        Me.idПроцесс.Location = New System.Drawing.Point(100, 34)
        Me.idПроцесс.My_Caption = "Процесс:"
        Me.idПроцесс.My_ConnectionID = -1
        Me.idПроцесс.My_DataSource = "Combobox_ALL_*"
        Me.idПроцесс.My_Fields = Nothing
        Me.idПроцесс.My_Filter = ""
        Me.idПроцесс.My_Name = "idПроцесс"
        Me.idПроцесс.My_SQL = ""
        Me.idПроцесс.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.[DefaultAll]
        Me.idПроцесс.Name = "idПроцесс"
        Me.idПроцесс.Size = New System.Drawing.Size(512, 25)
        Me.idПроцесс.TabIndex = 2
        '
        'idЦель
        '
        Me.idЦель.BackColor = System.Drawing.Color.White
        Me.idЦель.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idЦель.ForeColor = System.Drawing.Color.Black
        Me.idЦель.Location = New System.Drawing.Point(100, 65)
        Me.idЦель.My_Caption = "Цель:"
        Me.idЦель.My_ConnectionID = -1
        Me.idЦель.My_DataSource = "Combobox_ALL_*"
        Me.idЦель.My_Fields = Nothing
        Me.idЦель.My_Filter = ""
        Me.idЦель.My_Name = "idЦель"
        Me.idЦель.My_SQL = ""
        Me.idЦель.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.[DefaultAll]
        Me.idЦель.Name = "idЦель"
        Me.idЦель.Size = New System.Drawing.Size(512, 25)
        Me.idЦель.TabIndex = 30
        '
        'Номер
        '
        Me.Номер.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Номер.ForeColor = System.Drawing.Color.Black
        Me.Номер.Location = New System.Drawing.Point(684, 34)
        Me.Номер.My_Caption = "Номер:"
        Me.Номер.My_ConnectionID = -1
        Me.Номер.My_Fields = Nothing
        Me.Номер.My_Format = Nothing
        Me.Номер.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Номер.My_IsMultiselect = False
        Me.Номер.My_Name = "Номер"
        Me.Номер.My_RegularExpression = ""
        Me.Номер.My_SQL = ""
        Me.Номер.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Номер.My_WaterMarkText = ""
        Me.Номер.Name = "Номер"
        Me.Номер.Size = New System.Drawing.Size(178, 25)
        Me.Номер.TabIndex = 45
        '
        'Пункт
        '
        Me.Пункт.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Пункт.ForeColor = System.Drawing.Color.Black
        Me.Пункт.Location = New System.Drawing.Point(684, 65)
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
        Me.Пункт.Size = New System.Drawing.Size(178, 25)
        Me.Пункт.TabIndex = 43
        '
        'Категория
        '
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(100, 127)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Freeze
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(512, 25)
        Me.Категория.TabIndex = 29
        '
        'Показатель
        '
        Me.Показатель.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Показатель.ForeColor = System.Drawing.Color.Black
        Me.Показатель.Location = New System.Drawing.Point(100, 96)
        Me.Показатель.My_Caption = "Показатель:"
        Me.Показатель.My_ConnectionID = -1
        Me.Показатель.My_Fields = Nothing
        Me.Показатель.My_Format = Nothing
        Me.Показатель.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Показатель.My_IsMultiselect = False
        Me.Показатель.My_Name = "Показатель"
        Me.Показатель.My_RegularExpression = ""
        Me.Показатель.My_SQL = ""
        Me.Показатель.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Показатель.My_WaterMarkText = ""
        Me.Показатель.Name = "Показатель"
        Me.Показатель.Size = New System.Drawing.Size(512, 25)
        Me.Показатель.TabIndex = 26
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
        Me.FlowLayoutPanel5.Controls.Add(Me.idПоказатель)
        Me.FlowLayoutPanel5.Controls.Add(Me.Section1)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Padding = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(865, 49)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idПоказатель
        '
        Me.idПоказатель.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.idПоказатель.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idПоказатель.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idПоказатель.ForeColor = System.Drawing.Color.Black
        Me.idПоказатель.Location = New System.Drawing.Point(6, 7)
        Me.idПоказатель.Margin = New System.Windows.Forms.Padding(2)
        Me.idПоказатель.My_Caption = ""
        Me.idПоказатель.My_ConnectionID = -1
        Me.idПоказатель.My_Fields = Nothing
        Me.idПоказатель.My_Format = Nothing
        Me.idПоказатель.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.idПоказатель.My_IsMultiselect = False
        Me.idПоказатель.My_Name = "idПоказатель"
        Me.idПоказатель.My_RegularExpression = ""
        Me.idПоказатель.My_SQL = ""
        Me.idПоказатель.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idПоказатель.My_WaterMarkText = ""
        Me.idПоказатель.Name = "idПоказатель"
        Me.idПоказатель.ReadOnly = True
        Me.idПоказатель.Size = New System.Drawing.Size(120, 34)
        Me.idПоказатель.TabIndex = 4
        Me.idПоказатель.TabStop = False
        Me.idПоказатель.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.groupTabs.Controls.Add(Me.Измерения)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 222)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(865, 230)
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
        Me.Характеристики.Size = New System.Drawing.Size(857, 200)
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
        Me.Описание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.None
        Me.Описание.My_IsMultiselect = False
        Me.Описание.My_Name = "Описание"
        Me.Описание.My_RegularExpression = ""
        Me.Описание.My_SQL = ""
        Me.Описание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Описание.My_WaterMarkText = ""
        Me.Описание.Name = "Описание"
        Me.Описание.Size = New System.Drawing.Size(857, 200)
        Me.Описание.TabIndex = 10
        '
        'Измерения
        '
        Me.Измерения.AutoScroll = True
        Me.Измерения.Controls.Add(Me.PageDataGrid_Процессы)
        Me.Измерения.ForeColor = System.Drawing.Color.Black
        Me.Измерения.Location = New System.Drawing.Point(4, 26)
        Me.Измерения.Margin = New System.Windows.Forms.Padding(4)
        Me.Измерения.Name = "Измерения"
        Me.Измерения.Size = New System.Drawing.Size(857, 203)
        Me.Измерения.TabIndex = 2
        Me.Измерения.Text = "Измерения"
        Me.Измерения.Visible = False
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
        Me.PageDataGrid_Процессы.Size = New System.Drawing.Size(857, 203)
        Me.PageDataGrid_Процессы.TabIndex = 1
        '
        'formПоказатели
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(873, 495)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(891, 542)
        Me.Name = "formПоказатели"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка показателя"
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
        Me.Измерения.ResumeLayout(False)
        Me.Измерения.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Section1 As System.Windows.Forms.Panel
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents idФирма As Controls.MyComboBox
    Friend WithEvents idПроцесс As Controls.MyComboBox
    Friend WithEvents PageNavigator1 As Controls.PageNavigator
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As Controls.MyTextbox
    Friend WithEvents Измерения As System.Windows.Forms.TabPage
    Friend WithEvents PageDataGrid_Процессы As Controls.PageDataGrid
    Friend WithEvents idПоказатель As Controls.MyTextbox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents idЦель As Controls.MyComboBox
    Friend WithEvents Показатель As Controls.MyTextbox
    Friend WithEvents MyPanelTable1 As Controls.MyPanelTable
    Friend WithEvents idОФМСтатус As Controls.MyComboBox
    Friend WithEvents Номер As Controls.MyTextbox
    Friend WithEvents Пункт As Controls.MyTextbox
    Friend WithEvents Категория As Controls.MyComboBox
End Class
