''' <summary>
''' Hosts a web browser with a cover panel that is sized over the form on load and hidden once a
''' document finishes loading. Each navigation or reload runs nsload, which animates a progress bar
''' over a fixed time rather than following the browser's real progress. The menu strip is drawn
''' with a renderer that paints item backgrounds transparent.
''' </summary>
Public Class main

    Private Sub nsbrowser_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles nsbrowser.DocumentCompleted

        Panel1.Hide()

    End Sub

    Private Sub main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Panel1.Top = 24
        Panel1.Left = 0
        Panel1.Width = Width
        ' The height drops the same 24 pixels as the top offset, so the panel ends at the form's
        ' bottom edge.
        Panel1.Height = Height - 24
    End Sub

    Private Sub nsbrowser_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles nsbrowser.Navigating
        nsload()
    End Sub
    Public Async Sub nsload()

        nsprogress.Show()

        With nsprogress
            .Minimum = 0
            .Maximum = 100
            .Step = 5
        End With

        ' There are 21 steps (0, 5, …, 100) at 35 ms each, about 735 ms in all, and awaiting keeps
        ' the UI responsive.
        For x = 0 To 100 Step 5

            nsprogress.Value = x
            Await Threading.Tasks.Task.Delay(35)


        Next
        nsprogress.Hide()
    End Sub
    Private Sub nsbrowser_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs) Handles nsbrowser.ProgressChanged

    End Sub

    Private Sub ReloadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReloadToolStripMenuItem.Click
        nsbrowser.Refresh()
' Called directly so that a reload also shows the progress animation.
nsload()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub
    Public Class MyRenderer
        Inherits ToolStripProfessionalRenderer
        Protected Overrides Sub OnRenderMenuItemBackground(e As ToolStripItemRenderEventArgs)
            Dim bounds As New Rectangle(Point.Empty, e.Item.Size)
            ' Both branches give Transparent, so selected and unselected items are painted the
            ' same.
            Dim bkColor As Color = IIf(e.Item.Selected, Color.Transparent, Color.Transparent)
            Using brush As New SolidBrush(bkColor)
                e.Graphics.FillRectangle(brush, bounds)
            End Using
        End Sub
    End Class
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        MenuStrip1.Renderer = New MyRenderer()

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        nsbrowser.Url = New Uri("http://contoso-shop.example/shop")
    End Sub
End Class
