Public Class BrowserTests

    ' Pumps messages until the condition holds or ten seconds pass.
    Private Shared Sub PumpUntil(condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        While Not condition() AndAlso Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ' Shows the main form, waits for its first page, clicks the menu item and returns the
    ' addresses of the pages that start loading and of those that complete after the click.
    Private Shared Function PagesAfterClick(itemName As String) As String
        Using form As New ZennoLor.main()
            form.Show()
            PumpUntil(Function() Not form.Panel1.Visible)
            Dim started As New List(Of String), completed As New List(Of String)
            AddHandler form.nsbrowser.Navigating, Sub(s, e) started.Add(e.Url.ToString())
            AddHandler form.nsbrowser.DocumentCompleted, Sub(s, e) completed.Add(e.Url.ToString())
            form.MenuStrip1.Items(itemName).PerformClick()
            PumpUntil(Function() completed.Count > 0)
            Return String.Join(" ", started) & " | " & String.Join(" ", completed)
        End Using
    End Function

    <Fact>
    Public Sub PageLoadHidesLoadingPanelAndProgressBar()
        Using form As New ZennoLor.main()
            form.Show()
            PumpUntil(Function() Not form.Panel1.Visible AndAlso Not form.nsprogress.Visible)
            Assert.False(form.Panel1.Visible)
            Assert.False(form.nsprogress.Visible)
            ' A click hands the window back at once, while the bar still runs.
            form.MenuStrip1.Items("ReloadToolStripMenuItem").PerformClick()
            Assert.True(form.nsprogress.Visible)
            PumpUntil(Function() Not form.nsprogress.Visible)
            Assert.False(form.nsprogress.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub HomeNavigatesToShop()
        Assert.Equal("http://contoso-shop.example/shop | http://contoso-shop.example/shop", PagesAfterClick("ToolStripMenuItem1"))
    End Sub

    <Fact>
    Public Sub ReloadLoadsCurrentPageAgain()
        Assert.Equal("http://contoso-shop.example/shop/ | http://contoso-shop.example/shop/", PagesAfterClick("ReloadToolStripMenuItem"))
    End Sub
End Class
