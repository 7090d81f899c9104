Namespace My.Resources

    ''' <summary>
    ''' A strongly-typed resource module, for looking up localized strings, images and sounds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ValdeVan.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Ambiente() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ambiente", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ambiente2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ambiente2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ambiente3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ambiente3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ambiente4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ambiente4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AmbienteBefana() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AmbienteBefana", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AmbienteCapodanno() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AmbienteCapodanno", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AmbienteEaster() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AmbienteEaster", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AmbienteFerragosto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AmbienteFerragosto", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AmbienteFish() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AmbienteFish", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AmbienteHalloween() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AmbienteHalloween", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AmbienteXMas() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AmbienteXMas", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Audio_off() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Audio_off", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Audio_on() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Audio_on", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BancoScore() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BancoScore", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Carta() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Carta", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Corna() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Corna", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Esci1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Esci1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G5", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G6", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G7", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G8", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G9", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G10", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G11() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G11", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G12() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G12", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G13", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G14() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G14", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G15() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G15", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G17() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G17", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G18() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G18", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G19() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G19", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property G20() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("G20", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Insert_Coin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Insert_Coin", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Leaderboard() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Leaderboard", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LoopAnimate() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LoopAnimate", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pietra() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pietra", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Slot_Cover3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Slot_Cover3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Start() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Start", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property YouWin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("YouWin", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chips_red_512() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chips_red_512", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover_logo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover_logo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover2", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover3", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover4() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover4", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover5", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover6() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover6", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover7() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover7", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover8() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover8", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover9() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover9", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cover10() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("cover10", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dito_medio() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dito_medio", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forbici() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("forbici", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property frameWin() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("frameWin", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property loopMov() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("loopMov", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lucertola() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lucertola", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pistola() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pistola", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pollice_down() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("pollice_down", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property run() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("run", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property spock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("spock", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bet_Max() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Bet_Max", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Bet_One() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Bet_One", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Bet_Two() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Bet_Two", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Choice() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Choice", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property GOCarta() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("GOCarta", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property LoopGame() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("LoopGame", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Mischia() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Mischia", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Numeric_Loop() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Numeric_Loop", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Payout() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Payout", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Perso() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Perso", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Playnow() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Playnow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Puntata() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Puntata", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Rilancio() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Rilancio", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Scarto() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Scarto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ScopriCarta() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("ScopriCarta", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Spin2() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Spin2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WinGame() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("WinGame", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WinMatch() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("WinMatch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property win() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("win", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Nomi() As String
            Get
                Return ResourceManager.GetString("Nomi", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Nomi_en() As String
            Get
                Return ResourceManager.GetString("Nomi_en", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
