Imports System.IO
''' <summary>
''' Lecture et écriture des fichiers .ini ([Section] puis Cle=Valeur), comme le faisaient
''' GetPrivateProfileString et WritePrivateProfileString.
''' </summary>
Public Module FichierINI

    ''' <summary>
    ''' Returns the value of the first Cle line under Section, with the section and key matched
    ''' ignoring case and the value trimmed; a missing file, section or key gives ValeurParDefaut.
    ''' </summary>
    Public Function LitDansFichierIni(ByVal Section As String, ByVal Cle As String, ByVal Fichier As String, ByVal ValeurParDefaut As String) As String
        Dim SectionCourante As String = ""
        If Not File.Exists(Fichier) Then Return ValeurParDefaut
        For Each Ligne As String In File.ReadAllLines(Fichier)
            Ligne = Ligne.Trim()
            If Ligne.StartsWith("[") And Ligne.EndsWith("]") Then
                ' A header line switches the current section, and key lines before any header
                ' count as section "".
                SectionCourante = Ligne.Substring(1, Ligne.Length - 2).Trim()
            ElseIf String.Compare(SectionCourante, Section, True) = 0 And Ligne.Contains("=") Then
                If String.Compare(Ligne.Substring(0, Ligne.IndexOf("=")).Trim(), Cle, True) = 0 Then
                    Return Ligne.Substring(Ligne.IndexOf("=") + 1).Trim()
                End If
            End If
        Next
        Return ValeurParDefaut
    End Function

    ''' <summary>
    ''' Replaces the first matching key line in place; otherwise it inserts a new line after the
    ''' section's last line, creating the section at the end of the file when it is absent.
    ''' </summary>
    Public Sub EcritDansFichierIni(ByVal Section As String, ByVal Cle As String, ByVal Valeur As String, ByVal Fichier As String)
        Dim Lignes As New List(Of String)
        Dim SectionCourante As String = ""
        Dim FinSection As Integer = -1
        If File.Exists(Fichier) Then Lignes.AddRange(File.ReadAllLines(Fichier))
        For i As Integer = 0 To Lignes.Count - 1
            Dim Ligne As String = Lignes(i).Trim()
            If Ligne.StartsWith("[") And Ligne.EndsWith("]") Then
                SectionCourante = Ligne.Substring(1, Ligne.Length - 2).Trim()
            ElseIf String.Compare(SectionCourante, Section, True) = 0 And Ligne.Contains("=") Then
                If String.Compare(Ligne.Substring(0, Ligne.IndexOf("=")).Trim(), Cle, True) = 0 Then
                    ' The rewritten line uses Cle as passed, so the key's spelling in the file can
                    ' change.
                    Lignes(i) = Cle & "=" & Valeur
                    File.WriteAllLines(Fichier, Lignes)
                    Exit Sub
                End If
            End If
            ' FinSection ends on the last line of the section, header included. With
            ' "[A]","x=1","[B]", writing A/z=3 gives FinSection 1, so z=3 goes before "[B]".
            If String.Compare(SectionCourante, Section, True) = 0 Then FinSection = i
        Next
        If FinSection = -1 Then
            Lignes.Add("[" & Section & "]")
            FinSection = Lignes.Count - 1
        End If
        Lignes.Insert(FinSection + 1, Cle & "=" & Valeur)
        File.WriteAllLines(Fichier, Lignes)
    End Sub

End Module
