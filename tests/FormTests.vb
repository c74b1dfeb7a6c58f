<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    <Fact>
    Public Sub StartOpensMainFormWithMenuAndLoadingPanel()
        Dim items As String = Nothing, panelBounds As Rectangle, formSize As Size
        ' Runs each time the message loop started by Main goes idle; once the main form is visible
        ' it records its menu, panel and size, then closes it so Main returns.
        Dim onIdle As EventHandler =
            Sub()
                Dim form = TryCast(Application.OpenForms("main"), ZennoLor.main)
                If form Is Nothing OrElse Not form.Visible Then Return
                items = String.Join(",", form.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
                panelBounds = form.Panel1.Bounds
                formSize = form.Size
                form.Close()
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            ZennoLor.My.MyApplication.Main(New String() {})
        Finally
            ' Application.Idle is shared, so the handler is removed even if Main throws.
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.Equal("Home,Reload,About", items)
        ' For a form of 800 by 600, the panel is expected at (0, 24, 800, 576).
        Assert.Equal(New Rectangle(0, 24, formSize.Width, formSize.Height - 24), panelBounds)
    End Sub

    <Fact>
    Public Sub AboutMenuOpensDialogAndOkClosesIt()
        Using form As New ZennoLor.main()
            form.Show()
            Dim text As String = Nothing, closedByOk As Boolean
            ' Queued before the click; the asserts below read what it sets, so it must run before
            ' the click returns.
            form.BeginInvoke(New MethodInvoker(
                Sub()
                    Dim dialog = Application.OpenForms("About")
                    text = dialog.Controls("LabelInfo").Text
                    CType(dialog.Controls("OKButton"), Button).PerformClick()
                    ' Read right after the OK click, before the fallback Close below.
                    closedByOk = Not dialog.Visible
                    dialog.Close()
                End Sub))
            form.AboutToolStripMenuItem.PerformClick()
            Assert.Equal("Contoso Shop" & vbCrLf & "http://contoso-shop.example" & vbCrLf & "Sample Vendor", text)
            Assert.True(closedByOk)
        End Using
    End Sub
End Class
