' Stand-in for Internet Explorer's COM browser object (SHDocVw.InternetExplorer).
' There is no browser nor COM here: Navigate writes the address it was asked to open
' to standard output, on one line.
Public Class InternetExplorer

    Public Property Visible As Boolean

    Public Sub Navigate(ByVal URL As String)
        Console.WriteLine(URL)
    End Sub

End Class
