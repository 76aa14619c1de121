Imports System.IO

''' <summary>
''' INI files ([Section] and Key=Value lines), read and written in managed code.
''' </summary>
Public Module modIni
    ''' <summary>
    ''' Gives the value of Key in Section, or Default where the file, the section or the key is missing.
    ''' </summary>
    Public Function iniGet(ByVal Section As String, ByVal Key As String, ByVal [Default] As String, ByVal FileName As String) As String
        If Not File.Exists(FileName) Then Return [Default]
        Dim lines As New List(Of String)(File.ReadAllLines(FileName))
        Dim Zeile As Integer = iniFind(lines, Section, Key, Nothing)
        If Zeile < 0 Then Return [Default]
        Return lines(Zeile).Substring(lines(Zeile).IndexOf("="c) + 1)
    End Function

    ''' <summary>
    ''' Replaces or adds the one entry Key=Value in Section and keeps the rest of the file.
    ''' </summary>
    Public Sub iniSet(ByVal Section As String, ByVal Key As String, ByVal Value As String, ByVal FileName As String)
        Dim lines As New List(Of String)
        If File.Exists(FileName) Then lines.AddRange(File.ReadAllLines(FileName))
        Dim Ende As Integer
        Dim Zeile As Integer = iniFind(lines, Section, Key, Ende)
        If Zeile >= 0 Then
            lines(Zeile) = Key & "=" & Value
        ElseIf Ende >= 0 Then
            lines.Insert(Ende, Key & "=" & Value)
        Else
            lines.Add("[" & Section & "]")
            lines.Add(Key & "=" & Value)
        End If
        File.WriteAllLines(FileName, lines)
    End Sub

    ''' <summary>
    ''' The line of Key in Section, or -1; Ende is the line after the section's last entry, or -1
    ''' where the section is missing.
    ''' </summary>
    Private Function iniFind(ByVal lines As List(Of String), ByVal Section As String, ByVal Key As String, ByRef Ende As Integer) As Integer
        Ende = -1
        For i As Integer = 0 To lines.Count - 1
            Dim t As String = lines(i).Trim()
            If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                If Ende >= 0 Then Exit For
                If String.Equals(t.Substring(1, t.Length - 2).Trim(), Section, StringComparison.OrdinalIgnoreCase) Then Ende = i + 1
            ElseIf Ende >= 0 AndAlso t <> "" Then
                Dim p As Integer = t.IndexOf("="c)
                If p >= 0 AndAlso String.Equals(t.Substring(0, p).Trim(), Key, StringComparison.OrdinalIgnoreCase) Then Return i
                Ende = i + 1
            End If
        Next
        Return -1
    End Function
End Module
