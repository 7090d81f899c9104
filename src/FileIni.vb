Imports System.IO
''' <summary>
''' An INI file: groups headed by a "[Name]" line, each holding "Key=Value" lines.
''' </summary>
Public Class FileIni
    Private ReadOnly Percorso As String
    Private ReadOnly Gruppi As New List(Of GruppoIni)

    Public Sub New(ByVal Percorso As String)
        Me.Percorso = Percorso
    End Sub

    ''' <summary>
    ''' Reads the file afresh, dropping whatever an earlier call read.
    ''' </summary>
    Public Sub Carica()
        Gruppi.Clear()
        Dim gruppo As GruppoIni = Nothing
        For Each riga As String In File.ReadAllLines(Percorso)
            riga = riga.Trim()
            If riga.StartsWith("[") Then
                gruppo = New GruppoIni(riga)
                Gruppi.Add(gruppo)
            ElseIf riga.Contains("=") AndAlso gruppo IsNot Nothing Then
                Dim uguale As Integer = riga.IndexOf("="c)
                gruppo.Chiavi.Add(New ChiaveIni(riga.Substring(0, uguale).Trim(), riga.Substring(uguale + 1).Trim()))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes every group and key back to the file.
    ''' </summary>
    Public Sub Salva()
        Dim righe As New List(Of String)
        For Each gruppo As GruppoIni In Gruppi
            righe.Add(gruppo.Nome)
            For Each chiave As ChiaveIni In gruppo.Chiavi
                righe.Add(chiave.Nome & "=" & chiave.Valore)
            Next
        Next
        File.WriteAllLines(Percorso, righe)
    End Sub

    ''' <summary>
    ''' The group whose header line is Nome, such as "[License]".
    ''' </summary>
    Public Function GetGruppoByNome(ByVal Nome As String) As GruppoIni
        Return Gruppi.Find(Function(g) g.Nome = Nome)
    End Function
End Class

Public Class GruppoIni
    Public ReadOnly Nome As String
    Public ReadOnly Chiavi As New List(Of ChiaveIni)

    Public Sub New(ByVal Nome As String)
        Me.Nome = Nome
    End Sub

    Public Function GetChiaveByNome(ByVal Nome As String) As ChiaveIni
        Return Chiavi.Find(Function(c) c.Nome = Nome)
    End Function
End Class

Public Class ChiaveIni
    Public ReadOnly Nome As String
    Public Valore As String

    Public Sub New(ByVal Nome As String, ByVal Valore As String)
        Me.Nome = Nome
        Me.Valore = Valore
    End Sub
End Class
