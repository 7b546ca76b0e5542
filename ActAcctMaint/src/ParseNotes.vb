Module ParseNotes
    ''' <summary>
    ''' NotesArray(0) to NotesArray(RmkLineCnt) hold the lines of the last remark parsed, in the
    ''' order typed.
    ''' </summary>
    Public RmkLineCnt As Integer
    Public NotesArray() As String
    ''' <summary>
    ''' The width of REPRMKS in SOMPFLM230.
    ''' </summary>
    Const RmkLineLen As Integer = 60

    ''' <summary>
    ''' Splits a remark into lines: a new line starts at each line break typed and wherever a line
    ''' would pass RmkLineLen characters.
    ''' </summary>
    Sub ParseRmks(ByVal Remarks As String)
        Dim Lines As New List(Of String)
        For Each TypedLine As String In Remarks.Replace(vbCrLf, vbLf).Split(vbLf)
            Lines.Add(Left(TypedLine, RmkLineLen))
            For Start As Integer = RmkLineLen To TypedLine.Length - 1 Step RmkLineLen
                Lines.Add(Mid(TypedLine, Start + 1, RmkLineLen))
            Next
        Next
        NotesArray = Lines.ToArray()
        RmkLineCnt = NotesArray.Length - 1
    End Sub
End Module
