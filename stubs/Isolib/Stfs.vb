' Stand-in for Isolib's STFSPackage.Stfs (the real library is not to be had). It reads a plain
' package that holds one embedded file and leaves out the hashing and signing a console checks:
'   0x360  title ID, big-endian UInt32
'   0xC000 the file's name, 0x28 ASCII bytes padded with NULs
'   0xC028 the file's size, big-endian UInt32
'   0xD000 the file's bytes
Imports System.IO
Imports System.Text

Namespace Global.Isolib.STFSPackage
    Public Enum Endian
        Big
        Little
    End Enum

    Public Class HeaderData
        ''' <summary>Eight upper-case hex digits, such as 0000FFFE.</summary>
        Public Property TitleID As String
    End Class

    Public Class EmbeddedFile
        Public Property Name As String
        Friend Data As Byte()
    End Class

    Public Class Stfs
        Public Const TitleIdOffset As Integer = &H360
        Public Const EntryOffset As Integer = &HC000
        Public Const DataOffset As Integer = &HD000

        Private ReadOnly path_ As String
        Private header_ As Byte()

        Public ReadOnly Property HeaderData As New HeaderData
        Public ReadOnly Property EmbeddedFiles As New List(Of EmbeddedFile)

        Public Sub New(ByVal path As String, ByVal endian As Endian)
            path_ = path
            Dim data As Byte() = File.ReadAllBytes(path)
            header_ = New Byte(DataOffset - 1) {}
            Array.Copy(data, header_, Math.Min(data.Length, DataOffset))
            HeaderData.TitleID = ReadUInt32(TitleIdOffset).ToString("X8")
            Dim size As Integer = CInt(ReadUInt32(EntryOffset + &H28))
            Dim entry As New EmbeddedFile With {
                .Name = Encoding.ASCII.GetString(header_, EntryOffset, &H28).TrimEnd(ChrW(0)),
                .Data = New Byte(size - 1) {}}
            Array.Copy(data, DataOffset, entry.Data, 0, size)
            EmbeddedFiles.Add(entry)
        End Sub

        Private Function ReadUInt32(ByVal offset As Integer) As UInt32
            Return CUInt(header_(offset)) << 24 Or CUInt(header_(offset + 1)) << 16 Or CUInt(header_(offset + 2)) << 8 Or header_(offset + 3)
        End Function

        Public Function Extract(ByVal index As Integer) As Byte()
            Return CType(EmbeddedFiles(index).Data.Clone(), Byte())
        End Function

        ''' <summary>Stands data in for the embedded file of that name.</summary>
        Public Sub Replace(ByVal data As Byte(), ByVal name As String)
            EmbeddedFiles.Find(Function(f) f.Name = name).Data = data
        End Sub

        ''' <summary>Writes the package back to the path it was opened from.</summary>
        Public Sub Finish()
            Dim data As Byte() = EmbeddedFiles(0).Data
            Dim size As Byte() = BitConverter.GetBytes(CUInt(data.Length))
            Array.Reverse(size)
            Array.Copy(size, 0, header_, EntryOffset + &H28, 4)
            Using output As New FileStream(path_, FileMode.Create)
                output.Write(header_, 0, header_.Length)
                output.Write(data, 0, data.Length)
            End Using
        End Sub

        Public Sub Close()
            EmbeddedFiles.Clear()
            header_ = Nothing
        End Sub
    End Class
End Namespace
