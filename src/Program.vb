Module Program

    ''' <summary>
    ''' Shows the Page properties of each page of the spool file named by the first argument, or
    ''' asked for, one page after the other.
    ''' </summary>
    Public Sub Main(ByVal Args() As String)
        Dim FileName As String
        If Args.Length > 0 Then
            FileName = Args(0)
        Else
            Using Dialog As New OpenFileDialog
                Dialog.Filter = "EMF spool files (*.spl)|*.spl|All files (*.*)|*.*"
                If Dialog.ShowDialog() <> DialogResult.OK Then Return
                FileName = Dialog.FileName
            End Using
        End If

        Dim Headers As List(Of EMFSpoolfileReader.EMFMETAHEADER)
        Try
            Headers = EMFSpoolfileReader.ReadHeaders(FileName)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "EMFSpoolViewer", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try

        Using Properties As New EMFHeaderProperties
            For Each Header As EMFSpoolfileReader.EMFMETAHEADER In Headers
                Properties.Header = Header
                Properties.ShowDialog()
            Next
        End Using
    End Sub

End Module
