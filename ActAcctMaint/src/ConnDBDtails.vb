''' <summary>
''' Holds the connection-string parts for the iSeries Access ODBC driver, copied from Signon's
''' values when each instance is created.
''' </summary>
Public Class ConnDBDtails

    Public connMachine As String = Signon.AS400
    Public LibraryList As String = Signon.Libl

    Public connDriver As String = "Driver={iSeries Access ODBC Driver};"

    ''' <summary>
    ''' Later changes to Signon do not reach an existing instance.
    ''' </summary>
    Public connAttributes As String = "system=" & Signon.AS400 & _
    ";uid=" & Signon.AS400UsrId & _
    ";pwd=" & Signon.AS400Pwd & _
    ";dbq=" & Signon.Libl & _
    ";dftpkglib=QGPL;languageid=ENU;pkg=QGPL/DEFAULT(IBM),2,0,1,0,512;querytimeout=0"

End Class
