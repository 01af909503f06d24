' Stand-in for the beWISE runtime library's product information. The edition is what was bought,
' so the stand-in always answers the unpaid, lowest edition.
Public Interface Info
    Function beWISE_ProductId() As Integer
    Function beWISE_ProductName() As String
    Function beWISE_Version() As String
End Interface

Public Class InfoClass
    Implements Info

    Public Function beWISE_ProductId() As Integer Implements Info.beWISE_ProductId
        Return 1
    End Function

    Public Function beWISE_ProductName() As String Implements Info.beWISE_ProductName
        Return "STAND-IN"
    End Function

    Public Function beWISE_Version() As String Implements Info.beWISE_Version
        Return GetType(InfoClass).Assembly.GetName().Version.ToString()
    End Function
End Class
