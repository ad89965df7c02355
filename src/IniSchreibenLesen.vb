''' <summary>
''' Settings in a plain-text ini file, Einstellungen.ini in the program's folder: "[Section]" lines
''' with "Key=Value" lines under them.
''' </summary>
Module IniSchreibenLesen

    Private ReadOnly IniDatei As String = Application.StartupPath & "\Einstellungen.ini"

    ''' <summary>
    ''' Replaces the key's value in its section, or adds the key, the section or the file.
    ''' </summary>
    Public Sub Ini_Bezeichner00_schreiben(ByVal Sektion As String, ByVal Schluessel As String, ByVal Wert As String)
        Dim Zeilen As List(Of String) = ZeilenLesen()
        Dim Ende As Integer
        Dim i As Integer = ZeileSuchen(Zeilen, Sektion, Schluessel, Ende)

        If i >= 0 Then
            Zeilen(i) = Schluessel & "=" & Wert
        ElseIf Ende >= 0 Then
            Zeilen.Insert(Ende, Schluessel & "=" & Wert)
        Else
            Zeilen.Add("[" & Sektion & "]")
            Zeilen.Add(Schluessel & "=" & Wert)
        End If
        System.IO.File.WriteAllLines(IniDatei, Zeilen)
    End Sub

    ''' <summary>
    ''' Returns the key's value, or "Fehler" when the file, the section or the key is missing.
    ''' </summary>
    Public Function Ini_Bezeichner00_lesen(ByVal Sektion As String, ByVal Schluessel As String) As String
        Dim Zeilen As List(Of String) = ZeilenLesen()
        Dim Ende As Integer
        Dim i As Integer = ZeileSuchen(Zeilen, Sektion, Schluessel, Ende)

        If i = -1 Then Return "Fehler"
        Return Zeilen(i).Substring(Schluessel.Length + 1)
    End Function

    Private Function ZeilenLesen() As List(Of String)
        Dim Zeilen As New List(Of String)
        If System.IO.File.Exists(IniDatei) Then Zeilen.AddRange(System.IO.File.ReadAllLines(IniDatei))
        Return Zeilen
    End Function

    ''' <summary>
    ''' Returns the index of the key's line in its section, or -1. Ende is the index after the
    ''' section's last line, where a new key goes, or -1 when there is no such section.
    ''' </summary>
    Private Function ZeileSuchen(ByVal Zeilen As List(Of String), ByVal Sektion As String, ByVal Schluessel As String, ByRef Ende As Integer) As Integer
        Ende = -1
        For i As Integer = 0 To Zeilen.Count - 1
            If Zeilen(i).StartsWith("[") Then
                If Ende >= 0 Then Exit For
                If Zeilen(i) = "[" & Sektion & "]" Then Ende = i + 1
            ElseIf Ende >= 0 Then
                If Zeilen(i).StartsWith(Schluessel & "=") Then Return i
                Ende = i + 1
            End If
        Next
        Return -1
    End Function
End Module
