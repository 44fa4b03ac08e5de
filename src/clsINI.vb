''' <summary>
''' Lettura e scrittura dei file INI (impostazioni del programma e file di configurazione):
''' righe [SEZIONE] e CHIAVE=valore. Sezioni e chiavi non distinguono maiuscole e minuscole.
''' </summary>
Public Class clsINI

    ''' <summary>
    ''' Restituisce il valore della chiave; file, sezione o chiave mancanti danno predefinito.
    ''' </summary>
    Public Shared Function INI_LEGGI(ByVal nomeFile As String, ByVal sezione As String, ByVal chiave As String, ByVal predefinito As String) As String
        If Not IO.File.Exists(nomeFile) Then Return predefinito
        Dim inSezione As Boolean = False
        For Each riga As String In IO.File.ReadAllLines(nomeFile)
            Dim r As String = riga.Trim()
            If r.StartsWith("[") And r.EndsWith("]") Then
                inSezione = String.Equals(r.Substring(1, r.Length - 2).Trim(), sezione, StringComparison.OrdinalIgnoreCase)
            ElseIf inSezione And r.IndexOf("=") > 0 Then
                If String.Equals(r.Substring(0, r.IndexOf("=")).Trim(), chiave, StringComparison.OrdinalIgnoreCase) Then
                    Return r.Substring(r.IndexOf("=") + 1).Trim()
                End If
            End If
        Next
        Return predefinito
    End Function

    ''' <summary>
    ''' Scrive la chiave nella sezione, creando cartella, file e sezione se mancano; le altre
    ''' chiavi restano come sono.
    ''' </summary>
    Public Shared Sub INI_SCRIVI(ByVal nomeFile As String, ByVal sezione As String, ByVal chiave As String, ByVal valore As String)
        Dim righe As New List(Of String)
        If IO.File.Exists(nomeFile) Then
            righe.AddRange(IO.File.ReadAllLines(nomeFile))
        ElseIf IO.Path.GetDirectoryName(nomeFile) <> "" Then
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(nomeFile))
        End If
        Dim inSezione As Boolean = False
        Dim fineSezione As Integer = -1
        For i As Integer = 0 To righe.Count - 1
            Dim r As String = righe(i).Trim()
            If r.StartsWith("[") And r.EndsWith("]") Then
                If inSezione Then Exit For
                inSezione = String.Equals(r.Substring(1, r.Length - 2).Trim(), sezione, StringComparison.OrdinalIgnoreCase)
                If inSezione Then fineSezione = i + 1
            ElseIf inSezione And r.IndexOf("=") > 0 Then
                If String.Equals(r.Substring(0, r.IndexOf("=")).Trim(), chiave, StringComparison.OrdinalIgnoreCase) Then
                    righe(i) = chiave & "=" & valore
                    IO.File.WriteAllLines(nomeFile, righe)
                    Exit Sub
                End If
                fineSezione = i + 1
            End If
        Next
        If fineSezione < 0 Then
            righe.Add("[" & sezione & "]")
            righe.Add(chiave & "=" & valore)
        Else
            righe.Insert(fineSezione, chiave & "=" & valore)
        End If
        IO.File.WriteAllLines(nomeFile, righe)
    End Sub

End Class
