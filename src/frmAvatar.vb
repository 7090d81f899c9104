''' <summary>
''' Lets the player pick one of twenty avatar pictures and copies the choice onto the game form.
''' Each radio button and each thumbnail click writes a number from 1 to 20 into Avatar, so Avatar
''' holds the latest pick while the form is open. When the close button is clicked, that number
''' selects the matching resource, G1 to G20. The picture goes into both picture boxes on frmGame,
''' and then this form closes. On load, the title and the captions of the close button and group box
''' are read from a resource set for the current UI culture.
''' </summary>
Public Class frmAvatar
    ' associo all'avatar la stessa immagine in frmGame
    Private Sub btnChiudi_Click(sender As Object, e As EventArgs) Handles btnChiudi.Click
        ' Avatar is read only here, when the form closes, so the last pick before the click wins.
        ' Each case loads the resource with the same number into both frmGame pictures. For
        ' example, Avatar = 7 puts G7 into imgAvatar and imgG1. A value outside 1 to 20 matches no
        ' case, and both frmGame pictures stay as they were.
        Select Case Avatar
            Case 1
                frmGame.imgAvatar.Image = My.Resources.G1
                frmGame.imgG1.Image = My.Resources.G1
            Case 2
                frmGame.imgAvatar.Image = My.Resources.G2
                frmGame.imgG1.Image = My.Resources.G2
            Case 3
                frmGame.imgAvatar.Image = My.Resources.G3
                frmGame.imgG1.Image = My.Resources.G3
            Case 4
                frmGame.imgAvatar.Image = My.Resources.G4
                frmGame.imgG1.Image = My.Resources.G4
            Case 5
                frmGame.imgAvatar.Image = My.Resources.G5
                frmGame.imgG1.Image = My.Resources.G5
            Case 6
                frmGame.imgAvatar.Image = My.Resources.G6
                frmGame.imgG1.Image = My.Resources.G6
            Case 7
                frmGame.imgAvatar.Image = My.Resources.G7
                frmGame.imgG1.Image = My.Resources.G7
            Case 8
                frmGame.imgAvatar.Image = My.Resources.G8
                frmGame.imgG1.Image = My.Resources.G8
            Case 9
                frmGame.imgAvatar.Image = My.Resources.G9
                frmGame.imgG1.Image = My.Resources.G9
            Case 10
                frmGame.imgAvatar.Image = My.Resources.G10
                frmGame.imgG1.Image = My.Resources.G10
            Case 11
                frmGame.imgAvatar.Image = My.Resources.G11
                frmGame.imgG1.Image = My.Resources.G11
            Case 12
                frmGame.imgAvatar.Image = My.Resources.G12
                frmGame.imgG1.Image = My.Resources.G12
            Case 13
                frmGame.imgAvatar.Image = My.Resources.G13
                frmGame.imgG1.Image = My.Resources.G13
            Case 14
                frmGame.imgAvatar.Image = My.Resources.G14
                frmGame.imgG1.Image = My.Resources.G14
            Case 15
                frmGame.imgAvatar.Image = My.Resources.G15
                frmGame.imgG1.Image = My.Resources.G15
            Case 16
                frmGame.imgAvatar.Image = My.Resources.G16
                frmGame.imgG1.Image = My.Resources.G16
            Case 17
                frmGame.imgAvatar.Image = My.Resources.G17
                frmGame.imgG1.Image = My.Resources.G17
            Case 18
                frmGame.imgAvatar.Image = My.Resources.G18
                frmGame.imgG1.Image = My.Resources.G18
            Case 19
                frmGame.imgAvatar.Image = My.Resources.G19
                frmGame.imgG1.Image = My.Resources.G19
            Case 20
                frmGame.imgAvatar.Image = My.Resources.G20
                frmGame.imgG1.Image = My.Resources.G20
        End Select
        ' The form closes after the Select Case on every path, including when no case matched, so
        ' clicking the button always dismisses the form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged is raised both when a radio button gains its check and when it loses it. The
    ''' Checked test lets only the newly checked button write its number, and the handler for the
    ''' button being cleared leaves Avatar alone. The same pattern repeats for buttons 2 to 20, each
    ''' writing its own number.
    ''' </summary>
    Private Sub rboAvatar1_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar1.CheckedChanged
        If rboAvatar1.Checked Then Avatar = 1
    End Sub

    Private Sub rboAvatar2_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar2.CheckedChanged
        If rboAvatar2.Checked Then Avatar = 2
    End Sub

    Private Sub rboAvatar3_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar3.CheckedChanged
        If rboAvatar3.Checked Then Avatar = 3
    End Sub

    Private Sub rboAvatar4_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar4.CheckedChanged
        If rboAvatar4.Checked Then Avatar = 4
    End Sub

    Private Sub rboAvatar5_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar5.CheckedChanged
        If rboAvatar5.Checked Then Avatar = 5
    End Sub

    Private Sub rboAvatar6_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar6.CheckedChanged
        If rboAvatar6.Checked Then Avatar = 6
    End Sub

    Private Sub rboAvatar7_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar7.CheckedChanged
        If rboAvatar7.Checked Then Avatar = 7
    End Sub

    Private Sub rboAvatar8_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar8.CheckedChanged
        If rboAvatar8.Checked Then Avatar = 8
    End Sub

    Private Sub rboAvatar9_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar9.CheckedChanged
        If rboAvatar9.Checked Then Avatar = 9
    End Sub

    Private Sub rboAvatar10_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar10.CheckedChanged
        If rboAvatar10.Checked Then Avatar = 10
    End Sub

    ''' <summary>
    ''' The number each handler writes must match the Gn resource in the case with the same number
    ''' at close time, or the picture placed on frmGame would differ from the one chosen.
    ''' </summary>
    Private Sub rboAvatar11_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar11.CheckedChanged
        If rboAvatar11.Checked Then Avatar = 11
    End Sub

    Private Sub rboAvatar12_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar12.CheckedChanged
        If rboAvatar12.Checked Then Avatar = 12
    End Sub

    Private Sub rboAvatar13_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar13.CheckedChanged
        If rboAvatar13.Checked Then Avatar = 13
    End Sub

    Private Sub rboAvatar14_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar14.CheckedChanged
        If rboAvatar14.Checked Then Avatar = 14
    End Sub

    Private Sub rboAvatar15_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar15.CheckedChanged
        If rboAvatar15.Checked Then Avatar = 15
    End Sub

    Private Sub rboAvatar16_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar16.CheckedChanged
        If rboAvatar16.Checked Then Avatar = 16
    End Sub

    Private Sub rboAvatar17_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar17.CheckedChanged
        If rboAvatar17.Checked Then Avatar = 17
    End Sub

    Private Sub rboAvatar18_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar18.CheckedChanged
        If rboAvatar18.Checked Then Avatar = 18
    End Sub

    Private Sub rboAvatar19_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar19.CheckedChanged
        If rboAvatar19.Checked Then Avatar = 19
    End Sub

    ''' <summary>
    ''' This is the last radio handler, and 20 is the highest value any handler here writes, which
    ''' matches the last case at close time.
    ''' </summary>
    Private Sub rboAvatar20_CheckedChanged(sender As Object, e As EventArgs) Handles rboAvatar20.CheckedChanged
        If rboAvatar20.Checked Then Avatar = 20
    End Sub

    ''' <summary>
    ''' Load runs before the form is first shown, so the captions are in place when it appears. No
    ''' other control text is changed here.
    ''' </summary>
    Private Sub frmAvatar_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' inizializza la form nella lingua corrente
        ' inizializza i controlli

        Dim rm As New Resources.ResourceManager("ValdeVan.frmAvatar", GetType(frmAvatar).Assembly)

        ' The ResourceManager looks up the base name ValdeVan.frmAvatar in the assembly that holds
        ' this form. It uses the resource set for the current UI culture and falls back to the
        ' neutral set when a culture-specific entry is missing. A key found in neither gives
        ' Nothing, which leaves the caption empty.
        Me.Text = rm.GetString("this.text")
        btnChiudi.Text = rm.GetString("btnChiudi.Text")
        ' Each of these three lookups reads its own key, so their order does not change the
        ' result.
        gboAvatar.Text = rm.GetString("gboAvatar.Text")

    End Sub
    ''' <summary>
    ''' Clicking a thumbnail also selects its radio button, so the picture and the button stay in
    ''' step. Setting Checked to True raises rboAvatar1's CheckedChanged, which already writes 1.
    ''' The assignment on the next line writes the same number, so Avatar is 1 either way, even when
    ''' the button was already checked and no event fires.
    ''' </summary>
    Private Sub imgAvatar1_Click(sender As Object, e As EventArgs) Handles imgAvatar1.Click
        rboAvatar1.Checked = True
        Avatar = 1
    End Sub

    Private Sub imgAvatar2_Click(sender As Object, e As EventArgs) Handles imgAvatar2.Click
        rboAvatar2.Checked = True
        Avatar = 2
    End Sub

    Private Sub imgAvatar3_Click(sender As Object, e As EventArgs) Handles imgAvatar3.Click
        rboAvatar3.Checked = True
        Avatar = 3
    End Sub

    Private Sub imgAvatar4_Click(sender As Object, e As EventArgs) Handles imgAvatar4.Click
        rboAvatar4.Checked = True
        Avatar = 4
    End Sub

    Private Sub imgAvatar5_Click(sender As Object, e As EventArgs) Handles imgAvatar5.Click
        rboAvatar5.Checked = True
        Avatar = 5
    End Sub

    Private Sub imgAvatar6_Click(sender As Object, e As EventArgs) Handles imgAvatar6.Click
        rboAvatar6.Checked = True
        Avatar = 6
    End Sub

    Private Sub imgAvatar7_Click(sender As Object, e As EventArgs) Handles imgAvatar7.Click
        rboAvatar7.Checked = True
        Avatar = 7
    End Sub

    Private Sub imgAvatar8_Click(sender As Object, e As EventArgs) Handles imgAvatar8.Click
        rboAvatar8.Checked = True
        Avatar = 8
    End Sub

    Private Sub imgAvatar9_Click(sender As Object, e As EventArgs) Handles imgAvatar9.Click
        rboAvatar9.Checked = True
        Avatar = 9
    End Sub

    ''' <summary>
    ''' Thumbnails 2 to 20 follow the same rule. For example, thumbnail 10 checks rboAvatar10 and
    ''' sets Avatar to 10, so the close button then loads G10.
    ''' </summary>
    Private Sub imgAvatar10_Click(sender As Object, e As EventArgs) Handles imgAvatar10.Click
        rboAvatar10.Checked = True
        Avatar = 10
    End Sub

    Private Sub imgAvatar11_Click(sender As Object, e As EventArgs) Handles imgAvatar11.Click
        rboAvatar11.Checked = True
        Avatar = 11
    End Sub

    Private Sub imgAvatar12_Click(sender As Object, e As EventArgs) Handles imgAvatar12.Click
        rboAvatar12.Checked = True
        Avatar = 12
    End Sub

    Private Sub imgAvatar13_Click(sender As Object, e As EventArgs) Handles imgAvatar13.Click
        rboAvatar13.Checked = True
        Avatar = 13
    End Sub

    Private Sub imgAvatar14_Click(sender As Object, e As EventArgs) Handles imgAvatar14.Click
        rboAvatar14.Checked = True
        Avatar = 14
    End Sub

    Private Sub imgAvatar15_Click(sender As Object, e As EventArgs) Handles imgAvatar15.Click
        rboAvatar15.Checked = True
        Avatar = 15
    End Sub

    Private Sub imgAvatar16_Click(sender As Object, e As EventArgs) Handles imgAvatar16.Click
        rboAvatar16.Checked = True
        Avatar = 16
    End Sub

    Private Sub imgAvatar17_Click(sender As Object, e As EventArgs) Handles imgAvatar17.Click
        rboAvatar17.Checked = True
        Avatar = 17
    End Sub

    Private Sub imgAvatar18_Click(sender As Object, e As EventArgs) Handles imgAvatar18.Click
        rboAvatar18.Checked = True
        Avatar = 18
    End Sub

    Private Sub imgAvatar19_Click(sender As Object, e As EventArgs) Handles imgAvatar19.Click
        rboAvatar19.Checked = True
        Avatar = 19
    End Sub

    ''' <summary>
    ''' For the last thumbnail, clicking it and then the close button puts G20 into both frmGame
    ''' pictures.
    ''' </summary>
    Private Sub imgAvatar20_Click(sender As Object, e As EventArgs) Handles imgAvatar20.Click
        rboAvatar20.Checked = True
        Avatar = 20
    End Sub

    ''' <summary>
    ''' Entering the group box runs no code, since the radio and thumbnail handlers record the
    ''' selection.
    ''' </summary>
    Private Sub gboAvatar_Enter(sender As Object, e As EventArgs) Handles gboAvatar.Enter

    End Sub
End Class
