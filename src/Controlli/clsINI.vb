Imports System.IO

Namespace Global.Controlli

    ''' <summary>
    ''' Plain INI text file: [SECTION] lines followed by KEY=value lines. Sections and keys are
    ''' matched without regard to case; a missing file, section or key reads as the default.
    ''' </summary>
    Public Module clsINI

        Public Function INI_LEGGI(ByVal file As String, ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            If Not System.IO.File.Exists(file) Then Return defaultValue
            Dim inSection As Boolean = False
            For Each line As String In System.IO.File.ReadAllLines(file)
                Dim t As String = line.Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                    inSection = String.Equals(t.Substring(1, t.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                ElseIf inSection AndAlso t.IndexOf("=") > 0 AndAlso String.Equals(t.Substring(0, t.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return t.Substring(t.IndexOf("=") + 1).Trim()
                End If
            Next
            Return defaultValue
        End Function

        ''' <summary>
        ''' Replaces the key in its section, or adds it after the section's last key (adding the
        ''' section at the end when missing). The file and its folder are created when missing.
        ''' </summary>
        Public Sub INI_SCRIVI(ByVal file As String, ByVal section As String, ByVal key As String, ByVal value As String)
            Dim lines As New List(Of String)
            If System.IO.File.Exists(file) Then lines.AddRange(System.IO.File.ReadAllLines(file))
            Dim newLine As String = key & "=" & value
            Dim inSection As Boolean = False
            Dim insertAt As Integer = -1
            For i As Integer = 0 To lines.Count - 1
                Dim t As String = lines(i).Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                    inSection = String.Equals(t.Substring(1, t.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                    If inSection Then insertAt = i + 1
                ElseIf inSection AndAlso t.IndexOf("=") > 0 Then
                    If String.Equals(t.Substring(0, t.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                        lines(i) = newLine
                        System.IO.File.WriteAllLines(file, lines)
                        Return
                    End If
                    insertAt = i + 1
                End If
            Next
            If insertAt < 0 Then
                lines.Add("[" & section & "]")
                insertAt = lines.Count
            End If
            lines.Insert(insertAt, newLine)
            Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(file))
            If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
            System.IO.File.WriteAllLines(file, lines)
        End Sub

    End Module

End Namespace
