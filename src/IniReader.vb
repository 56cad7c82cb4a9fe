Imports System.IO

''' <summary>
''' Reads and writes a plain INI text file: [Section] headers and key=value lines. Section and key
''' names compare without regard to case; lines starting with ';' are comments. The file is read
''' anew on every call, and a missing file reads as empty.
''' </summary>
Public Class IniReader
    Private ReadOnly mFileName As String

    Public Property Section As String = ""

    Public Sub New(ByVal fileName As String)
        mFileName = fileName
    End Sub

    Public Function ReadString(ByVal key As String) As String
        Return ReadString(Section, key, "")
    End Function

    Public Function ReadString(ByVal sectionName As String, ByVal key As String, ByVal defaultValue As String) As String
        Dim current As String = ""
        For Each line As String In ReadLines()
            Dim t As String = line.Trim()
            If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                current = t.Substring(1, t.Length - 2).Trim()
            ElseIf String.Equals(current, sectionName, StringComparison.OrdinalIgnoreCase) AndAlso Not t.StartsWith(";") Then
                Dim eq As Integer = t.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(t.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return t.Substring(eq + 1).Trim()
                End If
            End If
        Next
        Return defaultValue
    End Function

    Public Function ReadBoolean(ByVal key As String, ByVal defaultValue As Boolean) As Boolean
        Dim value As String = ReadString(key)
        Dim n As Integer
        If Integer.TryParse(value, n) Then Return n <> 0
        Dim b As Boolean
        If Boolean.TryParse(value, b) Then Return b
        Return defaultValue
    End Function

    Public Function ReadInteger(ByVal key As String) As Integer
        Return ReadInteger(key, 0)
    End Function

    Public Function ReadInteger(ByVal key As String, ByVal defaultValue As Integer) As Integer
        Dim n As Integer
        If Integer.TryParse(ReadString(key), n) Then Return n
        Return defaultValue
    End Function

    Public Function ReadLong(ByVal key As String, ByVal defaultValue As Long) As Long
        Dim n As Long
        If Long.TryParse(ReadString(key), n) Then Return n
        Return defaultValue
    End Function

    ''' <summary>
    ''' Sets key in sectionName and keeps every other line: the key's line is replaced, or the key
    ''' is added at the end of its section, or the section is added at the end of the file.
    ''' </summary>
    Public Sub Write(ByVal sectionName As String, ByVal key As String, ByVal value As String)
        Dim lines As New List(Of String)(ReadLines())
        Dim current As String = Nothing
        Dim lastOfSection As Integer = -1
        For i As Integer = 0 To lines.Count - 1
            Dim t As String = lines(i).Trim()
            If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                current = t.Substring(1, t.Length - 2).Trim()
                If String.Equals(current, sectionName, StringComparison.OrdinalIgnoreCase) Then lastOfSection = i
            ElseIf String.Equals(current, sectionName, StringComparison.OrdinalIgnoreCase) Then
                Dim eq As Integer = t.IndexOf("="c)
                If eq > 0 AndAlso Not t.StartsWith(";") AndAlso String.Equals(t.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    lines(i) = key & "=" & value
                    WriteLines(lines)
                    Return
                End If
                If t <> "" Then lastOfSection = i
            End If
        Next
        If lastOfSection >= 0 Then
            lines.Insert(lastOfSection + 1, key & "=" & value)
        Else
            lines.Add("[" & sectionName & "]")
            lines.Add(key & "=" & value)
        End If
        WriteLines(lines)
    End Sub

    ' File.Exists is not asked: under Mono it says False for a path with backslashes that
    ' MONO_IOMAP still opens.
    Private Function ReadLines() As String()
        Try
            Return File.ReadAllText(mFileName).Replace(vbCr, "").Split(CChar(vbLf))
        Catch ex As Exception When TypeOf ex Is FileNotFoundException OrElse TypeOf ex Is DirectoryNotFoundException
            Return New String() {}
        End Try
    End Function

    Private Sub WriteLines(ByVal lines As List(Of String))
        While lines.Count > 0 AndAlso lines(lines.Count - 1) = ""
            lines.RemoveAt(lines.Count - 1)
        End While
        File.WriteAllText(mFileName, String.Join(vbCrLf, lines) & vbCrLf)
    End Sub
End Class
