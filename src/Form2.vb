''' <summary>
''' Shows web pages in a WebBrowser laid out inside a framed view sized to a chosen width and
''' height. The constructor puts the starting URL in the address combo. Load lays out the view at
''' 240x320, fills the size list and opens that URL without error pop-ups. Size changes from the
''' preset list or the custom Apply button go through InitializeBrowser. Navigation from the Go
''' button, the Home picture and Load goes through Go, which also records each URL.
''' </summary>
Public Class Form2

    Sub New(ByVal url As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ComboBox1.Items.Add(url)
        ' Selecting the new item makes ComboBox1.Text equal the URL, which Load passes to Go.
        ComboBox1.SelectedIndex = 0
    End Sub

    Dim stack As New Stack(Of String)
    ''' <summary>
    ''' Starts empty, so the first non-empty URL given to Go is always pushed.
    ''' </summary>
    Dim lastUrl As String = ""

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Panel1.Visible = False
        InitializeBrowser(240, 320)
        ' Setting SelectedIndex to 0 inside raises cmbSelect's SelectedIndexChanged, so the
        ' 240x320 layout is applied a second time there.
        LoadSelectCombo()
        Go(ComboBox1.Text, False)

    End Sub

    Private Sub LoadSelectCombo()

        With cmbSelect
            .Items.Add("240x320")
            .Items.Add("160x240")
            .Items.Add("320x480")
            .Items.Add("320x240")
            .Items.Add("240x240")
            .Items.Add("480x240")
            .Items.Add("custom")
            .SelectedIndex = 0
        End With

    End Sub

    Private Sub InitializeBrowser(ByVal width As Integer, ByVal height As Integer)

        ' Margin unit: for 240x320 the frame is 260 by 470 and the header sits 10 right and 60
        ' down; for 320x240 it is 470 by 260, with the header 75 right and 10 down.
        Dim blankSpace = 10
        'portrait
        If width <= height Then
            PictureBox1.Width = width + blankSpace * 2
            PictureBox1.Height = height + blankSpace * 15
            ' Centres the frame only when it is narrower than the form; otherwise its Left stays
            ' unchanged.
            If PictureBox1.Width < Me.Width Then PictureBox1.Left = (Me.Width - PictureBox1.Width) / 2
            PanelHeader.Left = PictureBox1.Left + blankSpace
            PanelHeader.Top = PictureBox1.Top + blankSpace * 6
        Else ' landscape
            PictureBox1.Width = (width + blankSpace * 15)
            PictureBox1.Height = height + blankSpace * 2
            If PictureBox1.Width < Me.Width Then PictureBox1.Left = (Me.Width - PictureBox1.Width) / 2
            PanelHeader.Left = PictureBox1.Left + blankSpace * 15 / 2
            PanelHeader.Top = PictureBox1.Top + blankSpace
        End If

        PanelHeader.Width = width

        'header portion
        ComboBox1.Left = PanelHeader.Left
        ComboBox1.Top = PanelHeader.Top + PanelHeader.Height
        ComboBox1.Width = width - btnGo.Width
        btnGo.Top = ComboBox1.Top
        btnGo.Left = ComboBox1.Left + ComboBox1.Width

        'main body(website content)
        WebBrowser1.Width = width
        ' Header, address bar, browser and footer stack to exactly the requested height.
        WebBrowser1.Height = height - PanelHeader.Height - ComboBox1.Height - PanelFooter.Height

        WebBrowser1.Left = PanelHeader.Left
        WebBrowser1.Top = ComboBox1.Top + ComboBox1.Height

        'footer
        PanelFooter.Left = PanelHeader.Left
        PanelFooter.Width = width
        PanelFooter.Top = WebBrowser1.Top + WebBrowser1.Height

        'button(next)
        If width <= height Then
            ' portrait
            picButton_h.Visible = True
            picButton_h.Top = PanelFooter.Top + PanelFooter.Height + 10
            picButton_h.Left = PanelHeader.Left + ((width - picButton_h.Width) / 2)
            panelHole.Width = 3
            panelHole.Height = 25
            panelHole.Top = PictureBox1.Top + 20
            panelHole.Left = PanelHeader.Left + ((width - panelHole.Width) / 2)
            picEarPhone.Top = PictureBox1.Top + 25
            picEarPhone.Left = PanelHeader.Left + ((width - picEarPhone.Width) / 2)
            picButton_v.Visible = False
        Else
            ' landscape
            picButton_h.Visible = False
            picButton_v.Top = PanelHeader.Top + ((height - picButton_v.Height) / 2)
            picButton_v.Left = WebBrowser1.Left + WebBrowser1.Width + 10
            panelHole.Width = 25
            panelHole.Height = 3
            panelHole.Top = PanelHeader.Top + ((height - panelHole.Height) / 2)
            panelHole.Left = PictureBox1.Left + 20
            picEarPhone.Top = PanelHeader.Top + ((height - picEarPhone.Height) / 2)
            picEarPhone.Left = PictureBox1.Left + 25
            picButton_v.Visible = True
        End If

        ' Gives a 5-pixel border on every side of the frame.
        PanelBg.Width = PictureBox1.Width + 10
        PanelBg.Height = PictureBox1.Height + 10
        PanelBg.Left = PictureBox1.Left - 5
        PanelBg.Top = PictureBox1.Top - 5
        Invalidate()

    End Sub

    Private Sub cmbSelect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelect.SelectedIndexChanged

        Try
            Panel1.Visible = False
            Dim strValue As String = cmbSelect.SelectedItem.ToString()
            ' Custom only reveals the entry panel; the layout stays unchanged until Apply is
            ' clicked.
            If strValue = "custom" Then
                Panel1.Visible = True
                Return
            End If

            ' "480x240" splits into "480" and "240", which are converted to Integer. A failed
            ' conversion is caught below.
            Dim w As Integer = strValue.Split(New Char() {"x"c})(0)
            Dim h As Integer = strValue.Split(New Char() {"x"c})(1)

            InitializeBrowser(w, h)
        Catch ex As Exception
            MsgBox("Invalid Input", MsgBoxStyle.Exclamation)
        End Try


    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        Me.Cursor = Cursors.WaitCursor
        Go(ComboBox1.Text, True)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub picBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBack.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub picRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRefresh.Click
        WebBrowser1.Refresh()
    End Sub

    Private Sub picHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picHome.Click
        ' Going through Go records the home URL in the combo and stack like a typed one.
        Go(My.Forms.Form1.HomePage, True)
    End Sub

    Private Sub Go(ByVal strUrl As String, ByVal withErrorMessage As Boolean)

        Try
            ' Stores the text as entered, before any scheme is added, and skips entries already
            ' listed.
            If ComboBox1.Items.Contains(strUrl) = False Then
                ComboBox1.Items.Add(strUrl)
            End If
            ' Only consecutive repeats are skipped; revisiting an earlier URL pushes it again.
            If lastUrl <> strUrl Then
                lastUrl = strUrl
                stack.Push(strUrl)
            End If
            If strUrl.ToUpper.StartsWith("HTTP://") = False AndAlso strUrl.ToUpper.StartsWith("HTTPS://") = False Then
                strUrl = "http://" & strUrl
            End If
            WebBrowser1.Url = New Uri(strUrl)

        Catch ex As Exception
            ' Load passes False, so a bad starting URL fails without a message.
            If withErrorMessage Then MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click

        Try
            ' Non-numeric text throws on conversion and reaches the same message box as the range
            ' error.
            Dim w As Integer = txtWidth.Text
            Dim h As Integer = txtHeight.Text
            ' Both bounds are inclusive: 100 and 550 pass, 99 or 551 fail.
            If w < 100 OrElse w > 550 OrElse h < 100 OrElse h > 550 Then
                Throw New ApplicationException("Size out of range! Input number range is 100 to 550")
            End If
            InitializeBrowser(w, h)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try


    End Sub
End Class
