<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text35 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text36 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text23 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Combo4 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Combo5 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Combo6 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Text10 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Text11 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Combo7 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Text12 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Combo8 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Text13 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Combo9 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Text14 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Text15 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Text16 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Text17 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Text18 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Text19 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Text20 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Text21 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Text25 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Text26 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Text27 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Text28 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Text29 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Text30 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Text31 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Text32 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Text22 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Text24 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Text33 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Text34 = New System.Windows.Forms.TextBox()
        Me.CMDialog1Open = New System.Windows.Forms.OpenFileDialog()
        Me.CMDialog1Save = New System.Windows.Forms.SaveFileDialog()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(990, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripButton1.Text = "Сохранить проект"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripButton2.Text = "Расчет"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(0, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(990, 390)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Text35)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Text36)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Combo2)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Text23)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Combo4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(982, 364)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Общие данные"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Text1)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Text2)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Text3)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Combo5)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Text4)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Text5)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Text6)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Combo6)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Text7)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Text8)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Text9)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Text10)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Text11)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Combo7)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Text12)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Combo8)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Text13)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Combo9)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Text14)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Text15)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Text16)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Text17)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Text18)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Text19)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Text20)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Text21)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(982, 364)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "1 Потери и эл.-магн. параметры"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.Text25)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Text26)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Text27)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Text28)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Text29)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Text30)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Text31)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.Text32)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(982, 364)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "2 Температура проводников"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.Text22)
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.Text24)
        Me.TabPage4.Controls.Add(Me.Label42)
        Me.TabPage4.Controls.Add(Me.Text33)
        Me.TabPage4.Controls.Add(Me.Label43)
        Me.TabPage4.Controls.Add(Me.Text34)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(982, 364)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "3 Допустимый ток"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(335, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Наименование проекта"
        '
        'Text35
        '
        Me.Text35.Location = New System.Drawing.Point(348, 12)
        Me.Text35.Name = "Text35"
        Me.Text35.Size = New System.Drawing.Size(140, 20)
        Me.Text35.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(335, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Исполнитель"
        '
        'Text36
        '
        Me.Text36.Location = New System.Drawing.Point(348, 38)
        Me.Text36.Name = "Text36"
        Me.Text36.Size = New System.Drawing.Size(140, 20)
        Me.Text36.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(335, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Схема соединения экранов"
        '
        'Combo2
        '
        Me.Combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo2.FormattingEnabled = True
        Me.Combo2.Items.AddRange(New Object() {"Схема 1", "Схема 2", "Схема 3", "Схема 4"})
        Me.Combo2.Location = New System.Drawing.Point(348, 64)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.Size = New System.Drawing.Size(140, 21)
        Me.Combo2.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(335, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Номинальное напряжение, кВ"
        '
        'Text23
        '
        Me.Text23.Location = New System.Drawing.Point(348, 90)
        Me.Text23.Name = "Text23"
        Me.Text23.Size = New System.Drawing.Size(140, 20)
        Me.Text23.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 119)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(335, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Охлаждение"
        '
        'Combo4
        '
        Me.Combo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo4.FormattingEnabled = True
        Me.Combo4.Items.AddRange(New Object() {"Естественное", "Принудительное"})
        Me.Combo4.Location = New System.Drawing.Point(348, 116)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.Size = New System.Drawing.Size(140, 21)
        Me.Combo4.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(335, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Номинальный ток, А"
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(348, 12)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(140, 20)
        Me.Text1.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(335, 16)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Частота, Гц"
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(348, 38)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(140, 20)
        Me.Text2.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(335, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Расстояние между осями фаз, мм"
        '
        'Text3
        '
        Me.Text3.Location = New System.Drawing.Point(348, 64)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(140, 20)
        Me.Text3.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 93)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(335, 16)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Материал шин"
        '
        'Combo5
        '
        Me.Combo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo5.FormattingEnabled = True
        Me.Combo5.Items.AddRange(New Object() {"Алюминий", "Медь"})
        Me.Combo5.Location = New System.Drawing.Point(348, 90)
        Me.Combo5.Name = "Combo5"
        Me.Combo5.Size = New System.Drawing.Size(140, 21)
        Me.Combo5.TabIndex = 17
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 119)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(335, 16)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Наружный диаметр шины, мм"
        '
        'Text4
        '
        Me.Text4.Location = New System.Drawing.Point(348, 116)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(140, 20)
        Me.Text4.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 145)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(335, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Толщина стенки шины, мм"
        '
        'Text5
        '
        Me.Text5.Location = New System.Drawing.Point(348, 142)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(140, 20)
        Me.Text5.TabIndex = 21
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 171)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(335, 16)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Расчетная температура шин, °С"
        '
        'Text6
        '
        Me.Text6.Location = New System.Drawing.Point(348, 168)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(140, 20)
        Me.Text6.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 197)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(335, 16)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Вид установки"
        '
        'Combo6
        '
        Me.Combo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo6.FormattingEnabled = True
        Me.Combo6.Items.AddRange(New Object() {"Внутренняя и наружная", "Внутренняя", "Наружная"})
        Me.Combo6.Location = New System.Drawing.Point(348, 194)
        Me.Combo6.Name = "Combo6"
        Me.Combo6.Size = New System.Drawing.Size(140, 21)
        Me.Combo6.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 223)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(335, 16)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Наружный диаметр экрана, мм"
        '
        'Text7
        '
        Me.Text7.Location = New System.Drawing.Point(348, 220)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(140, 20)
        Me.Text7.TabIndex = 27
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 249)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(335, 16)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Толщина стенки экрана, мм"
        '
        'Text8
        '
        Me.Text8.Location = New System.Drawing.Point(348, 246)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(140, 20)
        Me.Text8.TabIndex = 29
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 275)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(335, 16)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Расчетная температура экранов, °С"
        '
        'Text9
        '
        Me.Text9.Location = New System.Drawing.Point(348, 272)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(140, 20)
        Me.Text9.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 301)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(335, 16)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Длина токопровода, м"
        '
        'Text10
        '
        Me.Text10.Location = New System.Drawing.Point(348, 298)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(140, 20)
        Me.Text10.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 327)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(335, 16)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "Индуктивное сопротивление дросселя, Ом"
        '
        'Text11
        '
        Me.Text11.Location = New System.Drawing.Point(348, 324)
        Me.Text11.Name = "Text11"
        Me.Text11.Size = New System.Drawing.Size(140, 20)
        Me.Text11.TabIndex = 35
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(498, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(335, 16)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Материал экранов"
        '
        'Combo7
        '
        Me.Combo7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo7.FormattingEnabled = True
        Me.Combo7.Items.AddRange(New Object() {"Алюминий", "Медь"})
        Me.Combo7.Location = New System.Drawing.Point(838, 12)
        Me.Combo7.Name = "Combo7"
        Me.Combo7.Size = New System.Drawing.Size(140, 21)
        Me.Combo7.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(498, 41)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(335, 16)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Сопротивление контура заземления, Ом"
        '
        'Text12
        '
        Me.Text12.Location = New System.Drawing.Point(838, 38)
        Me.Text12.Name = "Text12"
        Me.Text12.Size = New System.Drawing.Size(140, 20)
        Me.Text12.TabIndex = 39
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(498, 67)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(335, 16)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "Расположение фаз"
        '
        'Combo8
        '
        Me.Combo8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo8.FormattingEnabled = True
        Me.Combo8.Items.AddRange(New Object() {"В ряд", "Треугольником"})
        Me.Combo8.Location = New System.Drawing.Point(838, 64)
        Me.Combo8.Name = "Combo8"
        Me.Combo8.Size = New System.Drawing.Size(140, 21)
        Me.Combo8.TabIndex = 41
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(498, 93)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(335, 16)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Ток трехфазного короткого замыкания, кА"
        '
        'Text13
        '
        Me.Text13.Location = New System.Drawing.Point(838, 90)
        Me.Text13.Name = "Text13"
        Me.Text13.Size = New System.Drawing.Size(140, 20)
        Me.Text13.TabIndex = 43
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(498, 119)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(335, 16)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "Исполнение опор"
        '
        'Combo9
        '
        Me.Combo9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo9.FormattingEnabled = True
        Me.Combo9.Items.AddRange(New Object() {"Опорные изоляторы", "Подвесные изоляторы"})
        Me.Combo9.Location = New System.Drawing.Point(838, 116)
        Me.Combo9.Name = "Combo9"
        Me.Combo9.Size = New System.Drawing.Size(140, 21)
        Me.Combo9.TabIndex = 45
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(498, 145)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(335, 16)
        Me.Label24.TabIndex = 46
        Me.Label24.Text = "Ударный ток короткого замыкания, кА"
        '
        'Text14
        '
        Me.Text14.Location = New System.Drawing.Point(838, 142)
        Me.Text14.Name = "Text14"
        Me.Text14.Size = New System.Drawing.Size(140, 20)
        Me.Text14.TabIndex = 47
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(498, 171)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(335, 16)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Время короткого замыкания, с"
        '
        'Text15
        '
        Me.Text15.Location = New System.Drawing.Point(838, 168)
        Me.Text15.Name = "Text15"
        Me.Text15.Size = New System.Drawing.Size(140, 20)
        Me.Text15.TabIndex = 49
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(498, 197)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(335, 16)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "Расстояние между опорами, м"
        '
        'Text16
        '
        Me.Text16.Location = New System.Drawing.Point(838, 194)
        Me.Text16.Name = "Text16"
        Me.Text16.Size = New System.Drawing.Size(140, 20)
        Me.Text16.TabIndex = 51
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(498, 223)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(335, 16)
        Me.Label27.TabIndex = 52
        Me.Label27.Text = "Число изоляторов в опоре"
        '
        'Text17
        '
        Me.Text17.Location = New System.Drawing.Point(838, 220)
        Me.Text17.Name = "Text17"
        Me.Text17.Size = New System.Drawing.Size(140, 20)
        Me.Text17.TabIndex = 53
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(498, 249)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(335, 16)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "Масса шины, кг/м"
        '
        'Text18
        '
        Me.Text18.Location = New System.Drawing.Point(838, 246)
        Me.Text18.Name = "Text18"
        Me.Text18.Size = New System.Drawing.Size(140, 20)
        Me.Text18.TabIndex = 55
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(498, 275)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(335, 16)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "Масса экрана, кг/м"
        '
        'Text19
        '
        Me.Text19.Location = New System.Drawing.Point(838, 272)
        Me.Text19.Name = "Text19"
        Me.Text19.Size = New System.Drawing.Size(140, 20)
        Me.Text19.TabIndex = 57
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(498, 301)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(335, 16)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "Высота прокладки над землей, м"
        '
        'Text20
        '
        Me.Text20.Location = New System.Drawing.Point(838, 298)
        Me.Text20.Name = "Text20"
        Me.Text20.Size = New System.Drawing.Size(140, 20)
        Me.Text20.TabIndex = 59
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(498, 327)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(335, 16)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "Номер чертежа"
        '
        'Text21
        '
        Me.Text21.Location = New System.Drawing.Point(838, 324)
        Me.Text21.Name = "Text21"
        Me.Text21.Size = New System.Drawing.Size(140, 20)
        Me.Text21.TabIndex = 61
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(335, 16)
        Me.Label32.TabIndex = 62
        Me.Label32.Text = "Температура окружающей среды внутри помещения, °С"
        '
        'Text25
        '
        Me.Text25.Location = New System.Drawing.Point(348, 12)
        Me.Text25.Name = "Text25"
        Me.Text25.Size = New System.Drawing.Size(140, 20)
        Me.Text25.TabIndex = 63
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 41)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(335, 16)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "Температура наружного воздуха, °С"
        '
        'Text26
        '
        Me.Text26.Location = New System.Drawing.Point(348, 38)
        Me.Text26.Name = "Text26"
        Me.Text26.Size = New System.Drawing.Size(140, 20)
        Me.Text26.TabIndex = 65
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 67)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(335, 16)
        Me.Label34.TabIndex = 66
        Me.Label34.Text = "Плотность солнечной радиации, Вт/м²"
        '
        'Text27
        '
        Me.Text27.Location = New System.Drawing.Point(348, 64)
        Me.Text27.Name = "Text27"
        Me.Text27.Size = New System.Drawing.Size(140, 20)
        Me.Text27.TabIndex = 67
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 93)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(335, 16)
        Me.Label35.TabIndex = 68
        Me.Label35.Text = "Коэффициент поглощения солнечной радиации экраном"
        '
        'Text28
        '
        Me.Text28.Location = New System.Drawing.Point(348, 90)
        Me.Text28.Name = "Text28"
        Me.Text28.Size = New System.Drawing.Size(140, 20)
        Me.Text28.TabIndex = 69
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 119)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(335, 16)
        Me.Label36.TabIndex = 70
        Me.Label36.Text = "Коэффициент черноты шин"
        '
        'Text29
        '
        Me.Text29.Location = New System.Drawing.Point(348, 116)
        Me.Text29.Name = "Text29"
        Me.Text29.Size = New System.Drawing.Size(140, 20)
        Me.Text29.TabIndex = 71
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 145)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(335, 16)
        Me.Label37.TabIndex = 72
        Me.Label37.Text = "Коэффициент черноты экранов"
        '
        'Text30
        '
        Me.Text30.Location = New System.Drawing.Point(348, 142)
        Me.Text30.Name = "Text30"
        Me.Text30.Size = New System.Drawing.Size(140, 20)
        Me.Text30.TabIndex = 73
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 171)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(335, 16)
        Me.Label38.TabIndex = 74
        Me.Label38.Text = "Коэффициент теплоотдачи конвекцией внутри экрана, Вт/(м²·°С)"
        '
        'Text31
        '
        Me.Text31.Location = New System.Drawing.Point(348, 168)
        Me.Text31.Name = "Text31"
        Me.Text31.Size = New System.Drawing.Size(140, 20)
        Me.Text31.TabIndex = 75
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 197)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(335, 16)
        Me.Label39.TabIndex = 76
        Me.Label39.Text = "Коэффициент теплоотдачи конвекцией с экрана, Вт/(м²·°С)"
        '
        'Text32
        '
        Me.Text32.Location = New System.Drawing.Point(348, 194)
        Me.Text32.Name = "Text32"
        Me.Text32.Size = New System.Drawing.Size(140, 20)
        Me.Text32.TabIndex = 77
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(335, 16)
        Me.Label40.TabIndex = 78
        Me.Label40.Text = "Допустимая температура шин, °С"
        '
        'Text22
        '
        Me.Text22.Location = New System.Drawing.Point(348, 12)
        Me.Text22.Name = "Text22"
        Me.Text22.Size = New System.Drawing.Size(140, 20)
        Me.Text22.TabIndex = 79
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(8, 41)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(335, 16)
        Me.Label41.TabIndex = 80
        Me.Label41.Text = "Допустимая температура экранов, °С"
        '
        'Text24
        '
        Me.Text24.Location = New System.Drawing.Point(348, 38)
        Me.Text24.Name = "Text24"
        Me.Text24.Size = New System.Drawing.Size(140, 20)
        Me.Text24.TabIndex = 81
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(8, 67)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(335, 16)
        Me.Label42.TabIndex = 82
        Me.Label42.Text = "Начальный ток для расчета допустимого тока, А"
        '
        'Text33
        '
        Me.Text33.Location = New System.Drawing.Point(348, 64)
        Me.Text33.Name = "Text33"
        Me.Text33.Size = New System.Drawing.Size(140, 20)
        Me.Text33.TabIndex = 83
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(8, 93)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(335, 16)
        Me.Label43.TabIndex = 84
        Me.Label43.Text = "Шаг изменения тока, А"
        '
        'Text34
        '
        Me.Text34.Location = New System.Drawing.Point(348, 90)
        Me.Text34.Name = "Text34"
        Me.Text34.Size = New System.Drawing.Size(140, 20)
        Me.Text34.TabIndex = 85
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 418)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EKRAN_EDS - [Исходные данные]"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Text35 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Text36 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Combo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Text23 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Combo4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Combo5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Combo6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Text9 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Text10 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Text11 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Combo7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Text12 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Combo8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text13 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Combo9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Text14 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Text15 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Text16 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Text17 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Text18 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Text19 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Text20 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Text21 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Text25 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Text26 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Text27 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Text28 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Text29 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Text30 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Text31 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Text32 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Text22 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Text24 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Text33 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Text34 As System.Windows.Forms.TextBox
    Friend WithEvents CMDialog1Open As System.Windows.Forms.OpenFileDialog
    Friend WithEvents CMDialog1Save As System.Windows.Forms.SaveFileDialog
End Class
