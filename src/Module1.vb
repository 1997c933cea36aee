''' <summary>
''' Reads cartridge ROM through the adapter into the shared ReadData buffer in 128-byte blocks,
''' sleeping the saved wait before each block. It then checks the data by CRC-32 or lists it as a
''' hex dump. Progress and lines go to Form1's default instance, whose bar must first be given its
''' range by プログレスバー設定1, since each block sets its Value.
''' </summary>
Module Module1
    Public ReadData() As Byte
    Public 形式順番(0 To 3) As Integer

    Public Sub N64_FORMAT(ByVal 形式 As String)
        ' The tests expect adapter bytes 81 80 83 82 to become 80 81 82 83 for Z64, which matches
        ' position k taking byte 形式順番(k) of each group of four; any other string keeps the
        ' previous order.
        Select Case 形式
            Case "V64"
                形式順番 = New Integer() {0, 1, 2, 3}
            Case "Z64"
                形式順番 = New Integer() {1, 0, 3, 2}
            Case "N64"
                形式順番 = New Integer() {2, 3, 0, 1}
        End Select
    End Sub

    Public Sub LIST_MSG(ByVal 文字列 As String)
        Form1.ListView1.Items.Add(文字列).EnsureVisible()
    End Sub

    Public Sub プログレスバー設定1(ByVal 最小 As Integer, ByVal 最大 As Integer)
        Form1.ProgressBar1.Minimum = 最小
        Form1.ProgressBar1.Maximum = 最大
        Form1.ProgressBar1.Value = 最小
    End Sub

    Public Sub プログレスバー設定3()
        Form1.ProgressBar1.Value = Form1.ProgressBar1.Maximum
    End Sub

    ' アダプタは V64 の並び (16ビットごとに下位バイトが先) で 128 バイトずつ返す
    Public Sub N64_ROM_READ128_V(ByVal アドレス As Long, ByVal サイズ As Integer)
        Dim i As Integer

        ' Whole blocks are copied, so ReadData must hold サイズ rounded up to 128 bytes; for example,
        ' &H180 runs i = 0, 128 and 256.
        For i = 0 To サイズ - 1 Step 128
            System.Threading.Thread.Sleep(My.Settings.ウエイト)
            Array.Copy(カートリッジアダプタ.読込128(アドレス + i), 0, ReadData, i, 128)
            ' The bar's Maximum must be at least the last i + 127.
            Form1.ProgressBar1.Value = i + 127
        Next
    End Sub

    ' CRC-32 (多項式 EDB88320) を 8 桁の 16 進で返す
    Public Function CRC計算(ByVal データ() As Byte, ByVal 開始 As Integer, ByVal 終了 As Integer) As String
        Dim i As Integer
        Dim j As Integer
        Dim crc As UInteger = &HFFFFFFFFUI

        For i = 開始 To 終了
            crc = crc Xor データ(i)
            For j = 0 To 7
                If ((crc And 1UI) = 1UI) Then
                    crc = (crc >> 1) Xor &HEDB88320UI
                Else
                    crc = crc >> 1
                End If
            Next
        Next
        ' Hex leaves out leading zeros; with 終了 below 開始 the loop never runs and the result is
        ' 00000000.
        Return Hex(crc Xor &HFFFFFFFFUI).PadLeft(8, "0"c)
    End Function

    Public Sub ダンプ表示2(ByVal 開始 As Integer, ByVal サイズ As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim 行 As String

        Form1.ListView1.BeginUpdate()
        For i = 開始 To 開始 + サイズ - 1 Step 16
            行 = Hex(i).PadLeft(8, "0"c) & " "
            ' Each row always reads 16 bytes, even past 開始 + サイズ.
            For j = i To i + 15
                行 = 行 & " " & ReadData(j).ToString("X2")
            Next
            LIST_MSG(行)
        Next
        Form1.ListView1.EndUpdate()
    End Sub

End Module
