''' <summary>
''' Main window; its menus and toolbar are built in InitializeComponent.
''' </summary>
Public Class VSMain

    Private Sub UnboundedNailToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UnboundedNailToolStripMenuItem.Click

    End Sub
End Class
