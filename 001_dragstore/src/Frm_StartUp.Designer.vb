<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_StartUp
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_StartUp))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.جدیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.new_n_meno = New System.Windows.Forms.ToolStripMenuItem()
        Me.جدولنسخهToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.جدولسفارشToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.جستجوToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.search_n_meno = New System.Windows.Forms.ToolStripMenuItem()
        Me.search1_n_meno = New System.Windows.Forms.ToolStripMenuItem()
        Me.search2_n_meno = New System.Windows.Forms.ToolStripMenuItem()
        Me.گزارشهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.گزارشداروهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.گزارشنسخههاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.گزارشسفارشهاToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.m3 = New System.Windows.Forms.ToolStripButton()
        Me.m1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.m2 = New System.Windows.Forms.ToolStripButton()
        Me.m5 = New System.Windows.Forms.ToolStripButton()
        Me.m7 = New System.Windows.Forms.ToolStripButton()
        Me.m12 = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.جدیدToolStripMenuItem, Me.جستجوToolStripMenuItem, Me.گزارشهاToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuStrip1.Size = New System.Drawing.Size(620, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'جدیدToolStripMenuItem
        '
        Me.جدیدToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.new_n_meno, Me.جدولنسخهToolStripMenuItem, Me.جدولسفارشToolStripMenuItem})
        Me.جدیدToolStripMenuItem.Name = "جدیدToolStripMenuItem"
        Me.جدیدToolStripMenuItem.Size = New System.Drawing.Size(41, 20)
        Me.جدیدToolStripMenuItem.Text = "جدید"
        '
        'new_n_meno
        '
        Me.new_n_meno.Name = "new_n_meno"
        Me.new_n_meno.Size = New System.Drawing.Size(152, 22)
        Me.new_n_meno.Text = "جدول دارو"
        '
        'جدولنسخهToolStripMenuItem
        '
        Me.جدولنسخهToolStripMenuItem.Name = "جدولنسخهToolStripMenuItem"
        Me.جدولنسخهToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.جدولنسخهToolStripMenuItem.Text = "جدول نسخه"
        '
        'جدولسفارشToolStripMenuItem
        '
        Me.جدولسفارشToolStripMenuItem.Name = "جدولسفارشToolStripMenuItem"
        Me.جدولسفارشToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.جدولسفارشToolStripMenuItem.Text = "جدول سفارش"
        '
        'جستجوToolStripMenuItem
        '
        Me.جستجوToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.search_n_meno, Me.search1_n_meno, Me.search2_n_meno})
        Me.جستجوToolStripMenuItem.Name = "جستجوToolStripMenuItem"
        Me.جستجوToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.جستجوToolStripMenuItem.Text = "جستجو"
        '
        'search_n_meno
        '
        Me.search_n_meno.Name = "search_n_meno"
        Me.search_n_meno.Size = New System.Drawing.Size(125, 22)
        Me.search_n_meno.Text = "داروها"
        '
        'search1_n_meno
        '
        Me.search1_n_meno.Name = "search1_n_meno"
        Me.search1_n_meno.Size = New System.Drawing.Size(125, 22)
        Me.search1_n_meno.Text = "نسخه ها"
        '
        'search2_n_meno
        '
        Me.search2_n_meno.Name = "search2_n_meno"
        Me.search2_n_meno.Size = New System.Drawing.Size(125, 22)
        Me.search2_n_meno.Text = "سفارش ها"
        '
        'گزارشهاToolStripMenuItem
        '
        Me.گزارشهاToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.گزارشداروهاToolStripMenuItem, Me.گزارشنسخههاToolStripMenuItem, Me.گزارشسفارشهاToolStripMenuItem})
        Me.گزارشهاToolStripMenuItem.Name = "گزارشهاToolStripMenuItem"
        Me.گزارشهاToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.گزارشهاToolStripMenuItem.Text = "گزارش ها"
        '
        'گزارشداروهاToolStripMenuItem
        '
        Me.گزارشداروهاToolStripMenuItem.Name = "گزارشداروهاToolStripMenuItem"
        Me.گزارشداروهاToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.گزارشداروهاToolStripMenuItem.Text = "گزارش داروها"
        '
        'گزارشنسخههاToolStripMenuItem
        '
        Me.گزارشنسخههاToolStripMenuItem.Name = "گزارشنسخههاToolStripMenuItem"
        Me.گزارشنسخههاToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.گزارشنسخههاToolStripMenuItem.Text = "گزارش نسخه ها"
        '
        'گزارشسفارشهاToolStripMenuItem
        '
        Me.گزارشسفارشهاToolStripMenuItem.Name = "گزارشسفارشهاToolStripMenuItem"
        Me.گزارشسفارشهاToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.گزارشسفارشهاToolStripMenuItem.Text = "گزارش سفارش ها"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(58, 20)
        Me.ToolStripMenuItem1.Text = "درباره ما "
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(36, 36)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m3, Me.m1, Me.ToolStripButton4, Me.m2, Me.m5, Me.m7, Me.m12})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip1.Size = New System.Drawing.Size(620, 56)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'OleDbSelectCommand1
        '
        '
        'OleDbInsertCommand1
        '
        '
        'OleDbUpdateCommand1
        '
        '
        'OleDbDeleteCommand1
        '
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = " سیستم مکانیزه داروخانه" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "سیستم مکانیزه داروخانه"
        Me.NotifyIcon1.Visible = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = My.Resources.Resources.newpills_3320292b
        Me.PictureBox1.Location = New System.Drawing.Point(0, 80)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(620, 387)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'm3
        '
        Me.m3.Image = My.Resources.Resources.pills
        Me.m3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(61, 53)
        Me.m3.Text = "افرودن دارو"
        Me.m3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'm1
        '
        Me.m1.Image = My.Resources.Resources.medicine_icon_
        Me.m1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(72, 53)
        Me.m1.Text = "افزودن نسخه"
        Me.m1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.m1.ToolTipText = "اضافه کردن نسخه"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = My.Resources.Resources.word
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(81, 53)
        Me.ToolStripButton4.Text = "افزودن سفارش"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ToolStripButton4.ToolTipText = "اضافه کردن سفارش"
        '
        'm2
        '
        Me.m2.Image = My.Resources.Resources.icon_magnifying
        Me.m2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(76, 53)
        Me.m2.Text = "جستجوی دارو"
        Me.m2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.m2.ToolTipText = "جستجو پیشرفته دارو "
        '
        'm5
        '
        Me.m5.Image = My.Resources.Resources.icon_magnifying
        Me.m5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m5.Name = "m5"
        Me.m5.Size = New System.Drawing.Size(87, 53)
        Me.m5.Text = "جستجوی نسخه"
        Me.m5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'm7
        '
        Me.m7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.m7.Image = My.Resources.Resources.icon_magnifying
        Me.m7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m7.Name = "m7"
        Me.m7.Size = New System.Drawing.Size(96, 53)
        Me.m7.Text = "جستجوی سفارش"
        Me.m7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'm12
        '
        Me.m12.Image = My.Resources.Resources._exit
        Me.m12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m12.Name = "m12"
        Me.m12.Size = New System.Drawing.Size(74, 53)
        Me.m12.Text = "خروج از برنامه"
        Me.m12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.m12.ToolTipText = "خروج از برنامه"
        '
        'Frm_StartUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(620, 465)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Frm_StartUp"
        Me.Text = "سیستم مدیریت داروخانه"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents جدیدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents new_n_meno As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents جدولنسخهToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents جدولسفارشToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents جستجوToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents search_n_meno As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents search1_n_meno As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents search2_n_meno As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشداروهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشنسخههاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents گزارشسفارشهاToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents m1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents m2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents m3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents m12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents m5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents m7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
