<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 屏保1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(屏保1))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.帮助ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.停止ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.FBI警告1 = New System.Windows.Forms.PictureBox()
        Me.FBI警告2 = New System.Windows.Forms.PictureBox()
        Me.FBI警告3 = New System.Windows.Forms.PictureBox()
        Me.FBI警告4 = New System.Windows.Forms.PictureBox()
        Me.蓝屏1 = New System.Windows.Forms.PictureBox()
        Me.蓝屏2 = New System.Windows.Forms.PictureBox()
        Me.蓝屏3 = New System.Windows.Forms.PictureBox()
        Me.蓝屏4 = New System.Windows.Forms.PictureBox()
        Me.蓝屏5 = New System.Windows.Forms.PictureBox()
        Me.蓝屏6 = New System.Windows.Forms.PictureBox()
        Me.蓝屏7 = New System.Windows.Forms.PictureBox()
        Me.蓝屏8 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FBI警告1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FBI警告2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FBI警告3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FBI警告4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝屏1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝屏2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝屏3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝屏4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝屏5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝屏6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝屏7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.蓝屏8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.帮助ToolStripMenuItem, Me.停止ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(101, 48)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        '帮助ToolStripMenuItem
        '
        Me.帮助ToolStripMenuItem.Image = CType(resources.GetObject("帮助ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.帮助ToolStripMenuItem.Name = "帮助ToolStripMenuItem"
        Me.帮助ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.帮助ToolStripMenuItem.Text = "帮助"
        '
        '停止ToolStripMenuItem
        '
        Me.停止ToolStripMenuItem.Name = "停止ToolStripMenuItem"
        Me.停止ToolStripMenuItem.Size = New System.Drawing.Size(100, 22)
        Me.停止ToolStripMenuItem.Text = "停止"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(480, 270)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(480, 270)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(480, 270)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(480, 270)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(480, 270)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 5
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(480, 270)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'FBI警告1
        '
        Me.FBI警告1.BackColor = System.Drawing.Color.White
        Me.FBI警告1.Cursor = System.Windows.Forms.Cursors.Default
        Me.FBI警告1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FBI警告1.Image = CType(resources.GetObject("FBI警告1.Image"), System.Drawing.Image)
        Me.FBI警告1.Location = New System.Drawing.Point(0, 0)
        Me.FBI警告1.Name = "FBI警告1"
        Me.FBI警告1.Size = New System.Drawing.Size(480, 270)
        Me.FBI警告1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FBI警告1.TabIndex = 7
        Me.FBI警告1.TabStop = False
        Me.FBI警告1.Visible = False
        '
        'FBI警告2
        '
        Me.FBI警告2.BackColor = System.Drawing.Color.White
        Me.FBI警告2.Cursor = System.Windows.Forms.Cursors.Default
        Me.FBI警告2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FBI警告2.Image = CType(resources.GetObject("FBI警告2.Image"), System.Drawing.Image)
        Me.FBI警告2.Location = New System.Drawing.Point(0, 0)
        Me.FBI警告2.Name = "FBI警告2"
        Me.FBI警告2.Size = New System.Drawing.Size(480, 270)
        Me.FBI警告2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FBI警告2.TabIndex = 8
        Me.FBI警告2.TabStop = False
        Me.FBI警告2.Visible = False
        '
        'FBI警告3
        '
        Me.FBI警告3.BackColor = System.Drawing.Color.White
        Me.FBI警告3.Cursor = System.Windows.Forms.Cursors.Default
        Me.FBI警告3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FBI警告3.Image = CType(resources.GetObject("FBI警告3.Image"), System.Drawing.Image)
        Me.FBI警告3.Location = New System.Drawing.Point(0, 0)
        Me.FBI警告3.Name = "FBI警告3"
        Me.FBI警告3.Size = New System.Drawing.Size(480, 270)
        Me.FBI警告3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FBI警告3.TabIndex = 9
        Me.FBI警告3.TabStop = False
        Me.FBI警告3.Visible = False
        '
        'FBI警告4
        '
        Me.FBI警告4.BackColor = System.Drawing.Color.White
        Me.FBI警告4.Cursor = System.Windows.Forms.Cursors.Default
        Me.FBI警告4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FBI警告4.Image = CType(resources.GetObject("FBI警告4.Image"), System.Drawing.Image)
        Me.FBI警告4.Location = New System.Drawing.Point(0, 0)
        Me.FBI警告4.Name = "FBI警告4"
        Me.FBI警告4.Size = New System.Drawing.Size(480, 270)
        Me.FBI警告4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FBI警告4.TabIndex = 10
        Me.FBI警告4.TabStop = False
        Me.FBI警告4.Visible = False
        '
        '蓝屏1
        '
        Me.蓝屏1.BackColor = System.Drawing.Color.White
        Me.蓝屏1.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝屏1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.蓝屏1.Image = CType(resources.GetObject("蓝屏1.Image"), System.Drawing.Image)
        Me.蓝屏1.Location = New System.Drawing.Point(0, 0)
        Me.蓝屏1.Name = "蓝屏1"
        Me.蓝屏1.Size = New System.Drawing.Size(480, 270)
        Me.蓝屏1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.蓝屏1.TabIndex = 11
        Me.蓝屏1.TabStop = False
        Me.蓝屏1.Visible = False
        '
        '蓝屏2
        '
        Me.蓝屏2.BackColor = System.Drawing.Color.White
        Me.蓝屏2.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝屏2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.蓝屏2.Image = CType(resources.GetObject("蓝屏2.Image"), System.Drawing.Image)
        Me.蓝屏2.Location = New System.Drawing.Point(0, 0)
        Me.蓝屏2.Name = "蓝屏2"
        Me.蓝屏2.Size = New System.Drawing.Size(480, 270)
        Me.蓝屏2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.蓝屏2.TabIndex = 12
        Me.蓝屏2.TabStop = False
        Me.蓝屏2.Visible = False
        '
        '蓝屏3
        '
        Me.蓝屏3.BackColor = System.Drawing.Color.White
        Me.蓝屏3.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝屏3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.蓝屏3.Image = CType(resources.GetObject("蓝屏3.Image"), System.Drawing.Image)
        Me.蓝屏3.Location = New System.Drawing.Point(0, 0)
        Me.蓝屏3.Name = "蓝屏3"
        Me.蓝屏3.Size = New System.Drawing.Size(480, 270)
        Me.蓝屏3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.蓝屏3.TabIndex = 13
        Me.蓝屏3.TabStop = False
        Me.蓝屏3.Visible = False
        '
        '蓝屏4
        '
        Me.蓝屏4.BackColor = System.Drawing.Color.White
        Me.蓝屏4.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝屏4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.蓝屏4.Image = CType(resources.GetObject("蓝屏4.Image"), System.Drawing.Image)
        Me.蓝屏4.Location = New System.Drawing.Point(0, 0)
        Me.蓝屏4.Name = "蓝屏4"
        Me.蓝屏4.Size = New System.Drawing.Size(480, 270)
        Me.蓝屏4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.蓝屏4.TabIndex = 14
        Me.蓝屏4.TabStop = False
        Me.蓝屏4.Visible = False
        '
        '蓝屏5
        '
        Me.蓝屏5.BackColor = System.Drawing.Color.White
        Me.蓝屏5.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝屏5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.蓝屏5.Image = CType(resources.GetObject("蓝屏5.Image"), System.Drawing.Image)
        Me.蓝屏5.Location = New System.Drawing.Point(0, 0)
        Me.蓝屏5.Name = "蓝屏5"
        Me.蓝屏5.Size = New System.Drawing.Size(480, 270)
        Me.蓝屏5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.蓝屏5.TabIndex = 15
        Me.蓝屏5.TabStop = False
        Me.蓝屏5.Visible = False
        '
        '蓝屏6
        '
        Me.蓝屏6.BackColor = System.Drawing.Color.White
        Me.蓝屏6.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝屏6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.蓝屏6.Image = CType(resources.GetObject("蓝屏6.Image"), System.Drawing.Image)
        Me.蓝屏6.Location = New System.Drawing.Point(0, 0)
        Me.蓝屏6.Name = "蓝屏6"
        Me.蓝屏6.Size = New System.Drawing.Size(480, 270)
        Me.蓝屏6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.蓝屏6.TabIndex = 16
        Me.蓝屏6.TabStop = False
        Me.蓝屏6.Visible = False
        '
        '蓝屏7
        '
        Me.蓝屏7.BackColor = System.Drawing.Color.White
        Me.蓝屏7.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝屏7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.蓝屏7.Image = CType(resources.GetObject("蓝屏7.Image"), System.Drawing.Image)
        Me.蓝屏7.Location = New System.Drawing.Point(0, 0)
        Me.蓝屏7.Name = "蓝屏7"
        Me.蓝屏7.Size = New System.Drawing.Size(480, 270)
        Me.蓝屏7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.蓝屏7.TabIndex = 17
        Me.蓝屏7.TabStop = False
        Me.蓝屏7.Visible = False
        '
        '蓝屏8
        '
        Me.蓝屏8.BackColor = System.Drawing.Color.White
        Me.蓝屏8.Cursor = System.Windows.Forms.Cursors.Default
        Me.蓝屏8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.蓝屏8.Image = CType(resources.GetObject("蓝屏8.Image"), System.Drawing.Image)
        Me.蓝屏8.Location = New System.Drawing.Point(0, 0)
        Me.蓝屏8.Name = "蓝屏8"
        Me.蓝屏8.Size = New System.Drawing.Size(480, 270)
        Me.蓝屏8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.蓝屏8.TabIndex = 18
        Me.蓝屏8.TabStop = False
        Me.蓝屏8.Visible = False
        '
        '屏保1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(480, 270)
        Me.Controls.Add(Me.蓝屏8)
        Me.Controls.Add(Me.蓝屏7)
        Me.Controls.Add(Me.蓝屏6)
        Me.Controls.Add(Me.蓝屏5)
        Me.Controls.Add(Me.蓝屏4)
        Me.Controls.Add(Me.蓝屏3)
        Me.Controls.Add(Me.蓝屏2)
        Me.Controls.Add(Me.蓝屏1)
        Me.Controls.Add(Me.FBI警告4)
        Me.Controls.Add(Me.FBI警告3)
        Me.Controls.Add(Me.FBI警告2)
        Me.Controls.Add(Me.FBI警告1)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "屏保1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "屏保1"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FBI警告1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FBI警告2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FBI警告3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FBI警告4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝屏1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝屏2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝屏3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝屏4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝屏5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝屏6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝屏7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.蓝屏8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Timer1 As Timer
    Friend WithEvents 帮助ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 停止ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents FBI警告1 As PictureBox
    Friend WithEvents FBI警告2 As PictureBox
    Friend WithEvents FBI警告3 As PictureBox
    Friend WithEvents FBI警告4 As PictureBox
    Friend WithEvents 蓝屏1 As PictureBox
    Friend WithEvents 蓝屏2 As PictureBox
    Friend WithEvents 蓝屏3 As PictureBox
    Friend WithEvents 蓝屏4 As PictureBox
    Friend WithEvents 蓝屏5 As PictureBox
    Friend WithEvents 蓝屏6 As PictureBox
    Friend WithEvents 蓝屏7 As PictureBox
    Friend WithEvents 蓝屏8 As PictureBox
End Class
