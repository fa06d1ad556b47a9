''' <summary>
''' Tests the screen-size window opened from the main window's Layout menu: it starts at the main
''' window's current address, follows that window's home page box, lays out preset and custom sizes,
''' and loads pages with Go, Back and Refresh.
''' </summary>
Public Class Form2Tests
    Inherits UI

    ''' <summary>Opens the window as the user does: Layout > Customerize Size in the main window.</summary>
    Private Shared Function OpenForm2(ByVal f As Form1) As Form2
        f.CustomerizeSizeToolStripMenuItem.PerformClick()
        Application.DoEvents()
        ' Last picks the newest one, because a test may open a second window.
        Return Application.OpenForms.OfType(Of Form2)().Last()
    End Function

    <Fact>
    Public Sub OpensAtTheMainWindowsAddressAndGoesToItsHomePage()
        Dim f = StartForm1("127.0.0.1:8765/a.html")
        Dim f2 = OpenForm2(f)
        Assert.Equal("http://127.0.0.1:8765/a.html", f2.WebBrowser1.Url.ToString())

        f.ComboBox1.Text = "https://secure.example/page"
        f.btnGo.PerformClick()
        ' A window opened after Go starts at the new address.
        Assert.Equal("https://secure.example/page", OpenForm2(f).WebBrowser1.Url.ToString())

        f.txtHomePage.Text = "127.0.0.1:8765/home.html"
        ' Home reads the main window's home page box at click time, not when this window opened.
        Click(f2.picHome)
        Assert.Equal("http://127.0.0.1:8765/home.html", f2.WebBrowser1.Url.ToString())
    End Sub

    Private Shared Sub AssertScreen(ByVal f2 As Form2, ByVal width As Integer, ByVal height As Integer)
        Assert.Equal(width, f2.WebBrowser1.Width)
        ' The page area takes the full width, and the height left after the header, address box
        ' and footer.
        Assert.Equal(height - f2.PanelHeader.Height - f2.ComboBox1.Height - f2.PanelFooter.Height, f2.WebBrowser1.Height)
        Dim portrait = width <= height
        ' Portrait, square included, adds 20 to the width and 150 to the height: 240x320 gives
        ' 260x470, while landscape 480x240 gives 630x260.
        Assert.Equal(If(portrait, New Size(width + 20, height + 150), New Size(width + 150, height + 20)), f2.PictureBox1.Size)
        Assert.Equal(portrait, f2.picButton_h.Visible)
        Assert.Equal(Not portrait, f2.picButton_v.Visible)
    End Sub

    <Fact>
    Public Sub PresetsAndCustomSizesLayTheScreenOut()
        Dim f2 = OpenForm2(StartForm1())
        f2.cmbSelect.SelectedItem = "480x240"
        AssertScreen(f2, 480, 240)
        f2.cmbSelect.SelectedItem = "240x320"
        AssertScreen(f2, 240, 320)

        f2.cmbSelect.SelectedItem = "custom"
        Assert.True(f2.Panel1.Visible)
        f2.txtWidth.Text = "600"
        f2.txtHeight.Text = "200"
        ' 600 is outside 100 to 550, so a box opens and the layout stays put.
        Assert.Equal("Size out of range! Input number range is 100 to 550", Answering(Sub() f2.btnApply.PerformClick()))
        f2.txtWidth.Text = "abc"
        ' A non-number also opens a box, and the screen stays at the last size, 240x320.
        Assert.NotNull(Answering(Sub() f2.btnApply.PerformClick()))
        AssertScreen(f2, 240, 320)

        f2.txtWidth.Text = "300"
        f2.btnApply.PerformClick()
        AssertScreen(f2, 300, 200)
        f2.txtWidth.Text = "100"
        f2.txtHeight.Text = "550"
        ' The range ends themselves are accepted without any box, so Answering returns Nothing.
        Assert.Null(Answering(Sub() f2.btnApply.PerformClick()))
        AssertScreen(f2, 100, 550)
    End Sub

    <Fact>
    Public Sub GoBackAndRefreshLoadPages()
        Dim f2 = OpenForm2(StartForm1())
        Dim loads As New List(Of String)
        AddHandler f2.WebBrowser1.DocumentCompleted, Sub(sender, e) loads.Add(e.Url.ToString())
        f2.ComboBox1.Text = "first.example/"
        f2.btnGo.PerformClick()
        f2.ComboBox1.Text = "second.example/"
        f2.btnGo.PerformClick()
        Click(f2.picBack)
        Click(f2.picRefresh)
        ' Back after the two Go clicks loads first.example, and Refresh loads it again.
        Assert.Equal({"http://first.example/", "http://second.example/", "http://first.example/", "http://first.example/"}, loads)
    End Sub
End Class
