''' <summary>
''' Lets the user pick one of ten cover images and applies the choice when the form is closed with
''' btnChiudi. The only shared state is modAlviNo.Cover, which holds a zero-based index from 0 to 9.
''' Checking a radio button stores its index there, and clicking an image checks the matching radio
''' button and stores the same index directly. Closing passes the stored index to
''' modAlviNo.CambiaCover. On load, the window title and the captions are read from the form's
''' embedded resources.
''' </summary>
Public Class frmCover
    ''' <summary>
    ''' This applies whatever index modAlviNo.Cover holds at click time. If no cover was chosen in
    ''' this form, the value stored earlier is passed on unchanged.
    ''' </summary>
    Private Sub btnChiudi_Click(sender As Object, e As EventArgs) Handles btnChiudi.Click
        'esco inserendo un'immagine di cover sul menu principale
        Call modAlviNo.CambiaCover(modAlviNo.Cover)
        Me.Close()
    End Sub

    Private Sub rboCover1_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover1.CheckedChanged
        ' CheckedChanged also fires when a button loses its check, so the guard lets only the
        ' newly checked button write its index.
        If rboCover1.Checked Then
            ' The mapping is offset by one: rboCover1 stores 0 and rboCover10 stores 9. Each of
            ' the other handlers follows the same rule.
            modAlviNo.Cover = 0
        End If
    End Sub

    Private Sub rboCover2_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover2.CheckedChanged
        If rboCover2.Checked Then
            modAlviNo.Cover = 1
        End If
    End Sub

    Private Sub rboCover3_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover3.CheckedChanged
        If rboCover3.Checked Then
            modAlviNo.Cover = 2
        End If
    End Sub

    Private Sub rboCover4_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover4.CheckedChanged
        If rboCover4.Checked Then
            modAlviNo.Cover = 3
        End If
    End Sub

    Private Sub rboCover5_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover5.CheckedChanged
        If rboCover5.Checked Then
            modAlviNo.Cover = 4
        End If
    End Sub

    Private Sub rboCover6_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover6.CheckedChanged
        If rboCover6.Checked Then
            modAlviNo.Cover = 5
        End If
    End Sub

    Private Sub rboCover7_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover7.CheckedChanged
        If rboCover7.Checked Then
            modAlviNo.Cover = 6
        End If
    End Sub

    Private Sub rboCover8_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover8.CheckedChanged
        If rboCover8.Checked Then
            modAlviNo.Cover = 7
        End If
    End Sub

    Private Sub rboCover9_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover9.CheckedChanged
        If rboCover9.Checked Then
            modAlviNo.Cover = 8
        End If
    End Sub

    Private Sub rboCover10_CheckedChanged(sender As Object, e As EventArgs) Handles rboCover10.CheckedChanged
        If rboCover10.Checked Then
            modAlviNo.Cover = 9
        End If
    End Sub

    Private Sub imgCover6_Click(sender As Object, e As EventArgs) Handles imgCover6.Click
        ' Setting Checked raises rboCover6_CheckedChanged only when the value actually changes. If
        ' rboCover6 is already checked, no event fires, and the next line still makes sure Cover
        ' is 5.
        rboCover6.Checked = True
        modAlviNo.Cover = 5
    End Sub

    Private Sub frmCover_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim nuovaRisorsa As Resources.ResourceManager
        ' The manager looks up the strings for the current UI culture among this assembly's
        ' resources under the base name shown. It falls back to the neutral resources when there
        ' is no culture-specific entry.
        nuovaRisorsa = New Global.System.Resources.ResourceManager("ValdeVan.frmCover", GetType(frmCover).Assembly)

        Me.Text = nuovaRisorsa.GetString("this.text")
        btnChiudi.Text = nuovaRisorsa.GetString("btnChiudi.Text")
        gboCover.Text = nuovaRisorsa.GetString("gboCover.Text")

    End Sub

    ''' <summary>
    ''' This and every later image handler repeat the imgCover6 pattern. For example, clicking
    ''' imgCover1 checks rboCover1 and sets Cover to 0.
    ''' </summary>
    Private Sub imgCover1_Click(sender As Object, e As EventArgs) Handles imgCover1.Click
        rboCover1.Checked = True
        modAlviNo.Cover = 0
    End Sub

    Private Sub imgCover2_Click(sender As Object, e As EventArgs) Handles imgCover2.Click
        rboCover2.Checked = True
        modAlviNo.Cover = 1
    End Sub

    Private Sub imgCover3_Click(sender As Object, e As EventArgs) Handles imgCover3.Click
        rboCover3.Checked = True
        modAlviNo.Cover = 2
    End Sub

    Private Sub imgCover4_Click(sender As Object, e As EventArgs) Handles imgCover4.Click
        rboCover4.Checked = True
        modAlviNo.Cover = 3
    End Sub

    Private Sub imgCover5_Click(sender As Object, e As EventArgs) Handles imgCover5.Click
        rboCover5.Checked = True
        modAlviNo.Cover = 4
    End Sub

    Private Sub imgCover7_Click(sender As Object, e As EventArgs) Handles imgCover7.Click
        rboCover7.Checked = True
        modAlviNo.Cover = 6
    End Sub

    Private Sub imgCover8_Click(sender As Object, e As EventArgs) Handles imgCover8.Click
        rboCover8.Checked = True
        modAlviNo.Cover = 7
    End Sub

    Private Sub imgCover9_Click(sender As Object, e As EventArgs) Handles imgCover9.Click
        rboCover9.Checked = True
        modAlviNo.Cover = 8
    End Sub

    ''' <summary>
    ''' The last image maps to index 9, the highest value any handler in this form stores.
    ''' </summary>
    Private Sub imgCover10_Click(sender As Object, e As EventArgs) Handles imgCover10.Click
        rboCover10.Checked = True
        modAlviNo.Cover = 9
    End Sub

    Private Sub gboCover_Enter(sender As Object, e As EventArgs) Handles gboCover.Enter

    End Sub
End Class
