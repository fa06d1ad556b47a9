<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the forms as a user does: shown forms, clicks raised through the controls' own events,
''' and answers for the modal message and input boxes. Settings go to a folder of the test run.
''' </summary>
Public MustInherit Class UI
    Implements IDisposable

    Shared Sub New()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(IO.Path.GetTempPath(), "PocketPCBrowser.Tests-" & Guid.NewGuid().ToString("N")))
    End Sub

    Protected Sub New()
        Global.PocketPCBrowser.My.Settings.strHomePage = ""
        Global.PocketPCBrowser.My.Settings.FavoriteLinks = Nothing
        Global.PocketPCBrowser.My.Settings.FavoriteDisplays = Nothing
        Global.PocketPCBrowser.Module1.strHomeUrl = ""
    End Sub

    ''' <summary>Starts the main window as Module1.Main does.</summary>
    Protected Shared Function StartForm1(Optional ByVal homeUrl As String = "") As Form1
        Global.PocketPCBrowser.Module1.strHomeUrl = homeUrl
        Dim f = Global.PocketPCBrowser.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Quit, then Close on the thank-you panel.</summary>
    Protected Shared Sub Quit(ByVal f As Form1)
        f.QuitToolStripMenuItem.PerformClick()
        f.btnClose.PerformClick()
    End Sub

    Protected Shared Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Protected Shared Sub ClickLink(ByVal link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs an action and answers the modal box it opens: the text box gets answer and OK is
    ''' pressed, or Cancel where answer is Nothing. Returns the box's message, Nothing if none opened.
    ''' </summary>
    Protected Shared Function Answering(ByVal action As Action, Optional ByVal answer As String = "") As String
        Dim shown As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If box Is Nothing Then Return
                timer.Stop()
                Dim text = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                shown = If(text Is Nothing, box.Controls.OfType(Of Label)().First().Text, CStr(text.GetValue(box)))
                For Each field In box.Controls.OfType(Of TextBox)()
                    field.Text = answer
                Next
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = If(answer Is Nothing, "Cancel", "OK")).PerformClick()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return shown
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf f Is Form1 Then Quit(DirectCast(f, Form1)) Else f.Close()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub
End Class
