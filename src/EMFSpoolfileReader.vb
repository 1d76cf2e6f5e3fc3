''' <summary>
''' Reads a Windows EMF spool file: the EMF header of each page, in page order.
''' </summary>
Public Class EMFSpoolfileReader

    Private Const SPOOL_VERSION As UInteger = &H10000UI
    Private Const EMRI_METAFILE_DATA As UInteger = &HCUI

    ''' <summary>
    ''' The part of a page's EMR_HEADER that the Page properties dialog shows.
    ''' </summary>
    Public Structure EMFMETAHEADER
        Public BoundaryRect As Rectangle
        Public FrameRect As Rectangle
        Public Description As String
    End Structure

    ''' <summary>
    ''' Reads the header of every page (EMRI_METAFILE_DATA record) of the spool file; every other
    ''' record is skipped by its size.
    ''' </summary>
    Public Shared Function ReadHeaders(ByVal FileName As String) As List(Of EMFMETAHEADER)
        Dim Headers As New List(Of EMFMETAHEADER)
        Using Reader As New BinaryReader(File.OpenRead(FileName))
            Dim Stream As Stream = Reader.BaseStream
            If Reader.ReadUInt32() <> SPOOL_VERSION Then
                Throw New InvalidDataException("The file is not an EMF spool file.")
            End If
            ' The header record's cjSize counts the whole record, names included.
            Dim Position As Long = Reader.ReadUInt32()
            ' Every record after it: ulID, cjSize of the data that follows, the data.
            While Position + 8 <= Stream.Length
                Stream.Position = Position
                Dim RecordType As UInteger = Reader.ReadUInt32()
                Dim RecordSize As UInteger = Reader.ReadUInt32()
                If RecordType = EMRI_METAFILE_DATA Then
                    Headers.Add(ReadEMRHeader(Reader))
                End If
                Position += 8 + RecordSize
            End While
        End Using
        Return Headers
    End Function

    ''' <summary>
    ''' Reads the EMR_HEADER that opens a page's EMF, at the reader's position.
    ''' </summary>
    Private Shared Function ReadEMRHeader(ByVal Reader As BinaryReader) As EMFMETAHEADER
        Dim Start As Long = Reader.BaseStream.Position
        Dim Header As New EMFMETAHEADER
        Reader.ReadUInt32() ' iType
        Reader.ReadUInt32() ' nSize
        Header.BoundaryRect = ReadRectL(Reader)
        Header.FrameRect = ReadRectL(Reader)
        ' dSignature, nVersion, nBytes, nRecords, nHandles and sReserved
        Reader.BaseStream.Position += 4 * 4 + 2 * 2
        Dim DescriptionLength As Integer = CInt(Reader.ReadUInt32())
        Dim DescriptionOffset As Long = Reader.ReadUInt32()
        Reader.BaseStream.Position = Start + DescriptionOffset
        Dim Description As String = System.Text.Encoding.Unicode.GetString(Reader.ReadBytes(DescriptionLength * 2))
        ' The application's name and the document's title each end in a null, where a label would stop.
        Header.Description = Description.TrimEnd(ControlChars.NullChar).Replace(ControlChars.NullChar, " "c)
        Return Header
    End Function

    Private Shared Function ReadRectL(ByVal Reader As BinaryReader) As Rectangle
        Dim Left As Integer = Reader.ReadInt32()
        Dim Top As Integer = Reader.ReadInt32()
        Dim Right As Integer = Reader.ReadInt32()
        Dim Bottom As Integer = Reader.ReadInt32()
        Return Rectangle.FromLTRB(Left, Top, Right, Bottom)
    End Function

End Class
