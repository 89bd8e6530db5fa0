''' <summary>
''' Builds the application's main window the way startup does, via reflection, then checks its six
''' top-level menus, its 24 toolbar buttons, their images and that it has its own icon.
''' </summary>
Public Class VSMainTests

    <Fact>
    Public Sub StartOpensMainWindowWithItsMenusToolbarImagesAndIcon()
        Dim start = GetType(WindowsApplication1.VSMain).Assembly.GetType("WindowsApplication1.My.MyApplication")
        Dim application = Activator.CreateInstance(start)
        Const hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        ' This non-public call sets MainForm, so it must run before the property is read below.
        start.GetMethod("OnCreateMainForm", hidden).Invoke(application, Nothing)

        ' A fresh Form carries the default icon for the final comparison.
        Using window = Assert.IsType(Of WindowsApplication1.VSMain)(start.GetProperty("MainForm", hidden).GetValue(application)), plain As New Form()
            Dim menus = window.MainMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text)
            Assert.Equal({"&File", "&Profile", "&Analysis", "&LRFD", "&Seismic", "&Help"}, menus)

            ' Single fails unless exactly one ToolStrip besides the main menu sits directly on the
            ' window.
            Dim toolbar = window.Controls.OfType(Of ToolStrip)().Single(Function(strip) strip IsNot window.MainMenuStrip)
            Dim buttons = toolbar.Items.OfType(Of ToolStripButton)().ToList()
            Assert.Equal(24, buttons.Count)
            Assert.All(buttons, Sub(button) Assert.NotNull(button.Image))

            Assert.NotSame(plain.Icon, window.Icon)
        End Using
    End Sub
End Class
