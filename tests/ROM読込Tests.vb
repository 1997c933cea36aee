''' <summary>
''' Builds on 読込, which fills ROM読込's fields, picks the format button by the format's first letter,
''' clicks it and returns the shared ReadData. The tests check the CRC label, the dump rows in
''' Form1's log, the byte order each format yields, and how empty, short, uneven and non-hex inputs
''' are handled.
''' </summary>
Module 読込補助
    ' 0 1 2 ... FF を繰り返す 4 KiB のイメージを N64_CART にして、ROM読込 の 開始 を押す
    Public Function 読込(上位 As String, 下位 As String, サイズ As String, 形式 As String) As Byte()
        Dim イメージ(0 To 4095) As Byte
        Dim パス As String = IO.Path.Combine(IO.Path.GetTempPath(), "テスト.z64")
        Dim 画面 = MyProject.Forms.ROM読込

        For i = 0 To 4095
            イメージ(i) = CByte(i And &HFF)
        Next
        IO.File.WriteAllBytes(パス, イメージ)
        Environment.SetEnvironmentVariable("N64_CART", パス)
        MyProject.Forms.Form1.Show()
        画面.Show()
        画面.N64_ROM_アドレス上位.Text = 上位
        画面.N64_ROM_アドレス下位.Text = 下位
        画面.N64_ROM_読込サイズ.Text = サイズ
        CType(画面.GroupBox3.Controls("RadioButton_" & 形式(0)), RadioButton).Checked = True
        画面.CheckBox_クリア.Checked = True
        画面.Button_N64_ROM.PerformClick()
        Return ReadData
    End Function
End Module

Public Class ROM読込Tests
    <Fact>
    Public Sub Z64で読むとCRCとダンプが出る()
        読込("1000", "0000", "100", "Z64")
        Dim ログ = MyProject.Forms.Form1.ListView1.Items

        Assert.Equal("29058C73", MyProject.Forms.ROM読込.Label_R_CRC.Text)
        Assert.Equal(18, ログ.Count)
        Assert.Equal("読込中", ログ(0).Text)
        Assert.Equal("00000000  00 01 02 03 04 05 06 07 08 09 0A 0B 0C 0D 0E 0F", ログ(1).Text)
        Assert.Equal("000000F0  F0 F1 F2 F3 F4 F5 F6 F7 F8 F9 FA FB FC FD FE FF", ログ(16).Text)
    End Sub

    <Theory>
    <InlineData("V64", "81-80-83-82")>
    <InlineData("Z64", "80-81-82-83")>
    <InlineData("N64", "83-82-81-80")>
    Public Sub 形式ごとの並び(形式 As String, 先頭 As String)
        ' At 10000080 the image holds 80 81 82 83, and the stub swaps each pair, so V64 keeps the
        ' adapter's 81 80 83 82.
        Assert.Equal(先頭, BitConverter.ToString(読込("1000", "0080", "80", 形式), 0, 4))
    End Sub

    <Fact>
    Public Sub サイズの規則()
        Dim 画面 = MyProject.Forms.ROM読込

        ' Empty fields fall back to address 0000 0000 and one block of size 80.
        Assert.Equal(128, 読込("", "", "", "Z64").Length)
        Assert.Equal({"0000", "0000", "80"}, {画面.N64_ROM_アドレス上位.Text, 画面.N64_ROM_アドレス下位.Text, 画面.N64_ROM_読込サイズ.Text})
        Assert.Equal(128, 読込("1000", "0000", "7F", "Z64").Length)
        Assert.Equal("80", 画面.N64_ROM_読込サイズ.Text)
        ' 1FF is cut to whole blocks, so 511 becomes 384, which is &H180.
        Assert.Equal(&H180, 読込("1000", "0000", "1FF", "Z64").Length)
        Dim 前 = ReadData
        ' A non-hex address leaves ReadData alone, so the same array comes back, and the hint is
        ' logged last.
        Assert.Same(前, 読込("10G0", "0000", "80", "Z64"))
        Assert.Equal("16進数で入力してください", MyProject.Forms.Form1.ListView1.Items(MyProject.Forms.Form1.ListView1.Items.Count - 1).Text)
    End Sub

    <Fact>
    Public Sub CRC計算は範囲の検査値を返す()
        ' Bytes 1 to 9 are ASCII 123456789, whose CRC-32 is the standard check value CBF43926.
        Assert.Equal("CBF43926", CRC計算(Text.Encoding.ASCII.GetBytes("0123456789!"), 1, 9))
    End Sub
End Class
