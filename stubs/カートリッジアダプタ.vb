' スタブ: USB カートリッジアダプタ (この機械にない装置) の代わり。
' 環境変数 N64_CART のカートリッジイメージ (.z64、ビッグエンディアン、先頭がアドレス &H10000000) から
' 128 バイトを読み、アダプタと同じく 16ビットごとに下位バイトを先にして返す。イメージの外は 0。
Module カートリッジアダプタ
    Public Function 読込128(ByVal アドレス As Long) As Byte()
        Dim i As Integer
        Dim 位置 As Long
        Dim buf(0 To 127) As Byte

        Using fs As New IO.FileStream(Environ("N64_CART"), IO.FileMode.Open, IO.FileAccess.Read)
            For i = 0 To 127
                位置 = アドレス - &H10000000L + (i Xor 1)
                If (位置 >= 0 And 位置 < fs.Length) Then
                    fs.Position = 位置
                    buf(i) = fs.ReadByte()
                End If
            Next
        End Using
        Return buf
    End Function
End Module
