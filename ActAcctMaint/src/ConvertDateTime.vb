''' <summary>
''' Turns month/day/year date text into a YYYYMMDD integer and 12-hour AM/PM time text into an HHMM
''' integer for the database. Both subs work through module-level fields that each call overwrites,
''' and they hand the result back through a ByRef parameter.
''' </summary>
Module ConvertDateTime
    Dim Filemm As String
    Dim Filedd As String
    Dim Fileyy As String
    Dim Filehh As String
    Dim Filess As String
    Dim DayNight As String
    Dim CurDate As String
    Dim CurTime As String
    Dim VarLength As Integer
    Dim CurDbTime As Integer
    Dim CurDbDate As Integer


    ''' <summary>
    ''' Length picks the layout: 8 characters means a one-digit month and day, 10 means two digits
    ''' each, and 9 depends on whether the first slash is at index 1. Single digits get a leading
    ''' zero, and any other length leaves CurDbDate untouched.
    ''' </summary>
    Public Sub CnvtDate(ByVal DateToCvt, ByRef CurDbDate)

        CurDate = DateToCvt
        VarLength = CurDate.Length
        If VarLength = 8 Then
            Filemm = "0" & CurDate.Substring(0, 1)
            Filedd = "0" & CurDate.Substring(2, 1)
            Fileyy = CurDate.Substring(4, 4)
            CurDbDate = CInt(Fileyy & Filemm & Filedd)

        ElseIf VarLength = 9 Then
            If CurDate.Substring(1, 1) = "/" Then
                Filemm = "0" & CurDate.Substring(0, 1)
                Filedd = CurDate.Substring(2, 2)
                Fileyy = CurDate.Substring(5, 4)
            Else
                Filemm = CurDate.Substring(0, 2)
                Filedd = "0" & CurDate.Substring(3, 1)
                Fileyy = CurDate.Substring(5, 4)
            End If
            CurDbDate = CInt(Fileyy & Filemm & Filedd)

        ElseIf VarLength = 10 Then
            Filemm = CurDate.Substring(0, 2)
            Filedd = CurDate.Substring(3, 2)
            Fileyy = CurDate.Substring(6, 4)
            CurDbDate = CInt(Fileyy & Filemm & Filedd)
        End If
    End Sub


    ''' <summary>
    ''' A 10-character string has a one-digit hour and anything else a two-digit hour; seconds are
    ''' cut out but not used. Example: "1:05:30 PM" gives "01", plus 12 gives 13, and 1305.
    ''' </summary>
    Public Sub CnvtTime(ByVal TimeToCvt, ByRef CurDbTime)

        CurTime = TimeToCvt
        VarLength = CurTime.Length

        If VarLength = 10 Then
            Filehh = "0" & CurTime.Substring(0, 1)
            Filemm = CurTime.Substring(2, 2)
            Filess = CurTime.Substring(5, 2)
            DayNight = CurTime.Substring(8, 2)

            If DayNight = "PM" And Not Filehh = 12 Then
                Filehh = Filehh + 12
            End If
        Else
            Filehh = CurTime.Substring(0, 2)
            Filemm = CurTime.Substring(3, 2)
            Filess = CurTime.Substring(6, 2)
            DayNight = CurTime.Substring(9, 2)

            ' 12 AM, the hour after midnight, becomes 00.
            If DayNight = "PM" And Not Filehh = 12 Then
                Filehh = Filehh + 12
            ElseIf DayNight = "AM" And Filehh = 12 Then
                Filehh = "00"
            End If
        End If

        ' Leading zeros vanish in the conversion, so 12:15 AM gives 15.
        CurDbTime = CInt(Filehh & Filemm)

    End Sub

End Module
