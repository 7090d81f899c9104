''' <summary>
''' AlviNo
''' </summary>
Public Class frmMain

    Private Sub btnAlviNo_Click(sender As Object, e As EventArgs) Handles btnAlviNo.Click
        ' The button and the card image both open frmGame as a modal dialog.
        frmGame.ShowDialog()
    End Sub

    Private Sub imgCarta_Click(sender As Object, e As EventArgs) Handles imgCarta.Click
        frmGame.ShowDialog()
    End Sub

    Private Sub imgSlot_Click(sender As Object, e As EventArgs) Handles imgSlot.Click

        ' GameVersion holds "256" as a string through implicit conversion; changing either value
        ' changes the serial this machine expects.
        Dim GameName As String = "Loop" : Dim GameVersion As String = 256

        Dim MyUsername, MyDeviceMAC, MyUsernameHash, MyDeviceMACHash, GameNameHash, GameVersionHash, GameHash, GameSerial As String

        ' Username, Serial and ActivationID come from the [License] group of License.ini beside
        ' the executable; ActivationID goes into a shared variable and takes no part in this
        ' check.
        Dim ini As New FileIni(Application.StartupPath & "\License.ini")
        ini.Carica()
        MyUsername = ini.GetGruppoByNome("[License]").GetChiaveByNome("Username").Valore
        GameSerial = ini.GetGruppoByNome("[License]").GetChiaveByNome("Serial").Valore
        ActivationID = ini.GetGruppoByNome("[License]").GetChiaveByNome("ActivationID").Valore

        MyDeviceMAC = getMacAddress()

        MyUsernameHash = GetHash(MyUsername)
        ' The "CCG-" prefix is hashed with the MAC address, binding the serial to this device.
        MyDeviceMACHash = GetHash("CCG-" & MyDeviceMAC)
        GameNameHash = GetHash(GameName)
        GameVersionHash = GetHash(GameVersion)
        ' The four hashes are joined in the order username, device, name, version, hashed again
        ' and reshaped by FormatKeyCode, so Serial must be stored in that exact format.
        GameHash = GetHash(MyUsernameHash + MyDeviceMACHash + GameNameHash + GameVersionHash)
        GameHash = FormatKeyCode(GameHash, 4)

        ' On a mismatch the message box appears and the slot form is never opened.
        If GameHash <> GameSerial Then
            'Licenze errata
            Dim retmg As String = MessageBox.Show(msgLicense, msgTitleSlot, MessageBoxButtons.OK)
            Exit Sub
        End If

        frmAlviNoSlot.Close()


        frmAlviNoSlot.ShowDialog()
    End Sub

    Private Sub btnAlviNoSlot_Click(sender As Object, e As EventArgs) Handles btnAlviNoSlot.Click

        ' This repeats the check in imgSlot_Click, so any change to the serial formula must be
        ' made in both handlers.
        Dim GameName As String = "Loop" : Dim GameVersion As String = 256

        Dim MyUsername, MyDeviceMAC, MyUsernameHash, MyDeviceMACHash, GameNameHash, GameVersionHash, GameHash, GameSerial As String

        Dim ini As New FileIni(Application.StartupPath & "\License.ini")
        ini.Carica()
        MyUsername = ini.GetGruppoByNome("[License]").GetChiaveByNome("Username").Valore
        GameSerial = ini.GetGruppoByNome("[License]").GetChiaveByNome("Serial").Valore
        ActivationID = ini.GetGruppoByNome("[License]").GetChiaveByNome("ActivationID").Valore

        MyDeviceMAC = getMacAddress()

        MyUsernameHash = GetHash(MyUsername)
        MyDeviceMACHash = GetHash("CCG-" & MyDeviceMAC)
        GameNameHash = GetHash(GameName)
        GameVersionHash = GetHash(GameVersion)
        GameHash = GetHash(MyUsernameHash + MyDeviceMACHash + GameNameHash + GameVersionHash)
        GameHash = FormatKeyCode(GameHash, 4)

        If GameHash <> GameSerial Then
            'Licenze errata
            Dim retmg As String = MessageBox.Show(msgLicense, msgTitleSlot, MessageBoxButtons.OK)
            Exit Sub
        End If

        frmAlviNoSlot.Close()
        frmAlviNoSlot.ShowDialog()
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The registry lookup returns Nothing when the LANG value is missing; LangVerify's result
        ' must be set before LangStringMain applies the texts.
        DefaultLang = LangVerify(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Settings", "LANG", Nothing))
        LangStringMain()

        Me.Activate()
    End Sub
End Class
