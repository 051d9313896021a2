' Unpacks and repacks a save container. WWE2K16 finds a header at the first 0x5A byte, inflates
' the zlib payload after it into three length-prefixed blocks, and exposes them through Block1 to
' Block3. Save rebuilds that payload with a fresh byte-sum hash, recompresses it, and writes it
' behind the same header fields. WList pairs a display name with an offset and fills a Wrestler
' through Form1.ReadCharacter. The constructor runs Load, and Close clears the blocks that Save
' needs.
Imports Isolib.IOPackage

Public Class WList
    Public Name As String
    Public Offset As Long
    Public Wrestler As Wrestler
    Sub New(ByVal name As String, ByVal offset As Long)
        Me.Name = name
        Me.Offset = offset
        ' The wrestler is read once, here, so later changes at that offset are not reflected in
        ' this object.
        Me.Wrestler = Form1.ReadCharacter(offset)
    End Sub
    ''' <summary>
    ''' Returning Name makes list controls show the entry's name instead of the type name.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Name
    End Function
End Class

Public Class Wrestler
    Public Caw1_Name As String
    Public CE1_Name As String
    Public SA1_Name As String
    Public A1_Name As String

    Public Name As UInt16
    Public NameE As UInt16
    Public NameC As UInt16
    Public Weight1 As Byte
    Public Gender1 As Byte
    Public Height As UInt16
    Public FaceHeel As Byte
    Public Brand As Byte
    Public BrandU As Byte
    Public Unlocked1 As Byte
    Public Unlocked2 As Byte
    Public Stats1 As Byte
    Public Stats2 As Byte
    Public Stats3 As Byte
    Public Stats4 As Byte
    Public Stats5 As Byte
    Public Stats6 As Byte
    Public Stats7 As Byte
    Public Stats8 As Byte
    Public Stats9 As Byte
    Public Stats10 As Byte
    Public Stats11 As Byte
    Public Stats12 As Byte
    Public Stats13 As Byte
    Public Stats14 As Byte
    Public Stats15 As Byte
    Public Stats16 As Byte
    Public Stats17 As Byte
    Public Stats18 As Byte
    Public A1 As Byte
    Public A2 As Byte
    Public A3 As Byte
    Public A4 As Byte
    Public A5 As Byte
    Public A6 As Byte
    Public A7 As Byte
    Public A8 As Byte
    Public ID1 As UInt16
    Public ID2 As UInt16
    Public ID3 As UInt16
    Public ID4 As UInt16
    Public ID5 As UInt16
    Public ID6 As UInt16
    Public ID7 As UInt16
    Public ID8 As UInt16
    Public ID9 As UInt16
    Public ID10 As UInt16
    Public Attire_1 As Byte
    Public Attire_2 As UInt16
End Class

Public Class WWE2K16
    Private io As RWStream
    Private offset_ As Integer
    Private magic_ As Integer
    Private unknown_ As Integer
    Private compressedSize_ As Integer
    Private decompressedSize_ As Integer
    Private blockSize1_ As Integer
    Private blockSize2_ As Integer
    Private blockSize3_ As Integer
    Private bytes_ As Byte()
    Private hash_ As UInt32
    Private block1_ As Byte()
    Private block2_ As Byte()
    Private block3_ As Byte()

    Sub New(ByVal gameData As Byte())
        Dim list As New List(Of Byte)
        list.AddRange(gameData)
        ' The header is taken to start at the first byte equal to 0x5A; the list copy exists only
        ' for this search.
        offset_ = list.IndexOf(&H5A)
        list.Clear()
        io = New RWStream(gameData, True)
        Load()
    End Sub

    Private Sub Load()
        io.Position = offset_
        magic_ = io.ReadInt32
        ' These three fields are read with the False flag, unlike the magic, and Save writes them
        ' with the same flag, so both sides must stay in step.
        unknown_ = io.ReadInt32(False)
        compressedSize_ = io.ReadInt32(False)
        decompressedSize_ = io.ReadInt32(False)

        ' Exactly compressedSize_ bytes after the 16-byte header are inflated; decompressedSize_
        ' is not checked and is recomputed by Save.
        Dim temp As New RWStream(Ionic.Zlib.ZlibStream.UncompressBuffer(io.ReadBytes(compressedSize_)), True)
        blockSize1_ = temp.ReadInt32
        blockSize2_ = temp.ReadInt32
        blockSize3_ = temp.ReadInt32
        ' Three sizes (12 bytes) plus these 16 bytes put the hash at 0x1C and the first block at
        ' 0x20, offsets Save relies on.
        bytes_ = temp.ReadBytes(16)
        hash_ = temp.ReadUInt32
        block1_ = temp.ReadBytes(blockSize1_)
        block2_ = temp.ReadBytes(blockSize2_)
        block3_ = temp.ReadBytes(blockSize3_)
        temp.Close()
    End Sub

    Public Function Save() As Byte()
        Dim temp As New RWStream(New IO.MemoryStream)
        ' Sizes come from the current arrays, so a block replaced through its property may change
        ' length.
        temp.WriteInt32(block1_.Length)
        temp.WriteInt32(block2_.Length)
        temp.WriteInt32(block3_.Length)
        temp.WriteBytes(bytes_)
        ' This zero holds the hash slot until it is patched at 0x1C.
        temp.WriteUInt32(0)
        temp.WriteBytes(block1_)
        temp.WriteBytes(block2_)
        temp.WriteBytes(block3_)

        temp.Position = &H20
        ' The hash covers only the three blocks (0x20 to the end), not the sizes or the 16 bytes.
        Dim hash As UInt32 = Compute(temp.ReadBytes(CInt(temp.Length - temp.Position)))
        temp.Position = &H1C
        temp.WriteUInt32(hash)
        temp.Position = 0
        decompressedSize_ = CInt(temp.Length)
        Dim data As Byte() = Ionic.Zlib.ZlibStream.CompressBuffer(temp.ReadBytes(CInt(temp.Length)))
        temp.Close()

        io = New RWStream(New IO.MemoryStream)
        ' Zero bytes replace whatever preceded the header, keeping the header at the offset Load
        ' found.
        io.WriteBytes(New Byte(offset_ - 1) {})
        io.WriteInt32(magic_)
        io.WriteInt32(unknown_, False)
        io.WriteInt32(data.Length, False)
        io.WriteInt32(decompressedSize_, False)
        io.WriteBytes(data)
        io.Position = 0
        Return io.ReadBytes(CInt(io.Length))
    End Function

    Public Sub Close()
        If io.Accessed Then
            io.Close()
        End If
        bytes_ = Nothing
        block1_ = Nothing
        block2_ = Nothing
        block3_ = Nothing
    End Sub

    ''' <summary>
    ''' Each byte is added as an unsigned value; for example, bytes 1, 2 and 3 give 6.
    ''' </summary>
    Private Function Compute(ByVal data() As Byte) As UInt32
        Dim checksum As UInt32 = &H0
        For Each v As Byte In data
            checksum += v
        Next
        Return checksum
    End Function

    ''' <summary>
    ''' The setter stores the given array reference, and Save reads whatever these hold at call
    ''' time.
    ''' </summary>
    Public Property Block1 As Byte()
        Get
            Return block1_
        End Get
        Set(ByVal value As Byte())
            block1_ = value
        End Set
    End Property

    Public Property Block2 As Byte()
        Get
            Return block2_
        End Get
        Set(ByVal value As Byte())
            block2_ = value
        End Set
    End Property

    Public Property Block3 As Byte()
        Get
            Return block3_
        End Get
        Set(ByVal value As Byte())
            block3_ = value
        End Set
    End Property
End Class
