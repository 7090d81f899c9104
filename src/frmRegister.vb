Imports ValdeVan.modKeyCode
Imports System.Resources

''' <summary>
''' Registration dialog that shows a machine key code, rebuilds the expected serial from the entered
''' name and that same machine value, and on a match saves name, serial and ActivationID into
''' License.ini in the startup folder.
''' </summary>
Public Class frmRegister

    ''' <summary>
    ''' Inputs to the serial derivation; MyProductName and FeatID are reset to fixed values on every
    ''' btnReg_Click.
    ''' </summary>
    Dim MyProductName As String
    Dim FeatID As String
    Dim ProdName As String
    Dim UserName As String

    ''' <summary>
    ''' GetHash results of each input, chained into MD5Hash, which after FormatKeyCode is the serial
    ''' the user must type.
    ''' </summary>
    Dim MD5UserName As String
    Dim MD5ProdName As String
    Dim MD5MyProductName As String
    Dim MD5FeatID As String
    Dim MD5Hash As String

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmRegister_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Captions are read from the resource set named after this form, so control text follows
        ' the resources, not the designer values.
        Dim resMan As ResourceManager = New ResourceManager("ValdeVan.frmRegister", GetType(frmRegister).Assembly)
        Me.Text = resMan.GetString("this")
        btnLicense.Text = resMan.GetString("btnLicense")
        btnPurchase.Text = resMan.GetString("btnPurchase")
        btnReg.Text = resMan.GetString("btnReg")
        btnRegister.Text = resMan.GetString("btnRegister")
        Cancel_Button.Text = resMan.GetString("Cancel_Button")
        lblInfo.Text = resMan.GetString("lblInfo")
        lblNome.Text = resMan.GetString("lblNome")
        lblSerial.Text = resMan.GetString("lblSerial")
        lblCode.Text = resMan.GetString("lblCode")

        ' These receive message strings, success and failure, that btnReg_Click later puts into
        ' lblRegistration.
        lblRegistration1 = resMan.GetString("lblRegistration1")
        lblRegistration2 = resMan.GetString("lblRegistration2")

        Dim File As FileIni = New FileIni(Application.StartupPath & "\License.ini")
        File.Carica()
        ActivationID = File.GetGruppoByNome("[License]").GetChiaveByNome("ActivationID").Valore

        ' The key code pairs the "CCG-" prefix with getMacAddress, the same value btnReg_Click
        ' hashes, so the two must change together.
        txtKeyCode.Text = "CCG-" & getMacAddress()
    End Sub

    Private Sub btnRegister_Click(sender As Object, e As EventArgs) Handles btnRegister.Click
        gboKeyCode.Visible = True
    End Sub

    Private Sub btnReg_Click(sender As Object, e As EventArgs) Handles btnReg.Click
        Dim File As FileIni = New FileIni(Application.StartupPath & "\License.ini")
        File.Carica()
        ActivationID = File.GetGruppoByNome("[License]").GetChiaveByNome("ActivationID").Valore
        ' A blank ActivationID falls back to the displayed key code, so the first successful
        ' registration stores that value.
        If ActivationID = "" Then
            ActivationID = "CCG-" + getMacAddress()
        End If

        MyProductName = "Loop"
        ' FeatID is a String, so 256 is kept as the text "256" before hashing.
        FeatID = 256

        ProdName = getMacAddress()
        UserName = Trim(txtNome.Text)

        ' Each part is hashed alone and the four results are joined in this fixed order before a
        ' second hash; changing the order, the "CCG-" prefix or either constant changes every
        ' valid serial.
        MD5UserName = GetHash(UserName)
        MD5ProdName = GetHash("CCG-" & ProdName)
        MD5MyProductName = GetHash(MyProductName)
        MD5FeatID = GetHash(FeatID)

        MD5Hash = GetHash(MD5UserName & MD5ProdName & MD5MyProductName & MD5FeatID)
        MD5Hash = FormatKeyCode(MD5Hash, 4)

        ' Only surrounding spaces are trimmed from the typed serial, so it must match
        ' FormatKeyCode's layout exactly.
        If MD5Hash = Trim(txtSerial.Text) Then
            lblRegistration.Text = lblRegistration1
            lblRegistration.ForeColor = Color.DarkGreen

            ' Reloads the file so the three keys are set on its current contents before Salva
            ' writes them back.
            File.Carica()
            File.GetGruppoByNome("[License]").GetChiaveByNome("Username").Valore = UserName
            File.GetGruppoByNome("[License]").GetChiaveByNome("Serial").Valore = MD5Hash
            File.GetGruppoByNome("[License]").GetChiaveByNome("ActivationID").Valore = ActivationID
            File.Salva()
        Else
            lblRegistration.Text = lblRegistration2
            lblRegistration.ForeColor = Color.DarkRed
        End If
    End Sub

    Private Sub btnKeyGen_Click(sender As Object, e As EventArgs)
        My.Forms.frmRegister.Show()
    End Sub

    Private Sub btnLicense_Click(sender As Object, e As EventArgs) Handles btnLicense.Click
        Dim OpenWithNotepad As String = System.IO.Path.Combine(Application.StartupPath, "Licenza.txt")
        ' The path is wrapped in quotes so a startup folder with spaces reaches xdg-open as one
        ' argument.
        Process.Start("xdg-open", """" & OpenWithNotepad & """")
    End Sub

    Private Sub btnPurchase_Click(sender As Object, e As EventArgs) Handles btnPurchase.Click
        Dim sURL As String
        sURL = "https://shop.example/loop"
        Process.Start("xdg-open", sURL)
    End Sub

    Private Sub frmRegister_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

    End Sub
End Class
