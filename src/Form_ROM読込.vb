''' <summary>
''' Reads a block of cartridge ROM from user-entered hex fields into ReadData, then reorders its
''' bytes to the chosen format, shows a CRC and optionally dumps it. Blank fields get defaults. Bad
''' hex stops with a message before any read. The size is forced to a multiple of 128 before
''' ReadData is sized and N64_ROM_READ128_V is called.
''' </summary>
Public Class ROM読込
    Private Sub Button_N64_ROM_Click(sender As Object, e As EventArgs) Handles Button_N64_ROM.Click
        Dim i As Integer
        Dim start_adr32 As Integer
        Dim size32 As Integer
        Dim temp32(0 To 64) As Byte
        Dim adr64bit As Long

        If (N64_ROM_アドレス上位.Text = "") Then
            N64_ROM_アドレス上位.Text = "0000"
        End If
        If (N64_ROM_アドレス下位.Text = "") Then
            N64_ROM_アドレス下位.Text = "0000"
        End If
        If (N64_ROM_読込サイズ.Text = "") Then
            N64_ROM_読込サイズ.Text = "80"
        End If
        Try
            ' The address is the high word times 65536 plus the low word, so "0010" and "0200"
            ' give &H100200; the Long literal 65536& keeps large high words from overflowing
            ' Integer.
            start_adr32 = CInt("&H" & N64_ROM_アドレス上位.Text)
            i = CInt("&H" & N64_ROM_アドレス下位.Text)
            adr64bit = start_adr32 * 65536& + i

            size32 = CInt("&H" & N64_ROM_読込サイズ.Text)
        Catch ex As InvalidCastException
            LIST_MSG("16進数で入力してください")
            Exit Sub
        End Try
        If (size32 < 128) Then
            size32 = 128
            N64_ROM_読込サイズ.Text = "80"
        End If

        ' Rounds down to whole 128-byte blocks, e.g. &H1F0 (496) becomes 384.
        size32 = (size32 \ 128) * 128

        ReDim ReadData(0 To size32 - 1)
        If (RadioButton_V.Checked = True) Then
            N64_FORMAT("V64")
        ElseIf (RadioButton_Z.Checked = True) Then
            N64_FORMAT("Z64")
        ElseIf (RadioButton_N.Checked = True) Then
            N64_FORMAT("N64")
        End If
        If (CheckBox_クリア.Checked = True) Then
            Form1.ListView1.Items.Clear()
        End If
        プログレスバー設定1(0, size32 - 1)
        LIST_MSG("読込中")
        N64_ROM_READ128_V(adr64bit, size32)
        ' For Z64 and N64 each 4-byte group is permuted using the offsets in 形式順番; the
        ' 128-multiple size keeps every group complete.
        If (RadioButton_V.Checked = False) Then     'V64以外なら
            ReDim temp32(0 To size32 - 1)
            For i = 0 To size32 - 1 Step 4
                temp32(i + 0) = ReadData(i + 形式順番(0))
                temp32(i + 1) = ReadData(i + 形式順番(1))
                temp32(i + 2) = ReadData(i + 形式順番(2))
                temp32(i + 3) = ReadData(i + 形式順番(3))
            Next
            ReadData = temp32.Clone()
        End If
        Label_R_CRC.Text = CRC計算(ReadData, 0, ReadData.Length - 1)
        プログレスバー設定3()
        If (CheckBox_ダンプ.Checked = True) Then
            Call ダンプ表示2(0, size32)
            LIST_MSG("")
        Else
            LIST_MSG("読込完了")
            LIST_MSG("")
        End If

    End Sub


End Class
