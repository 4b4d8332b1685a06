<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rez3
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

    'ПРИМЕЧАНИЕ. Следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Text28 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Text13 = New System.Windows.Forms.TextBox
        Me.Text29 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text30 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Text31 = New System.Windows.Forms.TextBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Text16 = New System.Windows.Forms.TextBox
        Me.Text32 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Text33 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text12 = New System.Windows.Forms.TextBox
        Me.Text18 = New System.Windows.Forms.TextBox
        Me.Text19 = New System.Windows.Forms.TextBox
        Me.Text20 = New System.Windows.Forms.TextBox
        Me.Text21 = New System.Windows.Forms.TextBox
        Me.Text22 = New System.Windows.Forms.TextBox
        Me.Text39 = New System.Windows.Forms.TextBox
        Me.Text40 = New System.Windows.Forms.TextBox
        Me.Text41 = New System.Windows.Forms.TextBox
        Me.Text42 = New System.Windows.Forms.TextBox
        Me.Text43 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Text34 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Text35 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Text36 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Text37 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Text38 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Text49 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Text50 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Text51 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Text52 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Text53 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text28
        '
        Me.Text28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text28.Location = New System.Drawing.Point(14, 24)
        Me.Text28.Name = "Text28"
        Me.Text28.ReadOnly = True
        Me.Text28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text28.Size = New System.Drawing.Size(54, 22)
        Me.Text28.TabIndex = 0
        Me.Text28.Text = "А"
        Me.Text28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text1
        '
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text1.Location = New System.Drawing.Point(80, 24)
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text1.Size = New System.Drawing.Size(103, 22)
        Me.Text1.TabIndex = 1
        '
        'Text7
        '
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text7.Location = New System.Drawing.Point(195, 24)
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text7.Size = New System.Drawing.Size(103, 22)
        Me.Text7.TabIndex = 2
        '
        'Text13
        '
        Me.Text13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text13.Location = New System.Drawing.Point(310, 24)
        Me.Text13.Name = "Text13"
        Me.Text13.ReadOnly = True
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text13.Size = New System.Drawing.Size(103, 22)
        Me.Text13.TabIndex = 3
        '
        'Text29
        '
        Me.Text29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text29.Location = New System.Drawing.Point(14, 45)
        Me.Text29.Name = "Text29"
        Me.Text29.ReadOnly = True
        Me.Text29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text29.Size = New System.Drawing.Size(54, 22)
        Me.Text29.TabIndex = 4
        Me.Text29.Text = "В"
        Me.Text29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text2
        '
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text2.Location = New System.Drawing.Point(80, 45)
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text2.Size = New System.Drawing.Size(103, 22)
        Me.Text2.TabIndex = 5
        '
        'Text8
        '
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text8.Location = New System.Drawing.Point(195, 45)
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text8.Size = New System.Drawing.Size(103, 22)
        Me.Text8.TabIndex = 6
        '
        'Text14
        '
        Me.Text14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text14.Location = New System.Drawing.Point(310, 45)
        Me.Text14.Name = "Text14"
        Me.Text14.ReadOnly = True
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text14.Size = New System.Drawing.Size(103, 22)
        Me.Text14.TabIndex = 7
        '
        'Text30
        '
        Me.Text30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text30.Location = New System.Drawing.Point(14, 66)
        Me.Text30.Name = "Text30"
        Me.Text30.ReadOnly = True
        Me.Text30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text30.Size = New System.Drawing.Size(54, 22)
        Me.Text30.TabIndex = 8
        Me.Text30.Text = "С"
        Me.Text30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text3
        '
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text3.Location = New System.Drawing.Point(80, 66)
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text3.Size = New System.Drawing.Size(103, 22)
        Me.Text3.TabIndex = 9
        '
        'Text9
        '
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text9.Location = New System.Drawing.Point(195, 66)
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text9.Size = New System.Drawing.Size(103, 22)
        Me.Text9.TabIndex = 10
        '
        'Text15
        '
        Me.Text15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text15.Location = New System.Drawing.Point(310, 66)
        Me.Text15.Name = "Text15"
        Me.Text15.ReadOnly = True
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text15.Size = New System.Drawing.Size(103, 22)
        Me.Text15.TabIndex = 11
        '
        'Text31
        '
        Me.Text31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text31.Location = New System.Drawing.Point(14, 95)
        Me.Text31.Name = "Text31"
        Me.Text31.ReadOnly = True
        Me.Text31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text31.Size = New System.Drawing.Size(54, 22)
        Me.Text31.TabIndex = 12
        Me.Text31.Text = "А"
        Me.Text31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text4
        '
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text4.Location = New System.Drawing.Point(80, 95)
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text4.Size = New System.Drawing.Size(103, 22)
        Me.Text4.TabIndex = 13
        '
        'Text10
        '
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text10.Location = New System.Drawing.Point(195, 95)
        Me.Text10.Name = "Text10"
        Me.Text10.ReadOnly = True
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text10.Size = New System.Drawing.Size(103, 22)
        Me.Text10.TabIndex = 14
        '
        'Text16
        '
        Me.Text16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text16.Location = New System.Drawing.Point(310, 95)
        Me.Text16.Name = "Text16"
        Me.Text16.ReadOnly = True
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text16.Size = New System.Drawing.Size(103, 22)
        Me.Text16.TabIndex = 15
        '
        'Text32
        '
        Me.Text32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text32.Location = New System.Drawing.Point(14, 116)
        Me.Text32.Name = "Text32"
        Me.Text32.ReadOnly = True
        Me.Text32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text32.Size = New System.Drawing.Size(54, 22)
        Me.Text32.TabIndex = 16
        Me.Text32.Text = "В"
        Me.Text32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text5
        '
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text5.Location = New System.Drawing.Point(80, 116)
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text5.Size = New System.Drawing.Size(103, 22)
        Me.Text5.TabIndex = 17
        '
        'Text11
        '
        Me.Text11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text11.Location = New System.Drawing.Point(195, 116)
        Me.Text11.Name = "Text11"
        Me.Text11.ReadOnly = True
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text11.Size = New System.Drawing.Size(103, 22)
        Me.Text11.TabIndex = 18
        '
        'Text17
        '
        Me.Text17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text17.Location = New System.Drawing.Point(310, 116)
        Me.Text17.Name = "Text17"
        Me.Text17.ReadOnly = True
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text17.Size = New System.Drawing.Size(103, 22)
        Me.Text17.TabIndex = 19
        '
        'Text33
        '
        Me.Text33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text33.Location = New System.Drawing.Point(14, 137)
        Me.Text33.Name = "Text33"
        Me.Text33.ReadOnly = True
        Me.Text33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text33.Size = New System.Drawing.Size(54, 22)
        Me.Text33.TabIndex = 20
        Me.Text33.Text = "С"
        Me.Text33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text6
        '
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text6.Location = New System.Drawing.Point(80, 137)
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text6.Size = New System.Drawing.Size(103, 22)
        Me.Text6.TabIndex = 21
        '
        'Text12
        '
        Me.Text12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text12.Location = New System.Drawing.Point(195, 137)
        Me.Text12.Name = "Text12"
        Me.Text12.ReadOnly = True
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text12.Size = New System.Drawing.Size(103, 22)
        Me.Text12.TabIndex = 22
        '
        'Text18
        '
        Me.Text18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text18.Location = New System.Drawing.Point(310, 137)
        Me.Text18.Name = "Text18"
        Me.Text18.ReadOnly = True
        Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text18.Size = New System.Drawing.Size(103, 22)
        Me.Text18.TabIndex = 23
        '
        'Text19
        '
        Me.Text19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text19.Location = New System.Drawing.Point(14, 30)
        Me.Text19.Name = "Text19"
        Me.Text19.ReadOnly = True
        Me.Text19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text19.Size = New System.Drawing.Size(103, 22)
        Me.Text19.TabIndex = 24
        '
        'Text20
        '
        Me.Text20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text20.Location = New System.Drawing.Point(135, 30)
        Me.Text20.Name = "Text20"
        Me.Text20.ReadOnly = True
        Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text20.Size = New System.Drawing.Size(103, 22)
        Me.Text20.TabIndex = 25
        '
        'Text21
        '
        Me.Text21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text21.Location = New System.Drawing.Point(256, 30)
        Me.Text21.Name = "Text21"
        Me.Text21.ReadOnly = True
        Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text21.Size = New System.Drawing.Size(103, 22)
        Me.Text21.TabIndex = 26
        '
        'Text22
        '
        Me.Text22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text22.Location = New System.Drawing.Point(377, 30)
        Me.Text22.Name = "Text22"
        Me.Text22.ReadOnly = True
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text22.Size = New System.Drawing.Size(103, 22)
        Me.Text22.TabIndex = 27
        '
        'Text39
        '
        Me.Text39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text39.Location = New System.Drawing.Point(14, 30)
        Me.Text39.Name = "Text39"
        Me.Text39.ReadOnly = True
        Me.Text39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text39.Size = New System.Drawing.Size(90, 22)
        Me.Text39.TabIndex = 28
        '
        'Text40
        '
        Me.Text40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text40.Location = New System.Drawing.Point(111, 30)
        Me.Text40.Name = "Text40"
        Me.Text40.ReadOnly = True
        Me.Text40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text40.Size = New System.Drawing.Size(90, 22)
        Me.Text40.TabIndex = 29
        '
        'Text41
        '
        Me.Text41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text41.Location = New System.Drawing.Point(208, 30)
        Me.Text41.Name = "Text41"
        Me.Text41.ReadOnly = True
        Me.Text41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text41.Size = New System.Drawing.Size(90, 22)
        Me.Text41.TabIndex = 30
        '
        'Text42
        '
        Me.Text42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text42.Location = New System.Drawing.Point(305, 30)
        Me.Text42.Name = "Text42"
        Me.Text42.ReadOnly = True
        Me.Text42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text42.Size = New System.Drawing.Size(90, 22)
        Me.Text42.TabIndex = 31
        '
        'Text43
        '
        Me.Text43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text43.Location = New System.Drawing.Point(402, 30)
        Me.Text43.Name = "Text43"
        Me.Text43.ReadOnly = True
        Me.Text43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text43.Size = New System.Drawing.Size(90, 22)
        Me.Text43.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(147, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(285, 17)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "на дросселе - фаза А ..........................."
        '
        'Text34
        '
        Me.Text34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text34.Location = New System.Drawing.Point(350, 24)
        Me.Text34.Name = "Text34"
        Me.Text34.ReadOnly = True
        Me.Text34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text34.Size = New System.Drawing.Size(102, 22)
        Me.Text34.TabIndex = 34
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.Location = New System.Drawing.Point(458, 27)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(41, 17)
        Me.Label43.TabIndex = 35
        Me.Label43.Text = "В/м"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.Location = New System.Drawing.Point(272, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 17)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = " В .........................."
        '
        'Text35
        '
        Me.Text35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text35.Location = New System.Drawing.Point(350, 45)
        Me.Text35.Name = "Text35"
        Me.Text35.ReadOnly = True
        Me.Text35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text35.Size = New System.Drawing.Size(102, 22)
        Me.Text35.TabIndex = 37
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.Location = New System.Drawing.Point(458, 48)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 17)
        Me.Label44.TabIndex = 38
        Me.Label44.Text = "В/м"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(272, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(141, 17)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = " С .........................."
        '
        'Text36
        '
        Me.Text36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.Location = New System.Drawing.Point(350, 66)
        Me.Text36.Name = "Text36"
        Me.Text36.ReadOnly = True
        Me.Text36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text36.Size = New System.Drawing.Size(102, 22)
        Me.Text36.TabIndex = 40
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.Location = New System.Drawing.Point(458, 69)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 17)
        Me.Label46.TabIndex = 41
        Me.Label46.Text = "В/м"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(147, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(285, 17)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "в контуре заземления ...................."
        '
        'Text37
        '
        Me.Text37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.Location = New System.Drawing.Point(350, 87)
        Me.Text37.Name = "Text37"
        Me.Text37.ReadOnly = True
        Me.Text37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text37.Size = New System.Drawing.Size(102, 22)
        Me.Text37.TabIndex = 43
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.Location = New System.Drawing.Point(458, 90)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 17)
        Me.Label45.TabIndex = 44
        Me.Label45.Text = "В/м"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.Location = New System.Drawing.Point(11, 117)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(421, 17)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "Ток в контуре заземления........................................................."
        '
        'Text38
        '
        Me.Text38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text38.Location = New System.Drawing.Point(350, 114)
        Me.Text38.Name = "Text38"
        Me.Text38.ReadOnly = True
        Me.Text38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text38.Size = New System.Drawing.Size(102, 22)
        Me.Text38.TabIndex = 46
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.Location = New System.Drawing.Point(458, 117)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 17)
        Me.Label47.TabIndex = 47
        Me.Label47.Text = "А"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(260, 17)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "наружная установка"
        '
        'Text49
        '
        Me.Text49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text49.Location = New System.Drawing.Point(290, 24)
        Me.Text49.Name = "Text49"
        Me.Text49.ReadOnly = True
        Me.Text49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text49.Size = New System.Drawing.Size(102, 22)
        Me.Text49.TabIndex = 49
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(400, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 17)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "А"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.Location = New System.Drawing.Point(15, 52)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(260, 17)
        Me.Label32.TabIndex = 51
        Me.Label32.Text = "внутренняя установка"
        '
        'Text50
        '
        Me.Text50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text50.Location = New System.Drawing.Point(290, 49)
        Me.Text50.Name = "Text50"
        Me.Text50.ReadOnly = True
        Me.Text50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text50.Size = New System.Drawing.Size(102, 22)
        Me.Text50.TabIndex = 52
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.Location = New System.Drawing.Point(400, 52)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 17)
        Me.Label41.TabIndex = 53
        Me.Label41.Text = "А"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.Location = New System.Drawing.Point(15, 77)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(260, 17)
        Me.Label34.TabIndex = 54
        Me.Label34.Text = "расчетный"
        '
        'Text51
        '
        Me.Text51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text51.Location = New System.Drawing.Point(290, 74)
        Me.Text51.Name = "Text51"
        Me.Text51.ReadOnly = True
        Me.Text51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text51.Size = New System.Drawing.Size(102, 22)
        Me.Text51.TabIndex = 55
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(260, 17)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "допустимая температура экранов"
        '
        'Text52
        '
        Me.Text52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text52.Location = New System.Drawing.Point(290, 99)
        Me.Text52.Name = "Text52"
        Me.Text52.ReadOnly = True
        Me.Text52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text52.Size = New System.Drawing.Size(102, 22)
        Me.Text52.TabIndex = 57
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(260, 17)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "допустимая температура шин"
        '
        'Text53
        '
        Me.Text53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text53.Location = New System.Drawing.Point(290, 124)
        Me.Text53.Name = "Text53"
        Me.Text53.ReadOnly = True
        Me.Text53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text53.Size = New System.Drawing.Size(102, 22)
        Me.Text53.TabIndex = 59
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Text28)
        Me.GroupBox1.Controls.Add(Me.Text1)
        Me.GroupBox1.Controls.Add(Me.Text7)
        Me.GroupBox1.Controls.Add(Me.Text13)
        Me.GroupBox1.Controls.Add(Me.Text29)
        Me.GroupBox1.Controls.Add(Me.Text2)
        Me.GroupBox1.Controls.Add(Me.Text8)
        Me.GroupBox1.Controls.Add(Me.Text14)
        Me.GroupBox1.Controls.Add(Me.Text30)
        Me.GroupBox1.Controls.Add(Me.Text3)
        Me.GroupBox1.Controls.Add(Me.Text9)
        Me.GroupBox1.Controls.Add(Me.Text15)
        Me.GroupBox1.Controls.Add(Me.Text31)
        Me.GroupBox1.Controls.Add(Me.Text4)
        Me.GroupBox1.Controls.Add(Me.Text10)
        Me.GroupBox1.Controls.Add(Me.Text16)
        Me.GroupBox1.Controls.Add(Me.Text32)
        Me.GroupBox1.Controls.Add(Me.Text5)
        Me.GroupBox1.Controls.Add(Me.Text11)
        Me.GroupBox1.Controls.Add(Me.Text17)
        Me.GroupBox1.Controls.Add(Me.Text33)
        Me.GroupBox1.Controls.Add(Me.Text6)
        Me.GroupBox1.Controls.Add(Me.Text12)
        Me.GroupBox1.Controls.Add(Me.Text18)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(505, 170)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Потери, Вт/м; продольный ток, А; падение напряжения, В/м (шины А, В, С; экраны А, В, С)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Text34)
        Me.GroupBox2.Controls.Add(Me.Text35)
        Me.GroupBox2.Controls.Add(Me.Text36)
        Me.GroupBox2.Controls.Add(Me.Text37)
        Me.GroupBox2.Controls.Add(Me.Text38)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 356)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(505, 140)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Падения напряжения (на ед.длины токопровода) :"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Text19)
        Me.GroupBox3.Controls.Add(Me.Text20)
        Me.GroupBox3.Controls.Add(Me.Text21)
        Me.GroupBox3.Controls.Add(Me.Text22)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 204)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(505, 70)
        Me.GroupBox3.TabIndex = 62
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Суммарные потери, Вт/м: в шинах, в экранах, в токопроводе, на фазу"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Text39)
        Me.GroupBox4.Controls.Add(Me.Text40)
        Me.GroupBox4.Controls.Add(Me.Text41)
        Me.GroupBox4.Controls.Add(Me.Text42)
        Me.GroupBox4.Controls.Add(Me.Text43)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 280)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(505, 70)
        Me.GroupBox4.TabIndex = 63
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Параметры шин: R20, Rt, Rac (Ом/м), Кд, X (Ом/м)"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Text49)
        Me.GroupBox5.Controls.Add(Me.Text50)
        Me.GroupBox5.Controls.Add(Me.Text51)
        Me.GroupBox5.Controls.Add(Me.Text52)
        Me.GroupBox5.Controls.Add(Me.Text53)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Location = New System.Drawing.Point(523, 28)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(486, 155)
        Me.GroupBox5.TabIndex = 64
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Длительно допустимый рабочий ток"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripButton, Me.ToolStripSeparator2, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1020, 25)
        Me.ToolStrip1.TabIndex = 65
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(40, 22)
        Me.HelpToolStripButton.Text = "Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripButton1.Text = "Сохранить отчет"
        '
        'Rez3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1020, 505)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Rez3"
        Me.Text = "Form3"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
