<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.PanelFooter = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.PanelHeader = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbSelect = New System.Windows.Forms.ComboBox
        Me.panelHole = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.btnApply = New System.Windows.Forms.Button
        Me.PanelBg = New System.Windows.Forms.Panel
        Me.picEarPhone = New System.Windows.Forms.PictureBox
        Me.picButton_v = New System.Windows.Forms.PictureBox
        Me.picButton_h = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.picHome = New System.Windows.Forms.PictureBox
        Me.picRefresh = New System.Windows.Forms.PictureBox
        Me.picBack = New System.Windows.Forms.PictureBox
        Me.btnGo = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PanelFooter.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picEarPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picButton_v, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picButton_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(145, 78)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(224, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'PanelFooter
        '
        Me.PanelFooter.BackColor = System.Drawing.Color.Silver
        Me.PanelFooter.Controls.Add(Me.picHome)
        Me.PanelFooter.Controls.Add(Me.picRefresh)
        Me.PanelFooter.Controls.Add(Me.picBack)
        Me.PanelFooter.Controls.Add(Me.Label1)
        Me.PanelFooter.Location = New System.Drawing.Point(139, 340)
        Me.PanelFooter.Name = "PanelFooter"
        Me.PanelFooter.Size = New System.Drawing.Size(200, 24)
        Me.PanelFooter.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "View Tools"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(145, 93)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(250, 250)
        Me.WebBrowser1.TabIndex = 10
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.DarkBlue
        Me.PanelHeader.Controls.Add(Me.PictureBox2)
        Me.PanelHeader.Controls.Add(Me.Label2)
        Me.PanelHeader.ForeColor = System.Drawing.Color.White
        Me.PanelHeader.Location = New System.Drawing.Point(368, 349)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(190, 23)
        Me.PanelHeader.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Internet Explorer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Pixel Resolution:"
        '
        'cmbSelect
        '
        Me.cmbSelect.FormattingEnabled = True
        Me.cmbSelect.Location = New System.Drawing.Point(91, 0)
        Me.cmbSelect.Name = "cmbSelect"
        Me.cmbSelect.Size = New System.Drawing.Size(121, 21)
        Me.cmbSelect.TabIndex = 13
        '
        'panelHole
        '
        Me.panelHole.BackColor = System.Drawing.Color.DimGray
        Me.panelHole.Location = New System.Drawing.Point(684, 77)
        Me.panelHole.Name = "panelHole"
        Me.panelHole.Size = New System.Drawing.Size(10, 22)
        Me.panelHole.TabIndex = 15
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnApply)
        Me.Panel1.Controls.Add(Me.txtHeight)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtWidth)
        Me.Panel1.Location = New System.Drawing.Point(217, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(280, 21)
        Me.Panel1.TabIndex = 17
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(4, -2)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(42, 20)
        Me.txtWidth.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(52, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "x"
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(70, -2)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(42, 20)
        Me.txtHeight.TabIndex = 2
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(119, -5)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(52, 23)
        Me.btnApply.TabIndex = 3
        Me.btnApply.Text = "apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'PanelBg
        '
        Me.PanelBg.BackColor = System.Drawing.Color.Gray
        Me.PanelBg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelBg.Location = New System.Drawing.Point(521, 62)
        Me.PanelBg.Name = "PanelBg"
        Me.PanelBg.Size = New System.Drawing.Size(200, 100)
        Me.PanelBg.TabIndex = 19
        '
        'picEarPhone
        '
        Me.picEarPhone.BackColor = System.Drawing.Color.Black
        Me.picEarPhone.Image = Global.PocketPCBrowser.My.Resources.Resources.circle_button
        Me.picEarPhone.Location = New System.Drawing.Point(593, 139)
        Me.picEarPhone.Name = "picEarPhone"
        Me.picEarPhone.Size = New System.Drawing.Size(14, 15)
        Me.picEarPhone.TabIndex = 18
        Me.picEarPhone.TabStop = False
        '
        'picButton_v
        '
        Me.picButton_v.Image = Global.PocketPCBrowser.My.Resources.Resources.button_v
        Me.picButton_v.Location = New System.Drawing.Point(447, 163)
        Me.picButton_v.Name = "picButton_v"
        Me.picButton_v.Size = New System.Drawing.Size(50, 84)
        Me.picButton_v.TabIndex = 16
        Me.picButton_v.TabStop = False
        '
        'picButton_h
        '
        Me.picButton_h.Image = Global.PocketPCBrowser.My.Resources.Resources.button_h
        Me.picButton_h.Location = New System.Drawing.Point(563, 208)
        Me.picButton_h.Name = "picButton_h"
        Me.picButton_h.Size = New System.Drawing.Size(85, 50)
        Me.picButton_h.TabIndex = 14
        Me.picButton_h.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.PocketPCBrowser.My.Resources.Resources.MS
        Me.PictureBox2.Location = New System.Drawing.Point(3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(19, 20)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'picHome
        '
        Me.picHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picHome.Image = Global.PocketPCBrowser.My.Resources.Resources.Home
        Me.picHome.Location = New System.Drawing.Point(130, 1)
        Me.picHome.Name = "picHome"
        Me.picHome.Size = New System.Drawing.Size(20, 20)
        Me.picHome.TabIndex = 13
        Me.picHome.TabStop = False
        Me.picHome.Tag = "Home"
        '
        'picRefresh
        '
        Me.picRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRefresh.Image = Global.PocketPCBrowser.My.Resources.Resources.refresh
        Me.picRefresh.Location = New System.Drawing.Point(104, 1)
        Me.picRefresh.Name = "picRefresh"
        Me.picRefresh.Size = New System.Drawing.Size(20, 20)
        Me.picRefresh.TabIndex = 12
        Me.picRefresh.TabStop = False
        Me.picRefresh.Tag = "Refresh"
        '
        'picBack
        '
        Me.picBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picBack.Image = Global.PocketPCBrowser.My.Resources.Resources.Back
        Me.picBack.Location = New System.Drawing.Point(78, 1)
        Me.picBack.Name = "picBack"
        Me.picBack.Size = New System.Drawing.Size(20, 20)
        Me.picBack.TabIndex = 11
        Me.picBack.TabStop = False
        Me.picBack.Tag = "Back"
        '
        'btnGo
        '
        Me.btnGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGo.Image = Global.PocketPCBrowser.My.Resources.Resources.Go
        Me.btnGo.Location = New System.Drawing.Point(368, 77)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(20, 20)
        Me.btnGo.TabIndex = 8
        Me.btnGo.Tag = "Go"
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Black
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(5, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(325, 231)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 629)
        Me.Controls.Add(Me.picEarPhone)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.picButton_v)
        Me.Controls.Add(Me.panelHole)
        Me.Controls.Add(Me.picButton_h)
        Me.Controls.Add(Me.cmbSelect)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PanelHeader)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.PanelFooter)
        Me.Controls.Add(Me.btnGo)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PanelBg)
        Me.Name = "Form2"
        Me.Text = "Resizable PDA Simulated Browser"
        Me.PanelFooter.ResumeLayout(False)
        Me.PanelFooter.PerformLayout()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picEarPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picButton_v, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picButton_h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents PanelFooter As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents picBack As System.Windows.Forms.PictureBox
    Friend WithEvents picRefresh As System.Windows.Forms.PictureBox
    Friend WithEvents picHome As System.Windows.Forms.PictureBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbSelect As System.Windows.Forms.ComboBox
    Friend WithEvents picButton_h As System.Windows.Forms.PictureBox
    Friend WithEvents panelHole As System.Windows.Forms.Panel
    Friend WithEvents picButton_v As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents picEarPhone As System.Windows.Forms.PictureBox
    Friend WithEvents PanelBg As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
