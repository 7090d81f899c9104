Imports System.Globalization
Imports System.Net.NetworkInformation
Imports System.Numerics
Imports System.Security.Cryptography
Imports System.Text
''' <summary>
''' Key code, serial and trial helpers shared by frmMain, frmGame and frmRegister.
''' </summary>
Module modKeyCode
    ''' <summary>
    ''' Length of the trial in days, counted from the first start.
    ''' </summary>
    Private Const TrialDays As Integer = 30
    ''' <summary>
    ''' Days left in the trial, set by ExpireTrialVerify.
    ''' </summary>
    Public DRes As Integer

    ''' <summary>
    ''' The MD5 of the text, as hexadecimal.
    ''' </summary>
    Public Function GetHash(ByVal Testo As String) As String
        Using md5 As MD5 = MD5.Create()
            Dim hash() As Byte = md5.ComputeHash(Encoding.UTF8.GetBytes(Testo))
            Return BitConverter.ToString(hash).Replace("-", "")
        End Using
    End Function

    ''' <summary>
    ''' Turns the hexadecimal hash into decimal digits, in groups of Lunghezza joined by "-".
    ''' </summary>
    Public Function FormatKeyCode(ByVal Hash As String, ByVal Lunghezza As Integer) As String
        Dim cifre As String = BigInteger.Parse("0" & Hash, NumberStyles.HexNumber).ToString()
        Dim gruppi As New List(Of String)
        For i As Integer = 0 To cifre.Length - 1 Step Lunghezza
            gruppi.Add(Mid(cifre, i + 1, Lunghezza))
        Next
        Return String.Join("-", gruppi)
    End Function

    ''' <summary>
    ''' The physical address of this machine's first working network adapter, as text.
    ''' </summary>
    Public Function getMacAddress() As String
        For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            Dim address As String = nic.GetPhysicalAddress().ToString()
            If nic.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso address <> "" Then Return address
        Next
        Return ""
    End Function

    ''' <summary>
    ''' True once the trial is over. The first start is kept in the registry beside the other
    ''' settings; DRes gets the days left.
    ''' </summary>
    Public Function ExpireTrialVerify() As Boolean
        Dim primoAvvio As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Settings", "FirstRun", Nothing)
        If IsNothing(primoAvvio) Then
            primoAvvio = Today.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Settings", "FirstRun", primoAvvio)
        End If
        Dim inizio As Date = Date.ParseExact(primoAvvio, "yyyy-MM-dd", CultureInfo.InvariantCulture)
        DRes = TrialDays - CInt((Today - inizio).TotalDays)
        Return DRes <= 0
    End Function
End Module
