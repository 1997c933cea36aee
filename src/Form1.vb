''' <summary>
''' Opens the ROM読込 window without blocking and the ウエイト設定 window as a modal dialog, each from its
''' menu item.
''' </summary>
Public Class Form1
    Private Sub ROM読込ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ROM読込ToolStripMenuItem.Click
        ROM読込.Show()
    End Sub

    Private Sub ウエイト設定ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ウエイト設定ToolStripMenuItem.Click
        ウエイト設定.ShowDialog()
    End Sub

End Class
