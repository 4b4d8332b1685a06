<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rez2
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rez2))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text69 = New System.Windows.Forms.TextBox
        Me.Text68 = New System.Windows.Forms.TextBox
        Me.Text67 = New System.Windows.Forms.TextBox
        Me.Text66 = New System.Windows.Forms.TextBox
        Me.Text65 = New System.Windows.Forms.TextBox
        Me.Text64 = New System.Windows.Forms.TextBox
        Me.Text63 = New System.Windows.Forms.TextBox
        Me.Text62 = New System.Windows.Forms.TextBox
        Me.Text61 = New System.Windows.Forms.TextBox
        Me.Text60 = New System.Windows.Forms.TextBox
        Me.Text59 = New System.Windows.Forms.TextBox
        Me.Text58 = New System.Windows.Forms.TextBox
        Me.Text56 = New System.Windows.Forms.TextBox
        Me.Text57 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text6 = New System.Windows.Forms.TextBox
        Me.Text5 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Text43 = New System.Windows.Forms.TextBox
        Me.Text42 = New System.Windows.Forms.TextBox
        Me.Text41 = New System.Windows.Forms.TextBox
        Me.Text40 = New System.Windows.Forms.TextBox
        Me.Text39 = New System.Windows.Forms.TextBox
        Me.Text38 = New System.Windows.Forms.TextBox
        Me.Text33 = New System.Windows.Forms.TextBox
        Me.Text32 = New System.Windows.Forms.TextBox
        Me.Text31 = New System.Windows.Forms.TextBox
        Me.Text30 = New System.Windows.Forms.TextBox
        Me.Text29 = New System.Windows.Forms.TextBox
        Me.Text28 = New System.Windows.Forms.TextBox
        Me.Text22 = New System.Windows.Forms.TextBox
        Me.Text21 = New System.Windows.Forms.TextBox
        Me.Text20 = New System.Windows.Forms.TextBox
        Me.Text19 = New System.Windows.Forms.TextBox
        Me.Text18 = New System.Windows.Forms.TextBox
        Me.Text17 = New System.Windows.Forms.TextBox
        Me.Text16 = New System.Windows.Forms.TextBox
        Me.Text15 = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text13 = New System.Windows.Forms.TextBox
        Me.Text12 = New System.Windows.Forms.TextBox
        Me.Text11 = New System.Windows.Forms.TextBox
        Me.Text10 = New System.Windows.Forms.TextBox
        Me.Text9 = New System.Windows.Forms.TextBox
        Me.Text8 = New System.Windows.Forms.TextBox
        Me.Text7 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Text49 = New System.Windows.Forms.TextBox
        Me.Text50 = New System.Windows.Forms.TextBox
        Me.Text51 = New System.Windows.Forms.TextBox
        Me.Text52 = New System.Windows.Forms.TextBox
        Me.Text53 = New System.Windows.Forms.TextBox
        Me.Text54 = New System.Windows.Forms.TextBox
        Me.Text55 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Text34 = New System.Windows.Forms.TextBox
        Me.Text35 = New System.Windows.Forms.TextBox
        Me.Text36 = New System.Windows.Forms.TextBox
        Me.Text37 = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Text69
        '
        Me.Text69.AcceptsReturn = True
        Me.Text69.BackColor = System.Drawing.SystemColors.Window
        Me.Text69.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text69.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text69.Location = New System.Drawing.Point(104, 39)
        Me.Text69.MaxLength = 0
        Me.Text69.Name = "Text69"
        Me.Text69.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text69.Size = New System.Drawing.Size(87, 22)
        Me.Text69.TabIndex = 232
        Me.Text69.Text = "Text69"
        '
        'Text68
        '
        Me.Text68.AcceptsReturn = True
        Me.Text68.BackColor = System.Drawing.SystemColors.Window
        Me.Text68.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text68.Location = New System.Drawing.Point(104, 19)
        Me.Text68.MaxLength = 0
        Me.Text68.Name = "Text68"
        Me.Text68.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text68.Size = New System.Drawing.Size(87, 22)
        Me.Text68.TabIndex = 231
        Me.Text68.Text = "Text68"
        '
        'Text67
        '
        Me.Text67.AcceptsReturn = True
        Me.Text67.BackColor = System.Drawing.SystemColors.Window
        Me.Text67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text67.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text67.Location = New System.Drawing.Point(144, 121)
        Me.Text67.MaxLength = 0
        Me.Text67.Name = "Text67"
        Me.Text67.ReadOnly = True
        Me.Text67.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text67.Size = New System.Drawing.Size(81, 22)
        Me.Text67.TabIndex = 226
        Me.Text67.Text = "Text67"
        '
        'Text66
        '
        Me.Text66.AcceptsReturn = True
        Me.Text66.BackColor = System.Drawing.SystemColors.Window
        Me.Text66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text66.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text66.Location = New System.Drawing.Point(144, 101)
        Me.Text66.MaxLength = 0
        Me.Text66.Name = "Text66"
        Me.Text66.ReadOnly = True
        Me.Text66.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text66.Size = New System.Drawing.Size(81, 22)
        Me.Text66.TabIndex = 225
        Me.Text66.Text = "Text66"
        '
        'Text65
        '
        Me.Text65.AcceptsReturn = True
        Me.Text65.BackColor = System.Drawing.SystemColors.Window
        Me.Text65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text65.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text65.Location = New System.Drawing.Point(144, 80)
        Me.Text65.MaxLength = 0
        Me.Text65.Name = "Text65"
        Me.Text65.ReadOnly = True
        Me.Text65.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text65.Size = New System.Drawing.Size(81, 22)
        Me.Text65.TabIndex = 224
        Me.Text65.Text = "Text65"
        '
        'Text64
        '
        Me.Text64.AcceptsReturn = True
        Me.Text64.BackColor = System.Drawing.SystemColors.Window
        Me.Text64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text64.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text64.Location = New System.Drawing.Point(64, 121)
        Me.Text64.MaxLength = 0
        Me.Text64.Name = "Text64"
        Me.Text64.ReadOnly = True
        Me.Text64.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text64.Size = New System.Drawing.Size(81, 22)
        Me.Text64.TabIndex = 223
        Me.Text64.Text = "Text64"
        '
        'Text63
        '
        Me.Text63.AcceptsReturn = True
        Me.Text63.BackColor = System.Drawing.SystemColors.Window
        Me.Text63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text63.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text63.Location = New System.Drawing.Point(64, 101)
        Me.Text63.MaxLength = 0
        Me.Text63.Name = "Text63"
        Me.Text63.ReadOnly = True
        Me.Text63.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text63.Size = New System.Drawing.Size(81, 22)
        Me.Text63.TabIndex = 222
        Me.Text63.Text = "Text63"
        '
        'Text62
        '
        Me.Text62.AcceptsReturn = True
        Me.Text62.BackColor = System.Drawing.SystemColors.Window
        Me.Text62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text62.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text62.Location = New System.Drawing.Point(64, 80)
        Me.Text62.MaxLength = 0
        Me.Text62.Name = "Text62"
        Me.Text62.ReadOnly = True
        Me.Text62.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text62.Size = New System.Drawing.Size(81, 22)
        Me.Text62.TabIndex = 221
        Me.Text62.Text = "Text62"
        '
        'Text61
        '
        Me.Text61.AcceptsReturn = True
        Me.Text61.BackColor = System.Drawing.SystemColors.Window
        Me.Text61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text61.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text61.Location = New System.Drawing.Point(144, 121)
        Me.Text61.MaxLength = 0
        Me.Text61.Name = "Text61"
        Me.Text61.ReadOnly = True
        Me.Text61.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text61.Size = New System.Drawing.Size(81, 22)
        Me.Text61.TabIndex = 213
        Me.Text61.Text = "Text61"
        '
        'Text60
        '
        Me.Text60.AcceptsReturn = True
        Me.Text60.BackColor = System.Drawing.SystemColors.Window
        Me.Text60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text60.Location = New System.Drawing.Point(144, 100)
        Me.Text60.MaxLength = 0
        Me.Text60.Name = "Text60"
        Me.Text60.ReadOnly = True
        Me.Text60.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text60.Size = New System.Drawing.Size(81, 22)
        Me.Text60.TabIndex = 212
        Me.Text60.Text = "Text60"
        '
        'Text59
        '
        Me.Text59.AcceptsReturn = True
        Me.Text59.BackColor = System.Drawing.SystemColors.Window
        Me.Text59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text59.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text59.Location = New System.Drawing.Point(144, 80)
        Me.Text59.MaxLength = 0
        Me.Text59.Name = "Text59"
        Me.Text59.ReadOnly = True
        Me.Text59.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text59.Size = New System.Drawing.Size(81, 22)
        Me.Text59.TabIndex = 211
        Me.Text59.Text = "Text59"
        '
        'Text58
        '
        Me.Text58.AcceptsReturn = True
        Me.Text58.BackColor = System.Drawing.SystemColors.Window
        Me.Text58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text58.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text58.Location = New System.Drawing.Point(64, 121)
        Me.Text58.MaxLength = 0
        Me.Text58.Name = "Text58"
        Me.Text58.ReadOnly = True
        Me.Text58.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text58.Size = New System.Drawing.Size(81, 22)
        Me.Text58.TabIndex = 210
        Me.Text58.Text = "Text58"
        '
        'Text56
        '
        Me.Text56.AcceptsReturn = True
        Me.Text56.BackColor = System.Drawing.SystemColors.Window
        Me.Text56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text56.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text56.Location = New System.Drawing.Point(64, 80)
        Me.Text56.MaxLength = 0
        Me.Text56.Name = "Text56"
        Me.Text56.ReadOnly = True
        Me.Text56.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text56.Size = New System.Drawing.Size(81, 22)
        Me.Text56.TabIndex = 208
        Me.Text56.Text = "Text56"
        '
        'Text57
        '
        Me.Text57.AcceptsReturn = True
        Me.Text57.BackColor = System.Drawing.SystemColors.Window
        Me.Text57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text57.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text57.Location = New System.Drawing.Point(64, 100)
        Me.Text57.MaxLength = 0
        Me.Text57.Name = "Text57"
        Me.Text57.ReadOnly = True
        Me.Text57.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text57.Size = New System.Drawing.Size(81, 22)
        Me.Text57.TabIndex = 209
        Me.Text57.Text = "Text57"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Tomato
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label69.Location = New System.Drawing.Point(211, 42)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(260, 17)
        Me.Label69.TabIndex = 236
        Me.Label69.Text = " превышает допустимое значение"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Tomato
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label68.Location = New System.Drawing.Point(211, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(260, 17)
        Me.Label68.TabIndex = 235
        Me.Label68.Text = " превышает допустимое значение"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.LightGreen
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label67.Location = New System.Drawing.Point(211, 42)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(260, 17)
        Me.Label67.TabIndex = 234
        Me.Label67.Text = " не превышает допустимого значения "
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.LightGreen
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label66.Location = New System.Drawing.Point(211, 20)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(260, 17)
        Me.Label66.TabIndex = 233
        Me.Label66.Text = " не превышает допустимого значения "
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.SystemColors.Control
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(31, 47)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(134, 17)
        Me.Label65.TabIndex = 230
        Me.Label65.Text = "экранов..........................................................."
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.SystemColors.Control
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(31, 27)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(134, 29)
        Me.Label64.TabIndex = 229
        Me.Label64.Text = "шин........................................................................"
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label61.Location = New System.Drawing.Point(15, 121)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(50, 22)
        Me.Label61.TabIndex = 220
        Me.Label61.Text = "С"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label60.Location = New System.Drawing.Point(15, 101)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(50, 22)
        Me.Label60.TabIndex = 219
        Me.Label60.Text = "В"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label59.Location = New System.Drawing.Point(15, 80)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(50, 22)
        Me.Label59.TabIndex = 218
        Me.Label59.Text = "А"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label58.Location = New System.Drawing.Point(144, 56)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(81, 25)
        Me.Label58.TabIndex = 217
        Me.Label58.Text = "Экранов"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label57.Location = New System.Drawing.Point(64, 56)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(81, 25)
        Me.Label57.TabIndex = 216
        Me.Label57.Text = "Шин"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label56.Location = New System.Drawing.Point(64, 23)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(161, 34)
        Me.Label56.TabIndex = 215
        Me.Label56.Text = "Температура нагрева, град С"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label55.Location = New System.Drawing.Point(15, 23)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(50, 58)
        Me.Label55.TabIndex = 214
        Me.Label55.Text = "Фаза"
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label54.Location = New System.Drawing.Point(15, 121)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(50, 22)
        Me.Label54.TabIndex = 207
        Me.Label54.Text = "С"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label53.Location = New System.Drawing.Point(15, 101)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(50, 21)
        Me.Label53.TabIndex = 206
        Me.Label53.Text = "В"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Location = New System.Drawing.Point(15, 80)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(50, 22)
        Me.Label52.TabIndex = 205
        Me.Label52.Text = "А"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label51.Location = New System.Drawing.Point(144, 56)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(81, 25)
        Me.Label51.TabIndex = 204
        Me.Label51.Text = "Экранов"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label50.Location = New System.Drawing.Point(64, 56)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(81, 25)
        Me.Label50.TabIndex = 203
        Me.Label50.Text = "Шин"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label49.Location = New System.Drawing.Point(64, 23)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(161, 34)
        Me.Label49.TabIndex = 202
        Me.Label49.Text = "Температура нагрева, град С"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label48.Location = New System.Drawing.Point(15, 23)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(50, 58)
        Me.Label48.TabIndex = 201
        Me.Label48.Text = "Фаза"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(372, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(103, 41)
        Me.Label1.TabIndex = 281
        Me.Label1.Text = "Падение напряжения В/м"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(169, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(103, 41)
        Me.Label19.TabIndex = 329
        Me.Label19.Text = "Потери, Вт/м"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(270, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(103, 41)
        Me.Label2.TabIndex = 282
        Me.Label2.Text = "Продольный ток, А"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(169, 118)
        Me.Text4.MaxLength = 0
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text4.Size = New System.Drawing.Size(103, 22)
        Me.Text4.TabIndex = 262
        Me.Text4.Text = "Text4"
        '
        'Text6
        '
        Me.Text6.AcceptsReturn = True
        Me.Text6.BackColor = System.Drawing.SystemColors.Window
        Me.Text6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text6.Location = New System.Drawing.Point(169, 160)
        Me.Text6.MaxLength = 0
        Me.Text6.Name = "Text6"
        Me.Text6.ReadOnly = True
        Me.Text6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text6.Size = New System.Drawing.Size(103, 22)
        Me.Text6.TabIndex = 264
        Me.Text6.Text = "Text6"
        '
        'Text5
        '
        Me.Text5.AcceptsReturn = True
        Me.Text5.BackColor = System.Drawing.SystemColors.Window
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text5.Location = New System.Drawing.Point(169, 139)
        Me.Text5.MaxLength = 0
        Me.Text5.Name = "Text5"
        Me.Text5.ReadOnly = True
        Me.Text5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text5.Size = New System.Drawing.Size(103, 22)
        Me.Text5.TabIndex = 263
        Me.Text5.Text = "Text5"
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(169, 97)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.ReadOnly = True
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text3.Size = New System.Drawing.Size(103, 22)
        Me.Text3.TabIndex = 261
        Me.Text3.Text = "Text3"
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(169, 76)
        Me.Text2.MaxLength = 0
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text2.Size = New System.Drawing.Size(103, 22)
        Me.Text2.TabIndex = 260
        Me.Text2.Text = "Text2"
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(169, 55)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text1.Size = New System.Drawing.Size(103, 22)
        Me.Text1.TabIndex = 259
        Me.Text1.Text = "Text1"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(14, 118)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(103, 64)
        Me.Label28.TabIndex = 332
        Me.Label28.Text = "Экраны"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(14, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(103, 41)
        Me.Label27.TabIndex = 331
        Me.Label27.Text = "Проводники"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(116, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(54, 41)
        Me.Label26.TabIndex = 330
        Me.Label26.Text = "Фазы"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Text43
        '
        Me.Text43.AcceptsReturn = True
        Me.Text43.BackColor = System.Drawing.SystemColors.Window
        Me.Text43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text43.Location = New System.Drawing.Point(351, 159)
        Me.Text43.MaxLength = 0
        Me.Text43.Name = "Text43"
        Me.Text43.ReadOnly = True
        Me.Text43.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text43.Size = New System.Drawing.Size(102, 22)
        Me.Text43.TabIndex = 319
        Me.Text43.Text = "Text43"
        '
        'Text42
        '
        Me.Text42.AcceptsReturn = True
        Me.Text42.BackColor = System.Drawing.SystemColors.Window
        Me.Text42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text42.Location = New System.Drawing.Point(351, 138)
        Me.Text42.MaxLength = 0
        Me.Text42.Name = "Text42"
        Me.Text42.ReadOnly = True
        Me.Text42.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text42.Size = New System.Drawing.Size(102, 22)
        Me.Text42.TabIndex = 318
        Me.Text42.Text = "Text42"
        '
        'Text41
        '
        Me.Text41.AcceptsReturn = True
        Me.Text41.BackColor = System.Drawing.SystemColors.Window
        Me.Text41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text41.Location = New System.Drawing.Point(351, 105)
        Me.Text41.MaxLength = 0
        Me.Text41.Name = "Text41"
        Me.Text41.ReadOnly = True
        Me.Text41.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text41.Size = New System.Drawing.Size(102, 22)
        Me.Text41.TabIndex = 317
        Me.Text41.Text = "Text41"
        '
        'Text40
        '
        Me.Text40.AcceptsReturn = True
        Me.Text40.BackColor = System.Drawing.SystemColors.Window
        Me.Text40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text40.Location = New System.Drawing.Point(351, 72)
        Me.Text40.MaxLength = 0
        Me.Text40.Name = "Text40"
        Me.Text40.ReadOnly = True
        Me.Text40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text40.Size = New System.Drawing.Size(102, 22)
        Me.Text40.TabIndex = 316
        Me.Text40.Text = "Text40"
        '
        'Text39
        '
        Me.Text39.AcceptsReturn = True
        Me.Text39.BackColor = System.Drawing.SystemColors.Window
        Me.Text39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text39.Location = New System.Drawing.Point(351, 40)
        Me.Text39.MaxLength = 0
        Me.Text39.Name = "Text39"
        Me.Text39.ReadOnly = True
        Me.Text39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text39.Size = New System.Drawing.Size(102, 22)
        Me.Text39.TabIndex = 315
        Me.Text39.Text = "Text39"
        '
        'Text38
        '
        Me.Text38.AcceptsReturn = True
        Me.Text38.BackColor = System.Drawing.SystemColors.Window
        Me.Text38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text38.Location = New System.Drawing.Point(362, 653)
        Me.Text38.MaxLength = 0
        Me.Text38.Name = "Text38"
        Me.Text38.ReadOnly = True
        Me.Text38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text38.Size = New System.Drawing.Size(102, 22)
        Me.Text38.TabIndex = 307
        Me.Text38.Text = "Text38"
        '
        'Text33
        '
        Me.Text33.AcceptsReturn = True
        Me.Text33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text33.Location = New System.Drawing.Point(116, 160)
        Me.Text33.MaxLength = 0
        Me.Text33.Name = "Text33"
        Me.Text33.ReadOnly = True
        Me.Text33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text33.Size = New System.Drawing.Size(54, 22)
        Me.Text33.TabIndex = 288
        Me.Text33.Text = "С"
        Me.Text33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text32
        '
        Me.Text32.AcceptsReturn = True
        Me.Text32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text32.Location = New System.Drawing.Point(116, 139)
        Me.Text32.MaxLength = 0
        Me.Text32.Name = "Text32"
        Me.Text32.ReadOnly = True
        Me.Text32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text32.Size = New System.Drawing.Size(54, 22)
        Me.Text32.TabIndex = 287
        Me.Text32.Text = "В"
        Me.Text32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text31
        '
        Me.Text31.AcceptsReturn = True
        Me.Text31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text31.Location = New System.Drawing.Point(116, 118)
        Me.Text31.MaxLength = 0
        Me.Text31.Name = "Text31"
        Me.Text31.ReadOnly = True
        Me.Text31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text31.Size = New System.Drawing.Size(54, 22)
        Me.Text31.TabIndex = 286
        Me.Text31.Text = "А"
        Me.Text31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text30
        '
        Me.Text30.AcceptsReturn = True
        Me.Text30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text30.Location = New System.Drawing.Point(116, 97)
        Me.Text30.MaxLength = 0
        Me.Text30.Name = "Text30"
        Me.Text30.ReadOnly = True
        Me.Text30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text30.Size = New System.Drawing.Size(54, 22)
        Me.Text30.TabIndex = 285
        Me.Text30.Text = "С"
        Me.Text30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text29
        '
        Me.Text29.AcceptsReturn = True
        Me.Text29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text29.Location = New System.Drawing.Point(116, 76)
        Me.Text29.MaxLength = 0
        Me.Text29.Name = "Text29"
        Me.Text29.ReadOnly = True
        Me.Text29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text29.Size = New System.Drawing.Size(54, 22)
        Me.Text29.TabIndex = 284
        Me.Text29.Text = "В"
        Me.Text29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text28
        '
        Me.Text28.AcceptsReturn = True
        Me.Text28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Text28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text28.Location = New System.Drawing.Point(116, 55)
        Me.Text28.MaxLength = 0
        Me.Text28.Name = "Text28"
        Me.Text28.ReadOnly = True
        Me.Text28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text28.Size = New System.Drawing.Size(54, 22)
        Me.Text28.TabIndex = 283
        Me.Text28.Text = "А"
        Me.Text28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Text22
        '
        Me.Text22.AcceptsReturn = True
        Me.Text22.BackColor = System.Drawing.SystemColors.Window
        Me.Text22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text22.Location = New System.Drawing.Point(350, 259)
        Me.Text22.MaxLength = 0
        Me.Text22.Name = "Text22"
        Me.Text22.ReadOnly = True
        Me.Text22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text22.Size = New System.Drawing.Size(102, 22)
        Me.Text22.TabIndex = 280
        Me.Text22.Text = "Text22"
        '
        'Text21
        '
        Me.Text21.AcceptsReturn = True
        Me.Text21.BackColor = System.Drawing.SystemColors.Window
        Me.Text21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text21.Location = New System.Drawing.Point(350, 238)
        Me.Text21.MaxLength = 0
        Me.Text21.Name = "Text21"
        Me.Text21.ReadOnly = True
        Me.Text21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text21.Size = New System.Drawing.Size(102, 22)
        Me.Text21.TabIndex = 279
        Me.Text21.Text = "Text21"
        '
        'Text20
        '
        Me.Text20.AcceptsReturn = True
        Me.Text20.BackColor = System.Drawing.SystemColors.Window
        Me.Text20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text20.Location = New System.Drawing.Point(350, 217)
        Me.Text20.MaxLength = 0
        Me.Text20.Name = "Text20"
        Me.Text20.ReadOnly = True
        Me.Text20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text20.Size = New System.Drawing.Size(102, 22)
        Me.Text20.TabIndex = 278
        Me.Text20.Text = "Text20"
        '
        'Text19
        '
        Me.Text19.AcceptsReturn = True
        Me.Text19.BackColor = System.Drawing.SystemColors.Window
        Me.Text19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text19.Location = New System.Drawing.Point(350, 196)
        Me.Text19.MaxLength = 0
        Me.Text19.Name = "Text19"
        Me.Text19.ReadOnly = True
        Me.Text19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text19.Size = New System.Drawing.Size(102, 22)
        Me.Text19.TabIndex = 277
        Me.Text19.Text = "Text19"
        '
        'Text18
        '
        Me.Text18.AcceptsReturn = True
        Me.Text18.BackColor = System.Drawing.SystemColors.Window
        Me.Text18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text18.Location = New System.Drawing.Point(372, 160)
        Me.Text18.MaxLength = 0
        Me.Text18.Name = "Text18"
        Me.Text18.ReadOnly = True
        Me.Text18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text18.Size = New System.Drawing.Size(103, 22)
        Me.Text18.TabIndex = 276
        Me.Text18.Text = "Text18"
        '
        'Text17
        '
        Me.Text17.AcceptsReturn = True
        Me.Text17.BackColor = System.Drawing.SystemColors.Window
        Me.Text17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text17.Location = New System.Drawing.Point(372, 139)
        Me.Text17.MaxLength = 0
        Me.Text17.Name = "Text17"
        Me.Text17.ReadOnly = True
        Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text17.Size = New System.Drawing.Size(103, 22)
        Me.Text17.TabIndex = 275
        Me.Text17.Text = "Text17"
        '
        'Text16
        '
        Me.Text16.AcceptsReturn = True
        Me.Text16.BackColor = System.Drawing.SystemColors.Window
        Me.Text16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text16.Location = New System.Drawing.Point(372, 118)
        Me.Text16.MaxLength = 0
        Me.Text16.Name = "Text16"
        Me.Text16.ReadOnly = True
        Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text16.Size = New System.Drawing.Size(103, 22)
        Me.Text16.TabIndex = 274
        Me.Text16.Text = "Text16"
        '
        'Text15
        '
        Me.Text15.AcceptsReturn = True
        Me.Text15.BackColor = System.Drawing.SystemColors.Window
        Me.Text15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text15.Location = New System.Drawing.Point(372, 97)
        Me.Text15.MaxLength = 0
        Me.Text15.Name = "Text15"
        Me.Text15.ReadOnly = True
        Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text15.Size = New System.Drawing.Size(103, 22)
        Me.Text15.TabIndex = 273
        Me.Text15.Text = "Text15"
        '
        'Text14
        '
        Me.Text14.AcceptsReturn = True
        Me.Text14.BackColor = System.Drawing.SystemColors.Window
        Me.Text14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text14.Location = New System.Drawing.Point(372, 76)
        Me.Text14.MaxLength = 0
        Me.Text14.Name = "Text14"
        Me.Text14.ReadOnly = True
        Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text14.Size = New System.Drawing.Size(103, 22)
        Me.Text14.TabIndex = 272
        Me.Text14.Text = "Text14"
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.SystemColors.Window
        Me.Text13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.Location = New System.Drawing.Point(372, 55)
        Me.Text13.MaxLength = 0
        Me.Text13.Name = "Text13"
        Me.Text13.ReadOnly = True
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text13.Size = New System.Drawing.Size(103, 22)
        Me.Text13.TabIndex = 271
        Me.Text13.Text = "Text13"
        '
        'Text12
        '
        Me.Text12.AcceptsReturn = True
        Me.Text12.BackColor = System.Drawing.SystemColors.Window
        Me.Text12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text12.Location = New System.Drawing.Point(270, 160)
        Me.Text12.MaxLength = 0
        Me.Text12.Name = "Text12"
        Me.Text12.ReadOnly = True
        Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text12.Size = New System.Drawing.Size(103, 22)
        Me.Text12.TabIndex = 270
        Me.Text12.Text = "Text12"
        '
        'Text11
        '
        Me.Text11.AcceptsReturn = True
        Me.Text11.BackColor = System.Drawing.SystemColors.Window
        Me.Text11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text11.Location = New System.Drawing.Point(270, 139)
        Me.Text11.MaxLength = 0
        Me.Text11.Name = "Text11"
        Me.Text11.ReadOnly = True
        Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text11.Size = New System.Drawing.Size(103, 22)
        Me.Text11.TabIndex = 269
        Me.Text11.Text = "Text11"
        '
        'Text10
        '
        Me.Text10.AcceptsReturn = True
        Me.Text10.BackColor = System.Drawing.SystemColors.Window
        Me.Text10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text10.Location = New System.Drawing.Point(270, 118)
        Me.Text10.MaxLength = 0
        Me.Text10.Name = "Text10"
        Me.Text10.ReadOnly = True
        Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text10.Size = New System.Drawing.Size(103, 22)
        Me.Text10.TabIndex = 268
        Me.Text10.Text = "Text10"
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.Window
        Me.Text9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(270, 97)
        Me.Text9.MaxLength = 0
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text9.Size = New System.Drawing.Size(103, 22)
        Me.Text9.TabIndex = 267
        Me.Text9.Text = "Text9"
        '
        'Text8
        '
        Me.Text8.AcceptsReturn = True
        Me.Text8.BackColor = System.Drawing.SystemColors.Window
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text8.Location = New System.Drawing.Point(270, 76)
        Me.Text8.MaxLength = 0
        Me.Text8.Name = "Text8"
        Me.Text8.ReadOnly = True
        Me.Text8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text8.Size = New System.Drawing.Size(103, 22)
        Me.Text8.TabIndex = 266
        Me.Text8.Text = "Text8"
        '
        'Text7
        '
        Me.Text7.AcceptsReturn = True
        Me.Text7.BackColor = System.Drawing.SystemColors.Window
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text7.Location = New System.Drawing.Point(270, 55)
        Me.Text7.MaxLength = 0
        Me.Text7.Name = "Text7"
        Me.Text7.ReadOnly = True
        Me.Text7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text7.Size = New System.Drawing.Size(103, 22)
        Me.Text7.TabIndex = 265
        Me.Text7.Text = "Text7"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.SystemColors.Control
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label74.Location = New System.Drawing.Point(470, 656)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(41, 17)
        Me.Label74.TabIndex = 328
        Me.Label74.Text = "А"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(459, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(40, 17)
        Me.Label7.TabIndex = 324
        Me.Label7.Text = "Ом/м"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(459, 108)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(40, 17)
        Me.Label39.TabIndex = 322
        Me.Label39.Text = "Ом/м"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(459, 162)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(40, 17)
        Me.Label38.TabIndex = 321
        Me.Label38.Text = "Ом/м"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(459, 43)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(40, 17)
        Me.Label33.TabIndex = 320
        Me.Label33.Text = "Ом/м"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(31, 168)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(421, 17)
        Me.Label25.TabIndex = 314
        Me.Label25.Text = "4) Индуктивное сопротивление шины (фазы)..................."
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(31, 131)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(411, 41)
        Me.Label24.TabIndex = 313
        Me.Label24.Text = "3) Максимальное значение коэффициента " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "добавочных потерь............................................................................"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(31, 98)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(403, 41)
        Me.Label23.TabIndex = 312
        Me.Label23.Text = "2) Активное сопротивление " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "при наибольшей температуре......................................................"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(31, 65)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(411, 33)
        Me.Label22.TabIndex = 311
        Me.Label22.Text = "            б) при наибольшей расчетной " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            температуре....................................................................................."
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(31, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(400, 17)
        Me.Label21.TabIndex = 310
        Me.Label21.Text = "            а) при температуре 20 град С..........................................."
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(31, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(441, 17)
        Me.Label20.TabIndex = 309
        Me.Label20.Text = "1) Омическое сопротивление (сопротивление постоянному току) "
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.Label17.Location = New System.Drawing.Point(11, 660)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(421, 17)
        Me.Label17.TabIndex = 302
        Me.Label17.Text = "Ток в контуре заземления..........................................................."
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(147, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(285, 17)
        Me.Label16.TabIndex = 301
        Me.Label16.Text = "в контуре заземления ...................."
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(458, 220)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(41, 17)
        Me.Label10.TabIndex = 296
        Me.Label10.Text = "Вт/м"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(458, 241)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(41, 17)
        Me.Label9.TabIndex = 295
        Me.Label9.Text = "Вт/м"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(458, 262)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(41, 17)
        Me.Label8.TabIndex = 294
        Me.Label8.Text = "Вт/м"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(458, 199)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(41, 17)
        Me.Label29.TabIndex = 293
        Me.Label29.Text = "Вт/м"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(11, 267)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(421, 17)
        Me.Label30.TabIndex = 292
        Me.Label30.Text = "Удельные потери на фазу..............................................................."
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(134, 247)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(270, 25)
        Me.Label31.TabIndex = 291
        Me.Label31.Text = "  в токопроводе..............................................."
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(134, 226)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(284, 17)
        Me.Label32.TabIndex = 290
        Me.Label32.Text = "  в экранах......................................................."
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(11, 205)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(429, 17)
        Me.Label34.TabIndex = 289
        Me.Label34.Text = "Суммарные потери в шинах..........................................................."
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(14, 56)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(103, 63)
        Me.Label35.TabIndex = 333
        Me.Label35.Text = "Шины"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(31, 32)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(442, 17)
        Me.Label41.TabIndex = 187
        Me.Label41.Text = "Тепловой поток конвекцией от шин к экрану..........................................."
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(31, 51)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(442, 17)
        Me.Label42.TabIndex = 188
        Me.Label42.Text = "Тепловой поток излучением от шин к экрану..........................................."
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(31, 71)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(442, 17)
        Me.Label43.TabIndex = 189
        Me.Label43.Text = "Тепловой поток конвекцией с поверхности экрана................................."
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(31, 90)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(442, 17)
        Me.Label44.TabIndex = 190
        Me.Label44.Text = "Тепловой поток излучением с поверхности экрана................."
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(31, 110)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(442, 17)
        Me.Label45.TabIndex = 191
        Me.Label45.Text = "Тепловой поток от солнечной радиации...................................................."
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(31, 130)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(442, 17)
        Me.Label46.TabIndex = 192
        Me.Label46.Text = "Джоулевые потери в шине.........................................................................."
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(31, 150)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(442, 17)
        Me.Label47.TabIndex = 193
        Me.Label47.Text = "Джоулевые потери в экране......................................................................."
        '
        'Text49
        '
        Me.Text49.AcceptsReturn = True
        Me.Text49.BackColor = System.Drawing.SystemColors.Window
        Me.Text49.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text49.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text49.Location = New System.Drawing.Point(384, 23)
        Me.Text49.MaxLength = 0
        Me.Text49.Name = "Text49"
        Me.Text49.ReadOnly = True
        Me.Text49.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text49.Size = New System.Drawing.Size(87, 22)
        Me.Text49.TabIndex = 194
        Me.Text49.Text = "Text49"
        '
        'Text50
        '
        Me.Text50.AcceptsReturn = True
        Me.Text50.BackColor = System.Drawing.SystemColors.Window
        Me.Text50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text50.Location = New System.Drawing.Point(384, 44)
        Me.Text50.MaxLength = 0
        Me.Text50.Name = "Text50"
        Me.Text50.ReadOnly = True
        Me.Text50.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text50.Size = New System.Drawing.Size(87, 22)
        Me.Text50.TabIndex = 195
        Me.Text50.Text = "Text50"
        '
        'Text51
        '
        Me.Text51.AcceptsReturn = True
        Me.Text51.BackColor = System.Drawing.SystemColors.Window
        Me.Text51.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text51.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text51.Location = New System.Drawing.Point(384, 63)
        Me.Text51.MaxLength = 0
        Me.Text51.Name = "Text51"
        Me.Text51.ReadOnly = True
        Me.Text51.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text51.Size = New System.Drawing.Size(87, 22)
        Me.Text51.TabIndex = 196
        Me.Text51.Text = "Text51"
        '
        'Text52
        '
        Me.Text52.AcceptsReturn = True
        Me.Text52.BackColor = System.Drawing.SystemColors.Window
        Me.Text52.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text52.Location = New System.Drawing.Point(384, 83)
        Me.Text52.MaxLength = 0
        Me.Text52.Name = "Text52"
        Me.Text52.ReadOnly = True
        Me.Text52.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text52.Size = New System.Drawing.Size(87, 22)
        Me.Text52.TabIndex = 197
        Me.Text52.Text = "Text52"
        '
        'Text53
        '
        Me.Text53.AcceptsReturn = True
        Me.Text53.BackColor = System.Drawing.SystemColors.Window
        Me.Text53.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text53.Location = New System.Drawing.Point(384, 102)
        Me.Text53.MaxLength = 0
        Me.Text53.Name = "Text53"
        Me.Text53.ReadOnly = True
        Me.Text53.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text53.Size = New System.Drawing.Size(87, 22)
        Me.Text53.TabIndex = 198
        Me.Text53.Text = "Text53"
        '
        'Text54
        '
        Me.Text54.AcceptsReturn = True
        Me.Text54.BackColor = System.Drawing.SystemColors.Window
        Me.Text54.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text54.Location = New System.Drawing.Point(384, 122)
        Me.Text54.MaxLength = 0
        Me.Text54.Name = "Text54"
        Me.Text54.ReadOnly = True
        Me.Text54.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text54.Size = New System.Drawing.Size(87, 22)
        Me.Text54.TabIndex = 199
        Me.Text54.Text = "Text54"
        '
        'Text55
        '
        Me.Text55.AcceptsReturn = True
        Me.Text55.BackColor = System.Drawing.SystemColors.Window
        Me.Text55.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text55.Location = New System.Drawing.Point(384, 142)
        Me.Text55.MaxLength = 0
        Me.Text55.Name = "Text55"
        Me.Text55.ReadOnly = True
        Me.Text55.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text55.Size = New System.Drawing.Size(87, 22)
        Me.Text55.TabIndex = 200
        Me.Text55.Text = "Text55"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Text55)
        Me.GroupBox1.Controls.Add(Me.Text54)
        Me.GroupBox1.Controls.Add(Me.Text53)
        Me.GroupBox1.Controls.Add(Me.Text52)
        Me.GroupBox1.Controls.Add(Me.Text51)
        Me.GroupBox1.Controls.Add(Me.Text50)
        Me.GroupBox1.Controls.Add(Me.Text49)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.GroupBox1.Location = New System.Drawing.Point(523, 267)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(486, 180)
        Me.GroupBox1.TabIndex = 334
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Тепловые потоки и потери (на единицу длинны), Вт/м, "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(277, 16)
        Me.Label3.TabIndex = 201
        Me.Label3.Text = "в наиболее нагретой фазе  токопровода"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label69)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.Text69)
        Me.GroupBox2.Controls.Add(Me.Text68)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.GroupBox2.Location = New System.Drawing.Point(523, 189)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(486, 69)
        Me.GroupBox2.TabIndex = 335
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Максимальные температуры нагрева, град С"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Text59)
        Me.GroupBox3.Controls.Add(Me.Text61)
        Me.GroupBox3.Controls.Add(Me.Text60)
        Me.GroupBox3.Controls.Add(Me.Text58)
        Me.GroupBox3.Controls.Add(Me.Text56)
        Me.GroupBox3.Controls.Add(Me.Text57)
        Me.GroupBox3.Controls.Add(Me.Label54)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.GroupBox3.Location = New System.Drawing.Point(523, 28)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 155)
        Me.GroupBox3.TabIndex = 336
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Внутренние установки"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Text67)
        Me.GroupBox4.Controls.Add(Me.Text66)
        Me.GroupBox4.Controls.Add(Me.Text65)
        Me.GroupBox4.Controls.Add(Me.Text64)
        Me.GroupBox4.Controls.Add(Me.Text63)
        Me.GroupBox4.Controls.Add(Me.Text62)
        Me.GroupBox4.Controls.Add(Me.Label61)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.Label57)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.GroupBox4.Location = New System.Drawing.Point(769, 28)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 155)
        Me.GroupBox4.TabIndex = 337
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Наружные установки"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Text4)
        Me.GroupBox5.Controls.Add(Me.Text6)
        Me.GroupBox5.Controls.Add(Me.Text5)
        Me.GroupBox5.Controls.Add(Me.Text3)
        Me.GroupBox5.Controls.Add(Me.Text2)
        Me.GroupBox5.Controls.Add(Me.Text1)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Text33)
        Me.GroupBox5.Controls.Add(Me.Text32)
        Me.GroupBox5.Controls.Add(Me.Text31)
        Me.GroupBox5.Controls.Add(Me.Text30)
        Me.GroupBox5.Controls.Add(Me.Text29)
        Me.GroupBox5.Controls.Add(Me.Text28)
        Me.GroupBox5.Controls.Add(Me.Text22)
        Me.GroupBox5.Controls.Add(Me.Text21)
        Me.GroupBox5.Controls.Add(Me.Text20)
        Me.GroupBox5.Controls.Add(Me.Text19)
        Me.GroupBox5.Controls.Add(Me.Text18)
        Me.GroupBox5.Controls.Add(Me.Text17)
        Me.GroupBox5.Controls.Add(Me.Text16)
        Me.GroupBox5.Controls.Add(Me.Text15)
        Me.GroupBox5.Controls.Add(Me.Text14)
        Me.GroupBox5.Controls.Add(Me.Text13)
        Me.GroupBox5.Controls.Add(Me.Text12)
        Me.GroupBox5.Controls.Add(Me.Text11)
        Me.GroupBox5.Controls.Add(Me.Text10)
        Me.GroupBox5.Controls.Add(Me.Text9)
        Me.GroupBox5.Controls.Add(Me.Text8)
        Me.GroupBox5.Controls.Add(Me.Text7)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 28)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(505, 292)
        Me.GroupBox5.TabIndex = 338
        Me.GroupBox5.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Text43)
        Me.GroupBox6.Controls.Add(Me.Text42)
        Me.GroupBox6.Controls.Add(Me.Text41)
        Me.GroupBox6.Controls.Add(Me.Text40)
        Me.GroupBox6.Controls.Add(Me.Text39)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.GroupBox6.Location = New System.Drawing.Point(12, 326)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(505, 196)
        Me.GroupBox6.TabIndex = 339
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Параметры шин"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(147, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(285, 17)
        Me.Label13.TabIndex = 298
        Me.Label13.Text = "на дросселе - фаза А ..........................."
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(272, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(139, 17)
        Me.Label14.TabIndex = 299
        Me.Label14.Text = " В ..........................."
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(272, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(141, 17)
        Me.Label15.TabIndex = 300
        Me.Label15.Text = " С ........................."
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(458, 24)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(41, 17)
        Me.Label70.TabIndex = 323
        Me.Label70.Text = "В/м"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.SystemColors.Control
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(458, 45)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(41, 17)
        Me.Label71.TabIndex = 325
        Me.Label71.Text = "В/м"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.Control
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(458, 85)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(41, 17)
        Me.Label72.TabIndex = 326
        Me.Label72.Text = "В/м"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.SystemColors.Control
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(458, 66)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(41, 17)
        Me.Label73.TabIndex = 327
        Me.Label73.Text = "В/м"
        '
        'Text34
        '
        Me.Text34.AcceptsReturn = True
        Me.Text34.BackColor = System.Drawing.SystemColors.Window
        Me.Text34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text34.Location = New System.Drawing.Point(350, 21)
        Me.Text34.MaxLength = 0
        Me.Text34.Name = "Text34"
        Me.Text34.ReadOnly = True
        Me.Text34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text34.Size = New System.Drawing.Size(102, 22)
        Me.Text34.TabIndex = 303
        Me.Text34.Text = "Text34"
        '
        'Text35
        '
        Me.Text35.AcceptsReturn = True
        Me.Text35.BackColor = System.Drawing.SystemColors.Window
        Me.Text35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text35.Location = New System.Drawing.Point(350, 42)
        Me.Text35.MaxLength = 0
        Me.Text35.Name = "Text35"
        Me.Text35.ReadOnly = True
        Me.Text35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text35.Size = New System.Drawing.Size(102, 22)
        Me.Text35.TabIndex = 304
        Me.Text35.Text = "Text35"
        '
        'Text36
        '
        Me.Text36.AcceptsReturn = True
        Me.Text36.BackColor = System.Drawing.SystemColors.Window
        Me.Text36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text36.Location = New System.Drawing.Point(350, 63)
        Me.Text36.MaxLength = 0
        Me.Text36.Name = "Text36"
        Me.Text36.ReadOnly = True
        Me.Text36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text36.Size = New System.Drawing.Size(102, 22)
        Me.Text36.TabIndex = 305
        Me.Text36.Text = "Text36"
        '
        'Text37
        '
        Me.Text37.AcceptsReturn = True
        Me.Text37.BackColor = System.Drawing.SystemColors.Window
        Me.Text37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Text37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text37.Location = New System.Drawing.Point(350, 82)
        Me.Text37.MaxLength = 0
        Me.Text37.Name = "Text37"
        Me.Text37.ReadOnly = True
        Me.Text37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text37.Size = New System.Drawing.Size(102, 22)
        Me.Text37.TabIndex = 306
        Me.Text37.Text = "Text37"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Text37)
        Me.GroupBox7.Controls.Add(Me.Text36)
        Me.GroupBox7.Controls.Add(Me.Text35)
        Me.GroupBox7.Controls.Add(Me.Text34)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.GroupBox7.Location = New System.Drawing.Point(12, 528)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(505, 119)
        Me.GroupBox7.TabIndex = 340
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Падения напряжения (на ед.длины токопровода) :"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripButton, Me.ToolStripSeparator2, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1020, 25)
        Me.ToolStrip1.TabIndex = 341
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripButton1.Text = "Сохранить отчет"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'Rez2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1020, 744)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Text38)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label17)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Rez2"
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
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Text69 As System.Windows.Forms.TextBox
    Friend WithEvents Text68 As System.Windows.Forms.TextBox
    Friend WithEvents Text67 As System.Windows.Forms.TextBox
    Friend WithEvents Text66 As System.Windows.Forms.TextBox
    Friend WithEvents Text65 As System.Windows.Forms.TextBox
    Friend WithEvents Text64 As System.Windows.Forms.TextBox
    Friend WithEvents Text63 As System.Windows.Forms.TextBox
    Friend WithEvents Text62 As System.Windows.Forms.TextBox
    Friend WithEvents Text61 As System.Windows.Forms.TextBox
    Friend WithEvents Text60 As System.Windows.Forms.TextBox
    Friend WithEvents Text59 As System.Windows.Forms.TextBox
    Friend WithEvents Text58 As System.Windows.Forms.TextBox
    Friend WithEvents Text56 As System.Windows.Forms.TextBox
    Friend WithEvents Text57 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Text6 As System.Windows.Forms.TextBox
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Text43 As System.Windows.Forms.TextBox
    Friend WithEvents Text42 As System.Windows.Forms.TextBox
    Friend WithEvents Text41 As System.Windows.Forms.TextBox
    Friend WithEvents Text40 As System.Windows.Forms.TextBox
    Friend WithEvents Text39 As System.Windows.Forms.TextBox
    Friend WithEvents Text38 As System.Windows.Forms.TextBox
    Friend WithEvents Text33 As System.Windows.Forms.TextBox
    Friend WithEvents Text32 As System.Windows.Forms.TextBox
    Friend WithEvents Text31 As System.Windows.Forms.TextBox
    Friend WithEvents Text30 As System.Windows.Forms.TextBox
    Friend WithEvents Text29 As System.Windows.Forms.TextBox
    Friend WithEvents Text28 As System.Windows.Forms.TextBox
    Friend WithEvents Text22 As System.Windows.Forms.TextBox
    Friend WithEvents Text21 As System.Windows.Forms.TextBox
    Friend WithEvents Text20 As System.Windows.Forms.TextBox
    Friend WithEvents Text19 As System.Windows.Forms.TextBox
    Friend WithEvents Text18 As System.Windows.Forms.TextBox
    Friend WithEvents Text17 As System.Windows.Forms.TextBox
    Friend WithEvents Text16 As System.Windows.Forms.TextBox
    Friend WithEvents Text15 As System.Windows.Forms.TextBox
    Friend WithEvents Text14 As System.Windows.Forms.TextBox
    Friend WithEvents Text13 As System.Windows.Forms.TextBox
    Friend WithEvents Text12 As System.Windows.Forms.TextBox
    Friend WithEvents Text11 As System.Windows.Forms.TextBox
    Friend WithEvents Text10 As System.Windows.Forms.TextBox
    Friend WithEvents Text9 As System.Windows.Forms.TextBox
    Friend WithEvents Text8 As System.Windows.Forms.TextBox
    Friend WithEvents Text7 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Text49 As System.Windows.Forms.TextBox
    Friend WithEvents Text50 As System.Windows.Forms.TextBox
    Friend WithEvents Text51 As System.Windows.Forms.TextBox
    Friend WithEvents Text52 As System.Windows.Forms.TextBox
    Friend WithEvents Text53 As System.Windows.Forms.TextBox
    Friend WithEvents Text54 As System.Windows.Forms.TextBox
    Friend WithEvents Text55 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Text34 As System.Windows.Forms.TextBox
    Friend WithEvents Text35 As System.Windows.Forms.TextBox
    Friend WithEvents Text36 As System.Windows.Forms.TextBox
    Friend WithEvents Text37 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
End Class
