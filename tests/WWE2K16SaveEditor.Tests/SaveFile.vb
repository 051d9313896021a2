''' <summary>
''' Builds saves the way the game's file is laid out: a package (title ID at 0x360, the file's entry
''' at 0xC000, its bytes from 0xD000) holding a prefix, a header at the first 0x5A byte, and zlib
''' data that unpacks to three block sizes, 16 opaque bytes, a checksum and the three blocks.
''' </summary>
Public Module SaveFile
    Public Const Block1Size As Integer = 1400000

    Public Function BigEndian(ByVal value As UInteger) As Byte()
        Dim b As Byte() = BitConverter.GetBytes(value)
        Array.Reverse(b)
        Return b
    End Function

    Public Function Unpacked(ByVal block1 As Byte(), ByVal block2 As Byte(), ByVal block3 As Byte(), ByVal checksum As UInteger) As Byte()
        Dim data As New List(Of Byte)
        data.AddRange(BigEndian(CUInt(block1.Length)))
        data.AddRange(BigEndian(CUInt(block2.Length)))
        data.AddRange(BigEndian(CUInt(block3.Length)))
        data.AddRange(Enumerable.Range(1, 16).Select(Function(i) CByte(i)))
        data.AddRange(BigEndian(checksum))
        data.AddRange(block1)
        data.AddRange(block2)
        data.AddRange(block3)
        Return data.ToArray()
    End Function

    ''' <summary>Prefix bytes, then magic (big-endian) and three little-endian fields, then zlib.</summary>
    Public Function Payload(ByVal block1 As Byte(), Optional ByVal prefix As Integer = 4) As Byte()
        Dim packed As Byte() = Ionic.Zlib.ZlibStream.CompressBuffer(Unpacked(block1, {1, 2, 3}, {4, 5}, 0))
        Dim data As New List(Of Byte)(New Byte(prefix - 1) {})
        data.AddRange({&H5A, &H4C, &H49, &H42})
        data.AddRange(BitConverter.GetBytes(7))
        data.AddRange(BitConverter.GetBytes(packed.Length))
        data.AddRange(BitConverter.GetBytes(Unpacked(block1, {1, 2, 3}, {4, 5}, 0).Length))
        data.AddRange(packed)
        Return data.ToArray()
    End Function

    Public Function Package(ByVal payload As Byte(), Optional ByVal titleId As UInteger = &HFFFEUI) As Byte()
        Dim data(&HD000 + payload.Length - 1) As Byte
        BigEndian(titleId).CopyTo(data, &H360)
        Text.Encoding.ASCII.GetBytes("SAVEGAME.DAT").CopyTo(data, &HC000)
        BigEndian(CUInt(payload.Length)).CopyTo(data, &HC028)
        payload.CopyTo(data, &HD000)
        Return data
    End Function

    Public Function WritePackage(ByVal block1 As Byte(), Optional ByVal titleId As UInteger = &HFFFEUI) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, "SAVEGAME.DAT")
        IO.File.WriteAllBytes(file, Package(Payload(block1), titleId))
        Return file
    End Function

    ''' <summary>The block 1 bytes of a package as the program would read them back.</summary>
    Public Function ReadBlock1(ByVal file As String) As Byte()
        Dim package As New Isolib.STFSPackage.Stfs(file, Isolib.STFSPackage.Endian.Big)
        Return New WWE2K16(package.Extract(0)).Block1
    End Function
End Module

''' <summary>Where the program keeps a person's fields: offset - 32 plus the field's place.</summary>
Public Module Person
    Public Const Kalisto As Integer = 21444
    Public Const Rowan As Integer = 21232

    Public Sub Put(ByVal block1 As Byte(), ByVal offset As Integer, ByVal place As Integer, ByVal value As Byte)
        block1(offset - 32 + place) = value
    End Sub

    Public Sub Put16(ByVal block1 As Byte(), ByVal offset As Integer, ByVal place As Integer, ByVal value As UShort)
        block1(offset - 32 + place) = CByte(value >> 8)
        block1(offset - 32 + place + 1) = CByte(value And &HFF)
    End Sub

    Public Function Get16(ByVal block1 As Byte(), ByVal offset As Integer, ByVal place As Integer) As Integer
        Return block1(offset - 32 + place) * 256 + block1(offset - 32 + place + 1)
    End Function

    ''' <summary>A save whose KALISTO record holds values every editor shows.</summary>
    Public Function Sample() As Byte()
        Dim block1(SaveFile.Block1Size - 1) As Byte
        Put16(block1, Kalisto, 10, Form1.Names.Batista)
        Put16(block1, Kalisto, 22, 180)
        Put(block1, Kalisto, 26, 2)
        Put(block1, Kalisto, 27, 1)
        Put(block1, Kalisto, 113, 1)
        Put(block1, Kalisto, 109, 3)
        Put(block1, Kalisto, 111, 2)
        Put(block1, Kalisto, 20, 3)
        Put(block1, Kalisto, 21, 1)
        Put(block1, Kalisto, 36, 61)
        Put(block1, Kalisto, 55, 99)
        Put(block1, Kalisto, 56, 4)
        Put16(block1, Kalisto, 64, 2)
        Return block1
    End Function
End Module
