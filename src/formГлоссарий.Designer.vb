<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formГлоссарий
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
        Me.Caption = New System.Windows.Forms.Label()
        Me.Section0 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.MyPanelTable1 = New galdelix.Controls.MyPanelTable()
        Me.Термин = New galdelix.Controls.MyTextbox()
        Me.Сокращение = New galdelix.Controls.MyTextbox()
        Me.idОФМСтатус = New galdelix.Controls.MyComboBox()
        Me.Категория = New galdelix.Controls.MyComboBox()
        Me.Sections = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.idТермин = New galdelix.Controls.MyTextbox()
        Me.PageNavigator1 = New galdelix.Controls.PageNavigator()
        Me.groupTabs = New System.Windows.Forms.TabControl()
        Me.Характеристики = New System.Windows.Forms.TabPage()
        Me.Описание = New galdelix.Controls.MyTextbox()
        Me.Section0.SuspendLayout()
        Me.MyPanelTable1.SuspendLayout()
        Me.Sections.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.groupTabs.SuspendLayout()
        Me.Характеристики.SuspendLayout()
        Me.SuspendLayout()
        '
        'Caption
        '
        Me.Caption.AutoSize = True
        Me.Caption.BackColor = System.Drawing.Color.Transparent
        Me.Caption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Caption.Font = New System.Drawing.Font("Arial Narrow", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Caption.Location = New System.Drawing.Point(131, 4)
        Me.Caption.Name = "Caption"
        Me.Caption.Size = New System.Drawing.Size(123, 33)
        Me.Caption.TabIndex = 11
        Me.Caption.Text = "Заголовок"
        Me.Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Section0
        '
        Me.Section0.AutoScroll = True
        Me.Section0.AutoSize = True
        Me.Section0.Controls.Add(Me.FlowLayoutPanel3)
        Me.Section0.Controls.Add(Me.MyPanelTable1)
        Me.Section0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Section0.Location = New System.Drawing.Point(4, 52)
        Me.Section0.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Section0.Name = "Section0"
        Me.Section0.Size = New System.Drawing.Size(674, 97)
        Me.Section0.TabIndex = 3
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
        'MyPanelTable1
        '
        Me.MyPanelTable1.AutoSize = True
        Me.MyPanelTable1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.MyPanelTable1.ColumnCount = 4
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.MyPanelTable1.Controls.Add(Me.Термин, 1, 0)
        Me.MyPanelTable1.Controls.Add(Me.Сокращение, 1, 1)
        Me.MyPanelTable1.Controls.Add(Me.idОФМСтатус, 3, 0)
        Me.MyPanelTable1.Controls.Add(Me.Категория, 1, 2)
        Me.MyPanelTable1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyPanelTable1.Location = New System.Drawing.Point(0, 0)
        Me.MyPanelTable1.My_AutoFormat = False
        Me.MyPanelTable1.My_Command = galdelix.Controls.MyPanelTable.ObjectCommand.Дефолт
        Me.MyPanelTable1.My_DatabaseFields = Nothing
        Me.MyPanelTable1.My_GroupID = ""
        Me.MyPanelTable1.Name = "MyPanelTable1"
        Me.MyPanelTable1.RowCount = 5
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.MyPanelTable1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MyPanelTable1.Size = New System.Drawing.Size(674, 97)
        Me.MyPanelTable1.TabIndex = 11
        '
        'Термин
        '
        Me.Термин.BackColor = System.Drawing.Color.White
        Me.Термин.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Термин.ForeColor = System.Drawing.Color.Black
        Me.Термин.Location = New System.Drawing.Point(107, 4)
        Me.Термин.Margin = New System.Windows.Forms.Padding(4)
        Me.Термин.My_Caption = "Термин:"
        Me.Термин.My_ConnectionID = -1
        Me.Термин.My_Fields = Nothing
        Me.Термин.My_Format = Nothing
        Me.Термин.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Текст
        Me.Термин.My_IsMultiselect = False
        Me.Термин.My_Name = "Термин"
        Me.Термин.My_RegularExpression = ""
        Me.Термин.My_SQL = ""
        Me.Термин.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Термин.My_WaterMarkText = ""
        Me.Термин.Name = "Термин"
        Me.Термин.Size = New System.Drawing.Size(359, 25)
        Me.Термин.TabIndex = 31
        '
        'Сокращение
        '
        Me.Сокращение.BackColor = System.Drawing.Color.White
        Me.Сокращение.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Сокращение.ForeColor = System.Drawing.Color.Black
        Me.Сокращение.Location = New System.Drawing.Point(107, 37)
        Me.Сокращение.Margin = New System.Windows.Forms.Padding(4)
        Me.Сокращение.My_Caption = "Сокращение:"
        Me.Сокращение.My_ConnectionID = -1
        Me.Сокращение.My_Fields = Nothing
        Me.Сокращение.My_Format = Nothing
        Me.Сокращение.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Текст
        Me.Сокращение.My_IsMultiselect = False
        Me.Сокращение.My_Name = "Сокращение"
        Me.Сокращение.My_RegularExpression = ""
        Me.Сокращение.My_SQL = ""
        Me.Сокращение.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Сокращение.My_WaterMarkText = ""
        Me.Сокращение.Name = "Сокращение"
        Me.Сокращение.Size = New System.Drawing.Size(359, 25)
        Me.Сокращение.TabIndex = 32
        '
        'idОФМСтатус
        '
        Me.idОФМСтатус.BackColor = System.Drawing.Color.White
        Me.idОФМСтатус.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idОФМСтатус.ForeColor = System.Drawing.Color.Black
        Me.idОФМСтатус.Location = New System.Drawing.Point(538, 2)
        Me.idОФМСтатус.Margin = New System.Windows.Forms.Padding(2)
        Me.idОФМСтатус.My_Caption = "Статус:"
        Me.idОФМСтатус.My_ConnectionID = -1
        Me.idОФМСтатус.My_DataSource = "Combobox_ALL_*"
        Me.idОФМСтатус.My_Fields = Nothing
        Me.idОФМСтатус.My_Filter = ""
        Me.idОФМСтатус.My_Name = "idОФМСтатус"
        Me.idОФМСтатус.My_SQL = ""
        Me.idОФМСтатус.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Промежуточный
        Me.idОФМСтатус.Name = "idОФМСтатус"
        Me.idОФМСтатус.Size = New System.Drawing.Size(134, 25)
        Me.idОФМСтатус.TabIndex = 7
        '
        'Категория
        '
        Me.MyPanelTable1.SetColumnSpan(Me.Категория, 3)
        Me.Категория.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Категория.FormattingEnabled = True
        Me.Категория.Location = New System.Drawing.Point(106, 69)
        Me.Категория.My_Caption = "Категория:"
        Me.Категория.My_ConnectionID = -1
        Me.Категория.My_DataSource = "Combobox_ALL_*"
        Me.Категория.My_Fields = Nothing
        Me.Категория.My_Filter = ""
        Me.Категория.My_Name = "Категория"
        Me.Категория.My_SQL = ""
        Me.Категория.My_TypeCombobox = galdelix.Controls.MyComboBox.EnumTypeCombobox.Произвольный
        Me.Категория.Name = "Категория"
        Me.Категория.Size = New System.Drawing.Size(565, 25)
        Me.Категория.TabIndex = 39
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
        Me.Sections.Size = New System.Drawing.Size(682, 495)
        Me.Sections.TabIndex = 1
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.AutoSize = True
        Me.FlowLayoutPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.FlowLayoutPanel5.Controls.Add(Me.idТермин)
        Me.FlowLayoutPanel5.Controls.Add(Me.Caption)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Padding = New System.Windows.Forms.Padding(4)
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(674, 41)
        Me.FlowLayoutPanel5.TabIndex = 15
        '
        'idТермин
        '
        Me.idТермин.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.idТермин.Dock = System.Windows.Forms.DockStyle.Fill
        Me.idТермин.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.idТермин.ForeColor = System.Drawing.Color.Black
        Me.idТермин.Location = New System.Drawing.Point(6, 6)
        Me.idТермин.Margin = New System.Windows.Forms.Padding(2)
        Me.idТермин.My_Caption = ""
        Me.idТермин.My_ConnectionID = -1
        Me.idТермин.My_Fields = Nothing
        Me.idТермин.My_Format = Nothing
        Me.idТермин.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Текст
        Me.idТермин.My_IsMultiselect = False
        Me.idТермин.My_Name = "idТермин"
        Me.idТермин.My_RegularExpression = ""
        Me.idТермин.My_SQL = ""
        Me.idТермин.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.idТермин.My_WaterMarkText = ""
        Me.idТермин.Name = "idТермин"
        Me.idТермин.ReadOnly = True
        Me.idТермин.Size = New System.Drawing.Size(120, 34)
        Me.idТермин.TabIndex = 4
        Me.idТермин.TabStop = False
        Me.idТермин.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.PageNavigator1.Size = New System.Drawing.Size(674, 27)
        Me.PageNavigator1.TabIndex = 5
        '
        'groupTabs
        '
        Me.groupTabs.Controls.Add(Me.Характеристики)
        Me.groupTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupTabs.ForeColor = System.Drawing.Color.Black
        Me.groupTabs.Location = New System.Drawing.Point(4, 156)
        Me.groupTabs.Margin = New System.Windows.Forms.Padding(4)
        Me.groupTabs.Name = "groupTabs"
        Me.groupTabs.SelectedIndex = 0
        Me.groupTabs.Size = New System.Drawing.Size(674, 296)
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
        Me.Характеристики.Size = New System.Drawing.Size(666, 266)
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
        Me.Описание.My_FormatType = galdelix.Controls.MyTextbox.FormatType.Текст
        Me.Описание.My_IsMultiselect = False
        Me.Описание.My_Name = "Описание"
        Me.Описание.My_RegularExpression = ""
        Me.Описание.My_SQL = ""
        Me.Описание.My_WaterMarkColor = System.Drawing.Color.Gray
        Me.Описание.My_WaterMarkText = ""
        Me.Описание.Name = "Описание"
        Me.Описание.Size = New System.Drawing.Size(666, 266)
        Me.Описание.TabIndex = 10
        '
        'formГлоссарий
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(682, 495)
        Me.Controls.Add(Me.Sections)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimumSize = New System.Drawing.Size(535, 542)
        Me.Name = "formГлоссарий"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Карточка терминов"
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Sections As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Section0 As System.Windows.Forms.Panel
    Friend WithEvents idОФМСтатус As galdelix.Controls.MyComboBox
    Friend WithEvents PageNavigator1 As galdelix.Controls.PageNavigator
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Caption As System.Windows.Forms.Label
    Friend WithEvents groupTabs As System.Windows.Forms.TabControl
    Friend WithEvents Характеристики As System.Windows.Forms.TabPage
    Friend WithEvents Описание As galdelix.Controls.MyTextbox
    Friend WithEvents idТермин As galdelix.Controls.MyTextbox
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Термин As galdelix.Controls.MyTextbox
    Friend WithEvents Сокращение As galdelix.Controls.MyTextbox
    Friend WithEvents MyPanelTable1 As galdelix.Controls.MyPanelTable
    Friend WithEvents Категория As galdelix.Controls.MyComboBox
End Class
