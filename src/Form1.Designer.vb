<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerticalLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HorizontalLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtHomePage = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelFavorite = New System.Windows.Forms.Panel
        Me.LinkLabelF3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabelF2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabelF1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabelAddFavorite = New System.Windows.Forms.LinkLabel
        Me.picDeleteF3 = New System.Windows.Forms.PictureBox
        Me.picDeleteF1 = New System.Windows.Forms.PictureBox
        Me.picDeleteF2 = New System.Windows.Forms.PictureBox
        Me.picHome = New System.Windows.Forms.PictureBox
        Me.picRefresh = New System.Windows.Forms.PictureBox
        Me.picBack = New System.Windows.Forms.PictureBox
        Me.picFavorite = New System.Windows.Forms.PictureBox
        Me.btnGo = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.CustomerizeSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelFavorite.SuspendLayout()
        CType(Me.picDeleteF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDeleteF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDeleteF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFavorite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(57, 96)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(217, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(57, 120)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(242, 238)
        Me.WebBrowser1.TabIndex = 2
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.QuitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(581, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerticalLayoutToolStripMenuItem, Me.HorizontalLayoutToolStripMenuItem, Me.CustomerizeSizeToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.SettingsToolStripMenuItem.Text = "Layout"
        '
        'VerticalLayoutToolStripMenuItem
        '
        Me.VerticalLayoutToolStripMenuItem.Name = "VerticalLayoutToolStripMenuItem"
        Me.VerticalLayoutToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.VerticalLayoutToolStripMenuItem.Text = "Vertical (Portrait) Layout"
        '
        'HorizontalLayoutToolStripMenuItem
        '
        Me.HorizontalLayoutToolStripMenuItem.Name = "HorizontalLayoutToolStripMenuItem"
        Me.HorizontalLayoutToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.HorizontalLayoutToolStripMenuItem.Text = "Horizontal (Landscape) Layout"
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.QuitToolStripMenuItem.Text = "Quit"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtHomePage)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(351, 462)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 95)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Browser Default"
        '
        'txtHomePage
        '
        Me.txtHomePage.Location = New System.Drawing.Point(6, 32)
        Me.txtHomePage.Multiline = True
        Me.txtHomePage.Name = "txtHomePage"
        Me.txtHomePage.Size = New System.Drawing.Size(202, 44)
        Me.txtHomePage.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Home Page:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FloralWhite
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(82, 152)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(458, 112)
        Me.Panel1.TabIndex = 14
        Me.Panel1.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(248, 45)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(133, 13)
        Me.LinkLabel2.TabIndex = 4
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "support@vendor.example"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(220, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "or"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnClose.Location = New System.Drawing.Point(185, 64)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(76, 45)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(138, 13)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "author@mail.example"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(401, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Thank you for using this browser.  If you have any comments, please contact me at" & _
            ":"
        '
        'PanelFavorite
        '
        Me.PanelFavorite.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelFavorite.Controls.Add(Me.picDeleteF3)
        Me.PanelFavorite.Controls.Add(Me.picDeleteF1)
        Me.PanelFavorite.Controls.Add(Me.picDeleteF2)
        Me.PanelFavorite.Controls.Add(Me.LinkLabelF3)
        Me.PanelFavorite.Controls.Add(Me.LinkLabelF2)
        Me.PanelFavorite.Controls.Add(Me.LinkLabelF1)
        Me.PanelFavorite.Controls.Add(Me.LinkLabelAddFavorite)
        Me.PanelFavorite.Location = New System.Drawing.Point(186, 270)
        Me.PanelFavorite.Name = "PanelFavorite"
        Me.PanelFavorite.Size = New System.Drawing.Size(180, 60)
        Me.PanelFavorite.TabIndex = 16
        '
        'LinkLabelF3
        '
        Me.LinkLabelF3.AutoSize = True
        Me.LinkLabelF3.Location = New System.Drawing.Point(4, 43)
        Me.LinkLabelF3.Name = "LinkLabelF3"
        Me.LinkLabelF3.Size = New System.Drawing.Size(65, 13)
        Me.LinkLabelF3.TabIndex = 3
        Me.LinkLabelF3.TabStop = True
        Me.LinkLabelF3.Tag = "3"
        Me.LinkLabelF3.Text = "LinkLabelF3"
        '
        'LinkLabelF2
        '
        Me.LinkLabelF2.AutoSize = True
        Me.LinkLabelF2.Location = New System.Drawing.Point(3, 30)
        Me.LinkLabelF2.Name = "LinkLabelF2"
        Me.LinkLabelF2.Size = New System.Drawing.Size(65, 13)
        Me.LinkLabelF2.TabIndex = 2
        Me.LinkLabelF2.TabStop = True
        Me.LinkLabelF2.Text = "LinkLabelF2"
        '
        'LinkLabelF1
        '
        Me.LinkLabelF1.AutoSize = True
        Me.LinkLabelF1.Location = New System.Drawing.Point(3, 17)
        Me.LinkLabelF1.Name = "LinkLabelF1"
        Me.LinkLabelF1.Size = New System.Drawing.Size(65, 13)
        Me.LinkLabelF1.TabIndex = 1
        Me.LinkLabelF1.TabStop = True
        Me.LinkLabelF1.Tag = "1"
        Me.LinkLabelF1.Text = "LinkLabelF1"
        '
        'LinkLabelAddFavorite
        '
        Me.LinkLabelAddFavorite.AutoSize = True
        Me.LinkLabelAddFavorite.LinkColor = System.Drawing.Color.Maroon
        Me.LinkLabelAddFavorite.Location = New System.Drawing.Point(95, 0)
        Me.LinkLabelAddFavorite.Name = "LinkLabelAddFavorite"
        Me.LinkLabelAddFavorite.Size = New System.Drawing.Size(84, 13)
        Me.LinkLabelAddFavorite.TabIndex = 0
        Me.LinkLabelAddFavorite.TabStop = True
        Me.LinkLabelAddFavorite.Text = "Add to Favorites"
        Me.LinkLabelAddFavorite.VisitedLinkColor = System.Drawing.Color.Maroon
        '
        'picDeleteF3
        '
        Me.picDeleteF3.Image = Global.PocketPCBrowser.My.Resources.Resources.minus1
        Me.picDeleteF3.Location = New System.Drawing.Point(165, 43)
        Me.picDeleteF3.Name = "picDeleteF3"
        Me.picDeleteF3.Size = New System.Drawing.Size(10, 10)
        Me.picDeleteF3.TabIndex = 0
        Me.picDeleteF3.TabStop = False
        '
        'picDeleteF1
        '
        Me.picDeleteF1.Image = Global.PocketPCBrowser.My.Resources.Resources.minus1
        Me.picDeleteF1.Location = New System.Drawing.Point(165, 18)
        Me.picDeleteF1.Name = "picDeleteF1"
        Me.picDeleteF1.Size = New System.Drawing.Size(10, 10)
        Me.picDeleteF1.TabIndex = 1
        Me.picDeleteF1.TabStop = False
        '
        'picDeleteF2
        '
        Me.picDeleteF2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picDeleteF2.Image = Global.PocketPCBrowser.My.Resources.Resources.minus1
        Me.picDeleteF2.Location = New System.Drawing.Point(165, 31)
        Me.picDeleteF2.Name = "picDeleteF2"
        Me.picDeleteF2.Size = New System.Drawing.Size(10, 10)
        Me.picDeleteF2.TabIndex = 11
        Me.picDeleteF2.TabStop = False
        Me.picDeleteF2.Tag = ""
        Me.ToolTip1.SetToolTip(Me.picDeleteF2, "Delete")
        '
        'picHome
        '
        Me.picHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picHome.Image = Global.PocketPCBrowser.My.Resources.Resources.Home
        Me.picHome.Location = New System.Drawing.Point(176, 365)
        Me.picHome.Name = "picHome"
        Me.picHome.Size = New System.Drawing.Size(20, 20)
        Me.picHome.TabIndex = 12
        Me.picHome.TabStop = False
        Me.picHome.Tag = "Home"
        Me.ToolTip1.SetToolTip(Me.picHome, "Home")
        '
        'picRefresh
        '
        Me.picRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRefresh.Image = Global.PocketPCBrowser.My.Resources.Resources.refresh
        Me.picRefresh.Location = New System.Drawing.Point(150, 365)
        Me.picRefresh.Name = "picRefresh"
        Me.picRefresh.Size = New System.Drawing.Size(20, 20)
        Me.picRefresh.TabIndex = 11
        Me.picRefresh.TabStop = False
        Me.picRefresh.Tag = "Refresh"
        Me.ToolTip1.SetToolTip(Me.picRefresh, "Refresh")
        '
        'picBack
        '
        Me.picBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBack.Image = Global.PocketPCBrowser.My.Resources.Resources.Back
        Me.picBack.Location = New System.Drawing.Point(124, 365)
        Me.picBack.Name = "picBack"
        Me.picBack.Size = New System.Drawing.Size(20, 20)
        Me.picBack.TabIndex = 10
        Me.picBack.TabStop = False
        Me.picBack.Tag = "Back"
        Me.ToolTip1.SetToolTip(Me.picBack, "Back")
        '
        'picFavorite
        '
        Me.picFavorite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picFavorite.Image = Global.PocketPCBrowser.My.Resources.Resources.Favorite
        Me.picFavorite.Location = New System.Drawing.Point(202, 365)
        Me.picFavorite.Name = "picFavorite"
        Me.picFavorite.Size = New System.Drawing.Size(20, 20)
        Me.picFavorite.TabIndex = 9
        Me.picFavorite.TabStop = False
        Me.picFavorite.Tag = "Favorite"
        Me.ToolTip1.SetToolTip(Me.picFavorite, "Favorite")
        '
        'btnGo
        '
        Me.btnGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGo.Image = Global.PocketPCBrowser.My.Resources.Resources.Go
        Me.btnGo.Location = New System.Drawing.Point(275, 95)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(20, 20)
        Me.btnGo.TabIndex = 7
        Me.btnGo.Tag = "Go"
        Me.ToolTip1.SetToolTip(Me.btnGo, "Go")
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PocketPCBrowser.My.Resources.Resources.PocketPC_v1
        Me.PictureBox1.Location = New System.Drawing.Point(12, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(333, 530)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'CustomerizeSizeToolStripMenuItem
        '
        Me.CustomerizeSizeToolStripMenuItem.Name = "CustomerizeSizeToolStripMenuItem"
        Me.CustomerizeSizeToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.CustomerizeSizeToolStripMenuItem.Text = "Customerize Size"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(581, 569)
        Me.Controls.Add(Me.PanelFavorite)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.picHome)
        Me.Controls.Add(Me.picRefresh)
        Me.Controls.Add(Me.picBack)
        Me.Controls.Add(Me.picFavorite)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Pocket PC Simulated Browser"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelFavorite.ResumeLayout(False)
        Me.PanelFavorite.PerformLayout()
        CType(Me.picDeleteF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDeleteF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDeleteF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFavorite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerticalLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HorizontalLayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents picFavorite As System.Windows.Forms.PictureBox
    Friend WithEvents picBack As System.Windows.Forms.PictureBox
    Friend WithEvents picRefresh As System.Windows.Forms.PictureBox
    Friend WithEvents picHome As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtHomePage As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PanelFavorite As System.Windows.Forms.Panel
    Friend WithEvents LinkLabelF3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelF2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelF1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelAddFavorite As System.Windows.Forms.LinkLabel
    Friend WithEvents picDeleteF2 As System.Windows.Forms.PictureBox
    Friend WithEvents picDeleteF3 As System.Windows.Forms.PictureBox
    Friend WithEvents picDeleteF1 As System.Windows.Forms.PictureBox
    Friend WithEvents CustomerizeSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
