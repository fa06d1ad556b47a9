Public Class Form1
    ''' <summary>
    ''' History of addresses passed to Go. An address is pushed only when it differs from the
    ''' previous one, so repeated Go calls on one address add a single entry.
    ''' </summary>
    Dim stack As Generic.Stack(Of String) = _
        New Generic.Stack(Of String)
    Dim lastUrl As String = ""
    Dim confirmClosed As Boolean = False
    Dim FavoriteLinksCollection As New System.Collections.Specialized.StringCollection()
    Dim favoriteDisplayCollection As New System.Collections.Specialized.StringCollection()
    ''' <summary>
    ''' Anchor for the favorites panel in the current layout. V_Layout and H_Layout reset it, and
    ''' BuildFavoritePanel measures from it.
    ''' </summary>
    Friend Fx As Integer = 57
    Friend Fy As Integer = 328

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadSettings()

        ' The saved home page is applied first. A non-empty strHomeUrl then overrides it, with any
        ' double quotes stripped.
        ComboBox1.Text = My.Settings.strHomePage

        If Not strHomeUrl = "" Then
            ComboBox1.Text = strHomeUrl.Replace("""", "")

        End If


        If Not ComboBox1.Text = "" Then

            Go(ComboBox1.Text)

        End If


    End Sub


    Private Sub VerticalLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerticalLayoutToolStripMenuItem.Click

        V_Layout()

    End Sub

    Private Sub HorizontalLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HorizontalLayoutToolStripMenuItem.Click

        H_Layout()

    End Sub

    Private Sub QuitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitToolStripMenuItem.Click
        Me.Close()


    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        ' Setting WebBrowser1.Url only starts navigation, so the wait cursor covers Go and not the
        ' page load.
        Me.Cursor = Cursors.WaitCursor
        Go(ComboBox1.Text)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub picBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picBack.Click
        ' Uses the control's own history, not the stack kept by Go.
        WebBrowser1.GoBack()

    End Sub

    Private Sub picRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRefresh.Click
        WebBrowser1.Refresh()

    End Sub

    Private Sub picHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picHome.Click
        ' Goes to the text box contents, so an unsaved edit to the home page takes effect at once.
        Go(txtHomePage.Text)

    End Sub

    Private Sub picFavorite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picFavorite.Click
        BuildFavoritePanel()

    End Sub

    Private Sub btnSaveDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveSettings()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        confirmClosed = True
        Me.Close()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ComboBox1.Text = WebBrowser1.Url.ToString
    End Sub

    Private Sub Go(ByVal strUrl As String)
        Try

            If Not ComboBox1.Items.Contains(strUrl) Then
                ComboBox1.Items.Add(strUrl)
            End If
            If lastUrl <> strUrl Then
                lastUrl = strUrl
                stack.Push(strUrl) 'Push for back button
            End If

            If Not strUrl.ToUpper.StartsWith("HTTP://") AndAlso Not strUrl.ToUpper.StartsWith("HTTPS://") Then
                strUrl = "http://" & strUrl
            End If

            WebBrowser1.Url = New System.Uri(strUrl)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Back()
        If stack.Count > 0 Then
            lastUrl = stack.Pop
            If stack.Count > 0 Then
                lastUrl = stack.Pop 'Pop again because back one is pushed during calling of go
            End If
            ComboBox1.Text = lastUrl
            Go(lastUrl)
        End If
    End Sub

    Private Sub LoadSettings()
        Me.txtHomePage.Text = My.Settings.strHomePage

        ' The two favorite lists are index-paired, so both are loaded together and neither is
        ' loaded when FavoriteLinks is missing.
        If Not My.Settings.FavoriteLinks Is Nothing Then
            FavoriteLinksCollection = My.Settings.FavoriteLinks
            favoriteDisplayCollection = My.Settings.FavoriteDisplays
        End If

    End Sub

    Private Sub SaveSettings()
        My.Settings.strHomePage = Me.txtHomePage.Text
        My.Settings.FavoriteLinks = FavoriteLinksCollection
        My.Settings.FavoriteDisplays = favoriteDisplayCollection
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' The first close attempt, including Quit, only shows the thank-you panel and is cancelled.
    ''' Only btnClose sets confirmClosed, which lets the next close go through.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Panel1.Visible = True
        If confirmClosed = True Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Settings, including the home page text and favorites, are saved on every close that
    ''' completes.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        SaveSettings()

    End Sub

    ''' <summary>
    ''' Focus moving to the browser, the address box or Go hides the favorites panel.
    ''' </summary>
    Private Sub WebBrowser1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebBrowser1.GotFocus, ComboBox1.GotFocus, btnGo.GotFocus
        PanelFavorite.Visible = False
    End Sub

    'Favorite
    Private Sub BuildFavoritePanel()

        Dim TotalFavoriteCount As Integer = favoriteDisplayCollection.Count

        ' The top moves up 12 px for each favorite beyond the first, and the height grows by 12 px
        ' per favorite, so the bottom stays at Fy + 34. In portrait (Fy = 328), three favorites
        ' give top 304 and height 58. No favorites give top 340 and height 22. Both end at 362.
        PanelFavorite.Location = New Point(Me.Fx, Me.Fy - (TotalFavoriteCount - 1) * 12)
        PanelFavorite.Height = 22 + 12 * TotalFavoriteCount

        ' All three slots are cleared first so that a removed favorite's label and delete icon do
        ' not linger.
        For i As Integer = 1 To 3
            LinkLabelF(i, "")

        Next


        ' Counts above 3 reach LinkLabelF with a slot number no Case matches, and those entries
        ' are not shown.
        For i As Integer = 1 To TotalFavoriteCount
            LinkLabelF(i, favoriteDisplayCollection.Item(i - 1))

        Next

        PanelFavorite.Visible = True


    End Sub


    Private Sub LinkLabelAddFavorite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelAddFavorite.LinkClicked
        Dim displayName As String = ""
        displayName = InputBox("Add Favorite Display Name")


        ' InputBox returns "" on Cancel, so nothing is added.
        If Not displayName = "" Then
            If favoriteDisplayCollection.Count < 3 Then
                ' Display name and link are added together to keep the indices paired. The link is
                ' the address box text, not WebBrowser1.Url.
                favoriteDisplayCollection.Add(displayName)
                FavoriteLinksCollection.Add(ComboBox1.Text)
                Dim TotalCount = favoriteDisplayCollection.Count
                LinkLabelF(TotalCount, favoriteDisplayCollection.Item(TotalCount - 1))
            End If
        End If
        BuildFavoritePanel()
    End Sub

    ''' <summary>
    ''' Fills favorite slot 1 to 3. Empty text also hides that slot's delete icon. Other slot
    ''' numbers change nothing.
    ''' </summary>
    Private Sub LinkLabelF(ByVal item As Integer, ByVal Text As String)
        Select Case item
            Case 1
                LinkLabelF1.Text = Text
                If Text = "" Then
                    picDeleteF1.Visible = False
                Else
                    picDeleteF1.Visible = True
                End If
            Case 2
                LinkLabelF2.Text = Text
                If Text = "" Then
                    picDeleteF2.Visible = False
                Else
                    picDeleteF2.Visible = True
                End If

            Case 3
                LinkLabelF3.Text = Text
                If Text = "" Then
                    picDeleteF3.Visible = False
                Else
                    picDeleteF3.Visible = True
                End If

        End Select


    End Sub

    Private Sub LinkLabelF1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelF1.LinkClicked
        Go(FavoriteLinksCollection.Item(0))
        PanelFavorite.Visible = False
    End Sub
    Private Sub LinkLabelF2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelF2.LinkClicked
        Go(FavoriteLinksCollection.Item(1))
        PanelFavorite.Visible = False
    End Sub
    Private Sub LinkLabelF3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelF3.LinkClicked
        Go(FavoriteLinksCollection.Item(2))
        PanelFavorite.Visible = False
    End Sub

    Private Sub picDeleteF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDeleteF1.Click
        RemoveFavorite(0)

    End Sub
    Private Sub picDeleteF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDeleteF2.Click
        RemoveFavorite(1)

    End Sub
    Private Sub picDeleteF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picDeleteF3.Click
        RemoveFavorite(2)

    End Sub

    ''' <summary>
    ''' Removing from both lists at the same index keeps them paired. The rebuild shifts later
    ''' favorites up one slot.
    ''' </summary>
    Private Sub RemoveFavorite(ByVal index As Integer)
        favoriteDisplayCollection.RemoveAt(index)
        FavoriteLinksCollection.RemoveAt(index)
        BuildFavoritePanel()

    End Sub

    Private Sub CustomerizeSizeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerizeSizeToolStripMenuItem.Click
        ' Form2 receives the current address text and opens without blocking this form.
        Dim f2 As New Form2(Me.ComboBox1.Text)
        f2.Show()
    End Sub

    ''' <summary>
    ''' Applies the portrait positions, which match the designer's initial values. Fx and Fy are set
    ''' before the panel is placed. The panel is hidden because its size belongs to the last
    ''' BuildFavoritePanel call.
    ''' </summary>
    Private Sub V_Layout()

        Fx = 57
        Fy = 328


        Me.PanelFavorite.Location = New Point(Fx, Fy)
        Me.PanelFavorite.Visible = False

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

        Me.PictureBox1.Image = Global.PocketPCBrowser.My.Resources.Resources.PocketPC_v1
        Me.PictureBox1.Location = New System.Drawing.Point(12, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(333, 530)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False

        Me.btnGo.Image = Global.PocketPCBrowser.My.Resources.Resources.Go
        Me.btnGo.Location = New System.Drawing.Point(275, 95)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(20, 20)
        Me.btnGo.TabIndex = 7
        Me.btnGo.UseVisualStyleBackColor = True

        Me.picFavorite.Image = Global.PocketPCBrowser.My.Resources.Resources.Favorite
        Me.picFavorite.Location = New System.Drawing.Point(202, 365)
        Me.picFavorite.Name = "picFavorite"
        Me.picFavorite.Size = New System.Drawing.Size(20, 20)
        Me.picFavorite.TabIndex = 9
        Me.picFavorite.TabStop = False

        Me.picBack.Image = Global.PocketPCBrowser.My.Resources.Resources.Back
        Me.picBack.Location = New System.Drawing.Point(124, 365)
        Me.picBack.Name = "picBack"
        Me.picBack.Size = New System.Drawing.Size(20, 20)
        Me.picBack.TabIndex = 10
        Me.picBack.TabStop = False

        Me.picRefresh.Image = Global.PocketPCBrowser.My.Resources.Resources.refresh
        Me.picRefresh.Location = New System.Drawing.Point(150, 365)
        Me.picRefresh.Name = "picRefresh"
        Me.picRefresh.Size = New System.Drawing.Size(20, 20)
        Me.picRefresh.TabIndex = 11
        Me.picRefresh.TabStop = False

        Me.picHome.Image = Global.PocketPCBrowser.My.Resources.Resources.Home
        Me.picHome.Location = New System.Drawing.Point(176, 365)
        Me.picHome.Name = "picHome"
        Me.picHome.Size = New System.Drawing.Size(20, 20)
        Me.picHome.TabIndex = 12
        Me.picHome.TabStop = False

    End Sub

    ''' <summary>
    ''' Landscape counterpart of V_Layout. It uses the same controls with a wider browser and the
    ''' landscape device image.
    ''' </summary>
    Private Sub H_Layout()

        Fx = 186
        Fy = 252

        Me.PanelFavorite.Location = New Point(Fx, Fy)
        Me.PanelFavorite.Visible = False

        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(176, 98)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(302, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(176, 121)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(319, 164)
        Me.WebBrowser1.TabIndex = 2


        Me.PictureBox1.Image = Global.PocketPCBrowser.My.Resources.Resources.PocketPC_h
        Me.PictureBox1.Location = New System.Drawing.Point(12, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(528, 334)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False

        Me.btnGo.Image = Global.PocketPCBrowser.My.Resources.Resources.Go
        Me.btnGo.Location = New System.Drawing.Point(475, 97)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(20, 20)
        Me.btnGo.TabIndex = 7
        Me.btnGo.UseVisualStyleBackColor = True

        Me.picFavorite.Image = Global.PocketPCBrowser.My.Resources.Resources.Favorite
        Me.picFavorite.Location = New System.Drawing.Point(327, 289)
        Me.picFavorite.Name = "picFavorite"
        Me.picFavorite.Size = New System.Drawing.Size(20, 20)
        Me.picFavorite.TabIndex = 9
        Me.picFavorite.TabStop = False

        Me.picBack.Image = Global.PocketPCBrowser.My.Resources.Resources.Back
        Me.picBack.Location = New System.Drawing.Point(249, 289)
        Me.picBack.Name = "picBack"
        Me.picBack.Size = New System.Drawing.Size(20, 20)
        Me.picBack.TabIndex = 10
        Me.picBack.TabStop = False

        Me.picRefresh.Image = Global.PocketPCBrowser.My.Resources.Resources.refresh
        Me.picRefresh.Location = New System.Drawing.Point(275, 289)
        Me.picRefresh.Name = "picRefresh"
        Me.picRefresh.Size = New System.Drawing.Size(20, 20)
        Me.picRefresh.TabIndex = 11
        Me.picRefresh.TabStop = False

        Me.picHome.Image = Global.PocketPCBrowser.My.Resources.Resources.Home
        Me.picHome.Location = New System.Drawing.Point(301, 289)
        Me.picHome.Name = "picHome"
        Me.picHome.Size = New System.Drawing.Size(20, 20)
        Me.picHome.TabIndex = 12
        Me.picHome.TabStop = False
    End Sub

    ''' <summary>
    ''' Returns the text box contents, which may not be saved yet.
    ''' </summary>
    Public ReadOnly Property HomePage() As String
        Get
            Return txtHomePage.Text
        End Get
    End Property
End Class
