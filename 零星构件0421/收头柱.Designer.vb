<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 收头柱
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.构件名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.直径 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"<12", "<14", "<16", "<18", "<20", "<22", "<25", "<28", "<32", "<36", "<40"})
        Me.ComboBox7.Location = New System.Drawing.Point(75, 243)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(54, 27)
        Me.ComboBox7.TabIndex = 40
        Me.ComboBox7.Text = "<40"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"<12", "<14", "<16", "<18", "<20", "<22", "<25"})
        Me.ComboBox6.Location = New System.Drawing.Point(74, 217)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(54, 27)
        Me.ComboBox6.TabIndex = 39
        Me.ComboBox6.Text = "<18"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("宋体", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"<12", "<14", "<16", "<18", "<20", "<22", "<25"})
        Me.ComboBox5.Location = New System.Drawing.Point(74, 190)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(54, 27)
        Me.ComboBox5.TabIndex = 38
        Me.ComboBox5.Text = "<14"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label61.Location = New System.Drawing.Point(13, 248)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(40, 16)
        Me.Label61.TabIndex = 37
        Me.Label61.Text = "套筒"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label60.Location = New System.Drawing.Point(13, 222)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(40, 16)
        Me.Label60.TabIndex = 36
        Me.Label60.Text = "焊接"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label59.Location = New System.Drawing.Point(13, 195)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 16)
        Me.Label59.TabIndex = 35
        Me.Label59.Text = "搭接"
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(74, 158)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(55, 26)
        Me.TextBox55.TabIndex = 34
        Me.TextBox55.Text = "12"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label58.Location = New System.Drawing.Point(13, 161)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(48, 16)
        Me.Label58.TabIndex = 33
        Me.Label58.Text = "H侧弯"
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(74, 129)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(55, 26)
        Me.TextBox54.TabIndex = 32
        Me.TextBox54.Text = "12"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label57.Location = New System.Drawing.Point(13, 133)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(48, 16)
        Me.Label57.TabIndex = 31
        Me.Label57.Text = "B侧弯"
        '
        'TextBox53
        '
        Me.TextBox53.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(74, 102)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(55, 26)
        Me.TextBox53.TabIndex = 30
        Me.TextBox53.Text = "12"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label56.Location = New System.Drawing.Point(12, 105)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(56, 16)
        Me.Label56.TabIndex = 29
        Me.Label56.Text = "角筋弯"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(74, 72)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(55, 26)
        Me.TextBox35.TabIndex = 28
        Me.TextBox35.Text = "100"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label42.Location = New System.Drawing.Point(13, 75)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 16)
        Me.Label42.TabIndex = 27
        Me.Label42.Text = "保护层"
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(74, 40)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(55, 26)
        Me.TextBox21.TabIndex = 26
        Me.TextBox21.Text = "1#"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label40.Location = New System.Drawing.Point(12, 44)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 16)
        Me.Label40.TabIndex = 25
        Me.Label40.Text = "自编号"
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(74, 8)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(55, 26)
        Me.TextBox20.TabIndex = 24
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 11)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 16)
        Me.Label39.TabIndex = 23
        Me.Label39.Text = "柱  号"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(16, 276)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(101, 21)
        Me.TextBox1.TabIndex = 41
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.构件名, Me.直径})
        Me.DataGridView1.Location = New System.Drawing.Point(132, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(402, 542)
        Me.DataGridView1.TabIndex = 42
        '
        '构件名
        '
        Me.构件名.HeaderText = "构件名"
        Me.构件名.Name = "构件名"
        '
        '直径
        '
        Me.直径.HeaderText = "直径"
        Me.直径.Name = "直径"
        '
        '收头柱
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 545)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox7)
        Me.Controls.Add(Me.ComboBox6)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.Label39)
        Me.MaximizeBox = False
        Me.Name = "收头柱"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "收头柱"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents 构件名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 直径 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
