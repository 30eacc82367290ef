' Stand-in for IntraSell_DLL.ClassSettings, the settings store of an outside library that no package
' registry serves. It keeps the pairs in one plain file, IntraSell_DLL\settings.txt in the user's
' application data folder, one "key=value" a line, so a value written by one instance is read by any
' later instance, also in a later run of the program.
Public Class ClassSettings

    Private ReadOnly FilePath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "IntraSell_DLL", "settings.txt")

    ' A key never written reads as an empty string.
    Public Function Read(ByVal key As String) As String
        Dim Pairs = ReadPairs()
        Return If(Pairs.ContainsKey(key), Pairs(key), "")
    End Function

    Public Sub Write(ByVal key As String, ByVal value As String)
        Dim Pairs = ReadPairs()
        Pairs(key) = value
        Directory.CreateDirectory(Path.GetDirectoryName(FilePath))
        File.WriteAllLines(FilePath, Pairs.Select(Function(Pair) Pair.Key & "=" & Pair.Value))
    End Sub

    ' A missing file is an empty store; a file that can't be read throws.
    Private Function ReadPairs() As Dictionary(Of String, String)
        Dim Pairs As New Dictionary(Of String, String)
        Dim Lines As String() = {}
        Try
            Lines = File.ReadAllLines(FilePath)
        Catch ex As FileNotFoundException
        Catch ex As DirectoryNotFoundException
        End Try
        For Each Line In Lines
            Dim Separator = Line.IndexOf("="c)
            If Separator > 0 Then Pairs(Line.Substring(0, Separator)) = Line.Substring(Separator + 1)
        Next
        Return Pairs
    End Function
End Class
