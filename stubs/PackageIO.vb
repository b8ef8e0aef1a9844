' Stand-in for the PackageIO library, which no package registry here serves: a file reader and
' writer over System.IO with only the members that src/ calls.
Namespace PackageIO

    Public Enum Endian
        Big
    End Enum

    Public Enum SearchType
        ReturnOnlyFirst
    End Enum

    ''' <summary>How a searched text is stored: Null means its bytes alone, with no length or terminator.</summary>
    Public Enum StringType
        Null
    End Enum

    ''' <summary>An open file with a position and a byte order, shared by Reader and Writer.</summary>
    Public MustInherit Class FileIO
        Protected ReadOnly Stream As FileStream
        Private ReadOnly _order As Endian

        Protected Sub New(path As String, order As Endian, position As Long, access As FileAccess, share As FileShare)
            Stream = New FileStream(path, FileMode.Open, access, share)
            _order = order
            Stream.Position = position
        End Sub

        Public Property Position As Long
            Get
                Return Stream.Position
            End Get
            Set(value As Long)
                Stream.Position = value
            End Set
        End Property

        ''' <summary>Turns bytes between the machine's order and the file's.</summary>
        Protected Sub Arrange(bytes As Byte())
            If (_order = Endian.Big) = BitConverter.IsLittleEndian Then Array.Reverse(bytes)
        End Sub

        ''' <summary>Closes the file when asked; closing writes out what is buffered, so flushFirst adds nothing here.</summary>
        Public Sub Close(closeFile As Boolean, flushFirst As Boolean)
            If closeFile Then Stream.Dispose()
        End Sub
    End Class

    Public Class Reader
        Inherits FileIO

        Public Sub New(path As String, order As Endian, position As Long, access As FileAccess, share As FileShare)
            MyBase.New(path, order, position, access, share)
        End Sub

        Public Function ReadInt32() As Integer
            Dim bytes(3) As Byte
            If Stream.Read(bytes, 0, bytes.Length) < bytes.Length Then Throw New EndOfStreamException()
            Arrange(bytes)
            Return BitConverter.ToInt32(bytes, 0)
        End Function

        ''' <summary>
        ''' Looks for the text's ASCII bytes from start (-1: the current position) to finish (-1: the
        ''' end of the file) and keeps the first match. With moveToMatch the reader is left just past
        ''' the match; without it, or where nothing matches, the position stays where it was. Only the
        ''' case-sensitive search that ReadFile asks for (ignoreCase False) is done.
        ''' </summary>
        Public Sub SearchString(text As String, type As SearchType, storedAs As StringType, start As Long, moveToMatch As Boolean, finish As Long, ignoreCase As Boolean)
            Dim pattern = System.Text.Encoding.ASCII.GetBytes(text)
            Dim origin = Stream.Position
            Dim limit = If(finish = -1, Stream.Length, finish)
            Dim blockStart = If(start = -1, origin, start)
            Dim block(1048575) As Byte
            Dim found As Long = -1
            Do While found < 0 AndAlso blockStart + pattern.Length <= limit
                Stream.Position = blockStart
                Dim count = Stream.Read(block, 0, CInt(Math.Min(block.Length, limit - blockStart)))
                For i = 0 To count - pattern.Length
                    Dim j = 0
                    Do While j < pattern.Length AndAlso pattern(j) = block(i + j)
                        j += 1
                    Loop
                    If j = pattern.Length Then
                        found = blockStart + i
                        Exit For
                    End If
                Next
                ' The next block starts where a match cut off by this block's end could begin.
                blockStart += count - pattern.Length + 1
            Loop
            Stream.Position = If(found >= 0 AndAlso moveToMatch, found + pattern.Length, origin)
        End Sub
    End Class

    Public Class Writer
        Inherits FileIO

        Public Sub New(path As String, order As Endian, position As Long, access As FileAccess, share As FileShare)
            MyBase.New(path, order, position, access, share)
        End Sub

        ''' <summary>Writes four bytes in the writer's byte order over those at the position.</summary>
        Public Sub WriteInt32(value As Integer)
            Dim bytes = BitConverter.GetBytes(value)
            Arrange(bytes)
            Stream.Write(bytes, 0, bytes.Length)
        End Sub
    End Class

End Namespace
