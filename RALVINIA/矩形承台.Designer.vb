<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 矩形承台
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(矩形承台))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GJMC = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GJSL = New System.Windows.Forms.ComboBox()
        Me.YL = New 新料表.MTextBox()
        Me.XL = New 新料表.MTextBox()
        Me.XJ = New System.Windows.Forms.ComboBox()
        Me.YJ = New System.Windows.Forms.ComboBox()
        Me.CAD = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Fuchsia
        Me.Button1.Location = New System.Drawing.Point(198, 388)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "生成料单"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GJMC
        '
        Me.GJMC.FormattingEnabled = True
        Me.GJMC.Items.AddRange(New Object() {"CT1", "CT2", "CT3", "CT4", "CT5"})
        Me.GJMC.Location = New System.Drawing.Point(34, 390)
        Me.GJMC.Name = "GJMC"
        Me.GJMC.Size = New System.Drawing.Size(49, 20)
        Me.GJMC.TabIndex = 1
        Me.GJMC.Text = "CT10"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(4, 394)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "名称"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(87, 394)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "件数"
        '
        'GJSL
        '
        Me.GJSL.FormattingEnabled = True
        Me.GJSL.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.GJSL.Location = New System.Drawing.Point(117, 390)
        Me.GJSL.Name = "GJSL"
        Me.GJSL.Size = New System.Drawing.Size(38, 20)
        Me.GJSL.TabIndex = 4
        Me.GJSL.Text = "1"
        '
        'YL
        '
        Me.YL.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.YL.ForeColor = System.Drawing.Color.Red
        Me.YL.isVertical = True
        Me.YL.Location = New System.Drawing.Point(249, 221)
        Me.YL.MText = "2500"
        Me.YL.Multiline = False
        Me.YL.Name = "YL"
        Me.YL.Size = New System.Drawing.Size(16, 40)
        Me.YL.TabIndex = 5
        '
        'XL
        '
        Me.XL.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.XL.ForeColor = System.Drawing.Color.Red
        Me.XL.isVertical = False
        Me.XL.Location = New System.Drawing.Point(127, 368)
        Me.XL.MText = "2500"
        Me.XL.Multiline = False
        Me.XL.Name = "XL"
        Me.XL.Size = New System.Drawing.Size(40, 16)
        Me.XL.TabIndex = 6
        '
        'XJ
        '
        Me.XJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XJ.ForeColor = System.Drawing.Color.Magenta
        Me.XJ.FormattingEnabled = True
        Me.XJ.Items.AddRange(New Object() {"C18@200", "C20@150", "C22@150"})
        Me.XJ.Location = New System.Drawing.Point(131, 341)
        Me.XJ.Name = "XJ"
        Me.XJ.Size = New System.Drawing.Size(74, 22)
        Me.XJ.TabIndex = 7
        Me.XJ.Text = "C18@150"
        '
        'YJ
        '
        Me.YJ.Font = New System.Drawing.Font("GJFH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YJ.ForeColor = System.Drawing.Color.Magenta
        Me.YJ.FormattingEnabled = True
        Me.YJ.Items.AddRange(New Object() {"C18@200", "C20@150", "C22@150"})
        Me.YJ.Location = New System.Drawing.Point(141, 282)
        Me.YJ.Name = "YJ"
        Me.YJ.Size = New System.Drawing.Size(74, 22)
        Me.YJ.TabIndex = 8
        Me.YJ.Text = "C18@150"
        '
        'CAD
        '
        Me.CAD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CAD.ForeColor = System.Drawing.Color.Fuchsia
        Me.CAD.Location = New System.Drawing.Point(161, 388)
        Me.CAD.Name = "CAD"
        Me.CAD.Size = New System.Drawing.Size(35, 23)
        Me.CAD.TabIndex = 9
        Me.CAD.Text = "CAD"
        Me.CAD.UseVisualStyleBackColor = True
        '
        '矩形承台
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(264, 411)
        Me.Controls.Add(Me.CAD)
        Me.Controls.Add(Me.YJ)
        Me.Controls.Add(Me.XJ)
        Me.Controls.Add(Me.XL)
        Me.Controls.Add(Me.YL)
        Me.Controls.Add(Me.GJSL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GJMC)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(280, 450)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(280, 450)
        Me.Name = "矩形承台"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "矩形承台"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GJMC As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GJSL As System.Windows.Forms.ComboBox
    Friend WithEvents YL As 新料表.MTextBox
    Friend WithEvents XL As 新料表.MTextBox
    Friend WithEvents XJ As System.Windows.Forms.ComboBox
    Friend WithEvents YJ As System.Windows.Forms.ComboBox
    Friend WithEvents CAD As System.Windows.Forms.Button
End Class
