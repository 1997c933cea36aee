''' <summary>
''' Checks that closing ウエイト設定 keeps its value in the settings and that reads pause by it; each test
''' then sets the wait back to 0.
''' </summary>
Public Class ウエイト設定Tests
    <Fact>
    Public Sub 閉じるとウエイトが設定に残る()
        Dim 画面 = MyProject.Forms.ウエイト設定
        Try
            画面.Show()
            画面.NumericUpDown1.Value = 20
            画面.Close()
            Assert.Equal(20, MySettings.Default.ウエイト)
        Finally
            MySettings.Default.ウエイト = 0
        End Try
    End Sub

    <Fact>
    Public Sub 読込はブロックごとにウエイトを入れる()
        Dim 時間 As Diagnostics.Stopwatch
        Try
            MySettings.Default.ウエイト = 25
            時間 = Diagnostics.Stopwatch.StartNew()
            読込("1000", "0000", "400", "Z64")
            ' &H400 bytes are 8 blocks of 128, each preceded by a 25 ms sleep.
            Assert.True(時間.ElapsedMilliseconds >= 8 * 25)
        Finally
            MySettings.Default.ウエイト = 0
        End Try
    End Sub
End Class
