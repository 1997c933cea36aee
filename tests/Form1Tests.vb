''' <summary>
''' Checks both menu items. ROM読込 must become visible. The posted callback runs once the modal
''' dialog's message loop starts; it records that ウエイト設定 is visible and closes it, so PerformClick
''' can return.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub メニューからROM読込とウエイト設定が開く()
        Dim 本体 = MyProject.Forms.Form1
        Dim 開いた As Boolean
        本体.Show()
        本体.ROM読込ToolStripMenuItem.PerformClick()
        Assert.True(MyProject.Forms.ROM読込.Visible)

        ' ShowDialog は閉じるまで戻らないので、ダイアログの中から確かめて閉じる
        本体.BeginInvoke(New MethodInvoker(Sub()
                                             開いた = MyProject.Forms.ウエイト設定.Visible
                                             MyProject.Forms.ウエイト設定.Close()
                                         End Sub))
        本体.ウエイト設定ToolStripMenuItem.PerformClick()
        Assert.True(開いた)
    End Sub
End Class
