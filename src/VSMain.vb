''' <summary>
''' Declares VSMain, which handles clicks on UnbondedNailToolStripMenuItem through the Handles
''' clause.
''' </summary>
Public Class VSMain

    Private Sub UnbondedNailToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UnbondedNailToolStripMenuItem.Click

    End Sub
End Class
