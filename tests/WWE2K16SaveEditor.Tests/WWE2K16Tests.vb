''' <summary>
''' Checks that saving rebuilds the payload around edited blocks: the 6-byte zero prefix and magic
''' are kept, the header holds 7, the packed length (total minus the 22 bytes of prefix, magic and
''' three fields) and the unpacked length, and the unpacked data carries the new sizes with checksum
''' 1+255+2+1+2+3+4+5 = 273 and reads back as the new block 1.
''' </summary>
Public Class WWE2K16Tests
    <Fact>
    Public Sub SaveKeepsPrefixHeaderOrderAndBlocks()
        Dim block1 As Byte() = {9, 8, 7, 6}
        Dim original As Byte() = SaveFile.Payload(block1, prefix:=6)
        Dim game As New WWE2K16(original)
        game.Block1 = {1, 255, 2}
        Dim saved As Byte() = game.Save()

        Assert.Equal(New Byte(5) {}, saved.Take(6).ToArray())
        Assert.Equal(New Byte() {&H5A, &H4C, &H49, &H42}, saved.Skip(6).Take(4).ToArray())
        Assert.Equal(7, BitConverter.ToInt32(saved, 10))
        Assert.Equal(saved.Length - 22, BitConverter.ToInt32(saved, 14))
        Dim unpacked As Byte() = Ionic.Zlib.ZlibStream.UncompressBuffer(saved.Skip(22).ToArray())
        Assert.Equal(unpacked.Length, BitConverter.ToInt32(saved, 18))
        ' Sizes follow the new blocks; the checksum is the plain sum of the block bytes only.
        Assert.Equal(SaveFile.Unpacked({1, 255, 2}, {1, 2, 3}, {4, 5}, 1 + 255 + 2 + 1 + 2 + 3 + 4 + 5), unpacked)
        Assert.Equal(New Byte() {1, 255, 2}, New WWE2K16(saved).Block1)
    End Sub
End Class
