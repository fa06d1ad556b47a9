''' <summary>
''' Exercises the main window end to end: each test starts Form1 through StartForm1, acts by
''' clicking controls or answering the modal boxes those clicks open, then checks control text,
''' layout numbers and saved settings. The base class clears the settings before each test and quits
''' every open window after it, so a test that starts Form1 twice must Quit the first window itself.
''' </summary>
Public Class Form1Tests
    Inherits UI

    <Fact>
    Public Sub StartShowsSavedHomePageUnlessAnAddressIsGiven()
        Global.PocketPCBrowser.My.Settings.strHomePage = "saved.example/home"
        Dim f = StartForm1()
        Assert.Equal("Pocket PC Simulated Browser", f.Text)
        Assert.Equal("saved.example/home", f.txtHomePage.Text)
        Assert.Equal("http://saved.example/home", f.ComboBox1.Text)

        ' Quit disposes the window, so the next StartForm1 gets a fresh default instance that
        ' reads the new start address.
        Quit(f)
        ' The quotes mimic a command-line argument; they are gone from the address box, and the
        ' saved home page is left as it was.
        Dim given = StartForm1("""given.example/page""")
        Assert.Equal("http://given.example/page", given.ComboBox1.Text)
        Assert.Equal("saved.example/home", given.txtHomePage.Text)
    End Sub

    <Fact>
    Public Sub GoLoadsTheAddressAndListsItOnce()
        Dim f = StartForm1()
        For i = 1 To 2
            f.ComboBox1.Text = "127.0.0.1:8765/a.html"
            f.btnGo.PerformClick()
            Assert.Equal("http://127.0.0.1:8765/a.html", f.ComboBox1.Text)
        Next
        Assert.Equal(1, f.ComboBox1.Items.Cast(Of String)().Count(Function(item) item = "127.0.0.1:8765/a.html"))

        f.ComboBox1.Text = "https://secure.example/"
        f.btnGo.PerformClick()
        Assert.Equal("https://secure.example/", f.WebBrowser1.Url.ToString())

        ' An empty address opens a box naming an invalid URI; Answering presses OK and the page
        ' does not change.
        f.ComboBox1.Text = ""
        Assert.Contains("Invalid URI", Answering(Sub() f.btnGo.PerformClick()))
        Assert.Equal("https://secure.example/", f.WebBrowser1.Url.ToString())
    End Sub

    <Fact>
    Public Sub BackRefreshHomeAndFavoritesLoadPages()
        Dim f = StartForm1()
        Dim loads As New List(Of String)
        AddHandler f.WebBrowser1.DocumentCompleted, Sub(sender, e) loads.Add(e.Url.ToString())
        f.ComboBox1.Text = "first.example/"
        ' Saved as favourite First while the address box holds first.example/, for the favourite
        ' link clicked at the end.
        Answering(Sub() ClickLink(f.LinkLabelAddFavorite), "First")
        f.btnGo.PerformClick()
        f.ComboBox1.Text = "second.example/"
        f.btnGo.PerformClick()

        Click(f.picBack)
        Assert.Equal("http://first.example/", f.ComboBox1.Text)
        Click(f.picRefresh)
        ' Skip the two Go loads: Back and Refresh each load first.example once more.
        Assert.Equal({"http://first.example/", "http://first.example/"}, loads.Skip(2))

        f.txtHomePage.Text = "home.example/"
        Click(f.picHome)
        Assert.Equal("http://home.example/", f.ComboBox1.Text)
        Click(f.picFavorite)
        ClickLink(f.LinkLabelF1)
        Assert.Equal("http://first.example/", f.ComboBox1.Text)
        Assert.False(f.PanelFavorite.Visible)
    End Sub

    <Fact>
    Public Sub FavoritesAreAddedListedAndDeleted()
        Dim f = StartForm1()
        Click(f.picFavorite)
        Assert.True(f.PanelFavorite.Visible)
        ' With no favourites the panel sits 12 below the Fx, Fy anchor at height 22; each
        ' favourite adds 12 to the height and lifts the top by 12, so three give 58 at Fy - 24.
        Assert.Equal(New Point(f.Fx, f.Fy + 12), f.PanelFavorite.Location)
        Assert.Equal(22, f.PanelFavorite.Height)

        ' A Nothing answer presses Cancel; the returned text is the prompt of the input box.
        Assert.Equal("Add Favorite Display Name", Answering(Sub() ClickLink(f.LinkLabelAddFavorite), Nothing))
        Answering(Sub() ClickLink(f.LinkLabelAddFavorite), "")
        Assert.Equal(22, f.PanelFavorite.Height)
        Assert.False(f.picDeleteF1.Visible)

        ' Only three favourite slots are shown, so the fourth name appears in none of them.
        For Each name In {"One", "Two", "Three", "Four"}
            f.ComboBox1.Text = name.ToLower() & ".example"
            Answering(Sub() ClickLink(f.LinkLabelAddFavorite), name)
        Next
        Assert.Equal({"One", "Two", "Three"}, {f.LinkLabelF1.Text, f.LinkLabelF2.Text, f.LinkLabelF3.Text})
        Assert.Equal(New Point(f.Fx, f.Fy - 24), f.PanelFavorite.Location)
        Assert.Equal(58, f.PanelFavorite.Height)

        ' Deleting the first favourite moves the others up one slot, blanks the third and hides
        ' its delete icon.
        Click(f.picDeleteF1)
        Assert.Equal({"Two", "Three", ""}, {f.LinkLabelF1.Text, f.LinkLabelF2.Text, f.LinkLabelF3.Text})
        Assert.False(f.picDeleteF3.Visible)
        Assert.Equal(New Point(f.Fx, f.Fy - 12), f.PanelFavorite.Location)
        Assert.Equal(46, f.PanelFavorite.Height)
    End Sub

    <Fact>
    Public Sub LayoutsMoveTheScreenAndTheFavoritesAnchor()
        Dim f = StartForm1()
        f.HorizontalLayoutToolStripMenuItem.PerformClick()
        Assert.Equal(New Rectangle(176, 121, 319, 164), f.WebBrowser1.Bounds)
        Assert.Equal(New Point(176, 98), f.ComboBox1.Location)
        Assert.Equal(New Point(186, 252), New Point(f.Fx, f.Fy))
        Assert.Equal(New Size(528, 334), f.PictureBox1.Size)

        f.VerticalLayoutToolStripMenuItem.PerformClick()
        Assert.Equal(New Rectangle(57, 120, 242, 238), f.WebBrowser1.Bounds)
        Assert.Equal(New Point(57, 96), f.ComboBox1.Location)
        Assert.Equal(New Point(57, 328), New Point(f.Fx, f.Fy))
        Assert.Equal(New Size(333, 530), f.PictureBox1.Size)
    End Sub

    <Fact>
    Public Sub CloseAsksOnceThenSavesHomePageAndFavorites()
        Dim f = StartForm1()
        f.txtHomePage.Text = "home.example"
        f.ComboBox1.Text = "fav.example/page"
        Answering(Sub() ClickLink(f.LinkLabelAddFavorite), "Fav")

        ' Quit only shows the closing panel; the window is disposed by its Close button.
        f.QuitToolStripMenuItem.PerformClick()
        Assert.False(f.IsDisposed)
        Assert.True(f.Panel1.Visible)
        f.btnClose.PerformClick()
        Assert.True(f.IsDisposed)

        ' Reload rereads the stored settings, so the checks below show the values were written
        ' out, not just held in memory.
        Global.PocketPCBrowser.My.Settings.Reload()
        Dim again = StartForm1()
        Assert.Equal("home.example", again.txtHomePage.Text)
        Assert.Equal("fav.example/page", Global.PocketPCBrowser.My.Settings.FavoriteLinks(0))
        Click(again.picFavorite)
        Assert.Equal("Fav", again.LinkLabelF1.Text)
    End Sub
End Class
