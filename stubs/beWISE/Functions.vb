' Stand-in for the beWISE runtime library's variable factory. A named variable is shared by every
' program on this machine that creates the same name: its value lives in a file of that name in
' the beWISE folder under the temp folder.
Imports System.IO

Public Interface Functions
    Function New_var_INTEGER(ByVal name As String) As var_INTEGER
End Interface

Public Class FunctionsClass
    Implements Functions

    Public Function New_var_INTEGER(ByVal name As String) As var_INTEGER Implements Functions.New_var_INTEGER
        Dim folder As String = Path.Combine(Path.GetTempPath(), "beWISE")
        Directory.CreateDirectory(folder)
        Return New var_INTEGER(Path.Combine(folder, name))
    End Function
End Class

Public Class var_INTEGER
    Private ReadOnly valueFile As String

    Friend Sub New(ByVal valueFile As String)
        Me.valueFile = valueFile
    End Sub

    ''' <summary>Reads 0 until the variable is first written.</summary>
    Public Property Value() As Integer
        Get
            If Not File.Exists(valueFile) Then Return 0
            Return Integer.Parse(File.ReadAllText(valueFile))
        End Get
        Set(ByVal value As Integer)
            File.WriteAllText(valueFile, value.ToString())
        End Set
    End Property
End Class
