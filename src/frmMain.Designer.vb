<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.dgvUsers = New System.Windows.Forms.DataGridView
        Me.Contact = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Putanja = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.History = New System.Windows.Forms.DataGridViewButtonColumn
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.agpHeader = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha11 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha7 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha8 = New BlueActivity.Controls.ColorWithAlpha
        Me.pbMinimize = New System.Windows.Forms.PictureBox
        Me.pbMaximize = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pbClose = New System.Windows.Forms.PictureBox
        Me.cmbAccounts = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.AlphaGradientPanel1 = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha9 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha10 = New BlueActivity.Controls.ColorWithAlpha
        Me.agpMenu = New BlueActivity.Controls.AlphaGradientPanel
        Me.ColorWithAlpha13 = New BlueActivity.Controls.ColorWithAlpha
        Me.ColorWithAlpha12 = New BlueActivity.Controls.ColorWithAlpha
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        CType(Me.dgvUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.agpHeader.SuspendLayout()
        CType(Me.pbMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AlphaGradientPanel1.SuspendLayout()
        Me.agpMenu.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvUsers
        '
        Me.dgvUsers.AllowUserToAddRows = False
        Me.dgvUsers.AllowUserToDeleteRows = False
        Me.dgvUsers.BackgroundColor = System.Drawing.Color.White
        Me.dgvUsers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dgvUsers.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.InactiveCaption
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvUsers.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvUsers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUsers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Contact, Me.UserID, Me.Putanja, Me.History})
        Me.dgvUsers.Location = New System.Drawing.Point(3, 136)
        Me.dgvUsers.Name = "dgvUsers"
        Me.dgvUsers.ReadOnly = True
        Me.dgvUsers.RowHeadersVisible = False
        Me.dgvUsers.Size = New System.Drawing.Size(510, 281)
        Me.dgvUsers.TabIndex = 2
        '
        'Contact
        '
        Me.Contact.HeaderText = "Contact 1"
        Me.Contact.Name = "Contact"
        Me.Contact.ReadOnly = True
        Me.Contact.Width = 200
        '
        'UserID
        '
        Me.UserID.HeaderText = "Contact 2"
        Me.UserID.Name = "UserID"
        Me.UserID.ReadOnly = True
        Me.UserID.Width = 200
        '
        'Putanja
        '
        Me.Putanja.HeaderText = "Putanja"
        Me.Putanja.Name = "Putanja"
        Me.Putanja.ReadOnly = True
        Me.Putanja.Visible = False
        '
        'History
        '
        Me.History.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.History.HeaderText = "History"
        Me.History.Name = "History"
        Me.History.ReadOnly = True
        Me.History.Text = "History"
        Me.History.UseColumnTextForButtonValue = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Transparent
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 412)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(527, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(87, 17)
        Me.ToolStripStatusLabel1.Text = "Choose account "
        '
        'agpHeader
        '
        Me.agpHeader.BackColor = System.Drawing.SystemColors.Control
        Me.agpHeader.Border = False
        Me.agpHeader.BorderColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.agpHeader.Colors.Add(Me.ColorWithAlpha11)
        Me.agpHeader.Colors.Add(Me.ColorWithAlpha7)
        Me.agpHeader.Colors.Add(Me.ColorWithAlpha8)
        Me.agpHeader.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.agpHeader.Controls.Add(Me.pbMinimize)
        Me.agpHeader.Controls.Add(Me.pbMaximize)
        Me.agpHeader.Controls.Add(Me.Label1)
        Me.agpHeader.Controls.Add(Me.PictureBox1)
        Me.agpHeader.Controls.Add(Me.pbClose)
        Me.agpHeader.CornerRadius = 10
        Me.agpHeader.Corners = BlueActivity.Controls.Corner.TopAll
        Me.agpHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.agpHeader.Gradient = True
        Me.agpHeader.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.agpHeader.GradientOffset = 0!
        Me.agpHeader.GradientSize = New System.Drawing.Size(0, 0)
        Me.agpHeader.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.agpHeader.Grayscale = False
        Me.agpHeader.Image = Nothing
        Me.agpHeader.ImageAlpha = 255
        Me.agpHeader.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.agpHeader.ImagePosition = BlueActivity.Controls.ImagePosition.MiddleCenter
        Me.agpHeader.ImageSize = New System.Drawing.Size(48, 48)
        Me.agpHeader.Location = New System.Drawing.Point(0, 0)
        Me.agpHeader.Name = "agpHeader"
        Me.agpHeader.Rounded = True
        Me.agpHeader.Size = New System.Drawing.Size(527, 20)
        Me.agpHeader.TabIndex = 4
        '
        'ColorWithAlpha11
        '
        Me.ColorWithAlpha11.Alpha = 255
        Me.ColorWithAlpha11.Color = System.Drawing.Color.White
        Me.ColorWithAlpha11.Parent = Me.agpHeader
        '
        'ColorWithAlpha7
        '
        Me.ColorWithAlpha7.Alpha = 255
        Me.ColorWithAlpha7.Color = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ColorWithAlpha7.Parent = Me.agpHeader
        '
        'ColorWithAlpha8
        '
        Me.ColorWithAlpha8.Alpha = 255
        Me.ColorWithAlpha8.Color = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.ColorWithAlpha8.Parent = Me.agpHeader
        '
        'pbMinimize
        '
        Me.pbMinimize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbMinimize.BackColor = System.Drawing.Color.Transparent
        Me.pbMinimize.Image = CType(resources.GetObject("pbMinimize.Image"), System.Drawing.Image)
        Me.pbMinimize.Location = New System.Drawing.Point(455, 3)
        Me.pbMinimize.Name = "pbMinimize"
        Me.pbMinimize.Size = New System.Drawing.Size(16, 16)
        Me.pbMinimize.TabIndex = 4
        Me.pbMinimize.TabStop = False
        '
        'pbMaximize
        '
        Me.pbMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbMaximize.BackColor = System.Drawing.Color.Transparent
        Me.pbMaximize.Image = CType(resources.GetObject("pbMaximize.Image"), System.Drawing.Image)
        Me.pbMaximize.Location = New System.Drawing.Point(477, 3)
        Me.pbMaximize.Name = "pbMaximize"
        Me.pbMaximize.Size = New System.Drawing.Size(16, 16)
        Me.pbMaximize.TabIndex = 3
        Me.pbMaximize.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(27, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Windows Live History Manager"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'pbClose
        '
        Me.pbClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbClose.BackColor = System.Drawing.Color.Transparent
        Me.pbClose.Image = CType(resources.GetObject("pbClose.Image"), System.Drawing.Image)
        Me.pbClose.Location = New System.Drawing.Point(499, 4)
        Me.pbClose.Name = "pbClose"
        Me.pbClose.Size = New System.Drawing.Size(16, 16)
        Me.pbClose.TabIndex = 2
        Me.pbClose.TabStop = False
        '
        'cmbAccounts
        '
        Me.cmbAccounts.FormattingEnabled = True
        Me.cmbAccounts.Location = New System.Drawing.Point(3, 61)
        Me.cmbAccounts.Name = "cmbAccounts"
        Me.cmbAccounts.Size = New System.Drawing.Size(340, 21)
        Me.cmbAccounts.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(1, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Accounts"
        '
        'AlphaGradientPanel1
        '
        Me.AlphaGradientPanel1.BackColor = System.Drawing.Color.Transparent
        Me.AlphaGradientPanel1.Border = False
        Me.AlphaGradientPanel1.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha9)
        Me.AlphaGradientPanel1.Colors.Add(Me.ColorWithAlpha10)
        Me.AlphaGradientPanel1.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.AlphaGradientPanel1.Controls.Add(Me.agpMenu)
        Me.AlphaGradientPanel1.Controls.Add(Me.PictureBox2)
        Me.AlphaGradientPanel1.Controls.Add(Me.dgvUsers)
        Me.AlphaGradientPanel1.Controls.Add(Me.Label2)
        Me.AlphaGradientPanel1.Controls.Add(Me.StatusStrip1)
        Me.AlphaGradientPanel1.Controls.Add(Me.cmbAccounts)
        Me.AlphaGradientPanel1.CornerRadius = 20
        Me.AlphaGradientPanel1.Corners = BlueActivity.Controls.Corner.TopAll Or BlueActivity.Controls.Corner.BottomAll
        Me.AlphaGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AlphaGradientPanel1.Gradient = True
        Me.AlphaGradientPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.AlphaGradientPanel1.GradientOffset = 1.0!
        Me.AlphaGradientPanel1.GradientSize = New System.Drawing.Size(0, 0)
        Me.AlphaGradientPanel1.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.AlphaGradientPanel1.Grayscale = False
        Me.AlphaGradientPanel1.Image = Nothing
        Me.AlphaGradientPanel1.ImageAlpha = 75
        Me.AlphaGradientPanel1.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.AlphaGradientPanel1.ImagePosition = BlueActivity.Controls.ImagePosition.MiddleCenter
        Me.AlphaGradientPanel1.ImageSize = New System.Drawing.Size(48, 48)
        Me.AlphaGradientPanel1.Location = New System.Drawing.Point(0, 20)
        Me.AlphaGradientPanel1.Name = "AlphaGradientPanel1"
        Me.AlphaGradientPanel1.Rounded = False
        Me.AlphaGradientPanel1.Size = New System.Drawing.Size(527, 434)
        Me.AlphaGradientPanel1.TabIndex = 7
        '
        'ColorWithAlpha9
        '
        Me.ColorWithAlpha9.Alpha = 255
        Me.ColorWithAlpha9.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.ColorWithAlpha9.Parent = Me.AlphaGradientPanel1
        '
        'ColorWithAlpha10
        '
        Me.ColorWithAlpha10.Alpha = 255
        Me.ColorWithAlpha10.Color = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ColorWithAlpha10.Parent = Me.AlphaGradientPanel1
        '
        'agpMenu
        '
        Me.agpMenu.BackColor = System.Drawing.Color.Transparent
        Me.agpMenu.Border = True
        Me.agpMenu.BorderColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.agpMenu.Colors.Add(Me.ColorWithAlpha13)
        Me.agpMenu.Colors.Add(Me.ColorWithAlpha12)
        Me.agpMenu.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.agpMenu.Controls.Add(Me.MenuStrip2)
        Me.agpMenu.CornerRadius = 20
        Me.agpMenu.Corners = BlueActivity.Controls.Corner.None
        Me.agpMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.agpMenu.Gradient = False
        Me.agpMenu.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.agpMenu.GradientOffset = 0!
        Me.agpMenu.GradientSize = New System.Drawing.Size(0, 0)
        Me.agpMenu.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.agpMenu.Grayscale = False
        Me.agpMenu.Image = Nothing
        Me.agpMenu.ImageAlpha = 75
        Me.agpMenu.ImagePadding = New System.Windows.Forms.Padding(0)
        Me.agpMenu.ImagePosition = BlueActivity.Controls.ImagePosition.MiddleCenter
        Me.agpMenu.ImageSize = New System.Drawing.Size(48, 48)
        Me.agpMenu.Location = New System.Drawing.Point(0, 0)
        Me.agpMenu.Name = "agpMenu"
        Me.agpMenu.Rounded = False
        Me.agpMenu.Size = New System.Drawing.Size(527, 21)
        Me.agpMenu.TabIndex = 9
        '
        'ColorWithAlpha13
        '
        Me.ColorWithAlpha13.Alpha = 255
        Me.ColorWithAlpha13.Color = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ColorWithAlpha13.Parent = Me.agpMenu
        '
        'ColorWithAlpha12
        '
        Me.ColorWithAlpha12.Alpha = 255
        Me.ColorWithAlpha12.Color = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.ColorWithAlpha12.Parent = Me.agpMenu
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem8})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Padding = New System.Windows.Forms.Padding(0)
        Me.MenuStrip2.Size = New System.Drawing.Size(527, 21)
        Me.MenuStrip2.TabIndex = 1
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.ToolStripMenuItem4})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(35, 21)
        Me.ToolStripMenuItem1.Text = "&File"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(100, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(103, 22)
        Me.ToolStripMenuItem4.Text = "&Exit"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(40, 21)
        Me.ToolStripMenuItem8.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = CType(resources.GetObject("PictureBox2.InitialImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(418, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(92, 106)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(527, 454)
        Me.Controls.Add(Me.AlphaGradientPanel1)
        Me.Controls.Add(Me.agpHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Windows Live History Manager"
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        CType(Me.dgvUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.agpHeader.ResumeLayout(False)
        Me.agpHeader.PerformLayout()
        CType(Me.pbMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMaximize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AlphaGradientPanel1.ResumeLayout(False)
        Me.AlphaGradientPanel1.PerformLayout()
        Me.agpMenu.ResumeLayout(False)
        Me.agpMenu.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvUsers As System.Windows.Forms.DataGridView
    Friend WithEvents cmbAccounts As System.Windows.Forms.ComboBox
    Friend WithEvents agpHeader As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents pbMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents pbMaximize As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbClose As System.Windows.Forms.PictureBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha3 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha4 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha5 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha6 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha7 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha8 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents AlphaGradientPanel1 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha9 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha10 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents Contact As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Putanja As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents History As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ColorWithAlpha11 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents agpMenu As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha13 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorWithAlpha12 As BlueActivity.Controls.ColorWithAlpha

End Class
