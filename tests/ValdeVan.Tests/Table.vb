Imports System.Runtime.ExceptionServices
''' <summary>
''' Plays the person in front of the program: answers frmInput with the smallest bet, 10, and each
''' message box with the given answer, from a timer that ticks inside the program's modal dialogs.
''' </summary>
Friend Class Punter
    Implements IDisposable
    Public Answer As DialogResult = DialogResult.Yes
    ''' <summary>The titles of the message boxes answered, in order.</summary>
    Public ReadOnly Questions As New List(Of String)
    ''' <summary>The texts of the notices (frmInfo) seen, in order.</summary>
    Public ReadOnly Notices As New List(Of String)
    Private NoticeShown As frmInfo
    Private WithEvents Clock As New Timer With {.Interval = 100}

    Public Sub New()
        Clock.Start()
    End Sub

    Private Sub Clock_Tick(sender As Object, e As EventArgs) Handles Clock.Tick
        Dim notice As frmInfo = Application.OpenForms.OfType(Of frmInfo)().FirstOrDefault(Function(f) f.Visible)
        If notice IsNot Nothing AndAlso (NoticeShown Is Nothing OrElse Notices.Last() <> notice.lblInfo.Text) Then
            Notices.Add(notice.lblInfo.Text)
        End If
        NoticeShown = notice
        For Each shown As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not shown.Visible Then Continue For
            If TypeOf shown Is frmInput Then
                Dim input As frmInput = shown
                input.cboPosta.SelectedItem = "10"
                input.btnGo.PerformClick()
            ElseIf shown.GetType().Name = "MessageBoxForm" Then
                Questions.Add(shown.Text)
                shown.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Dispose()
    End Sub
End Class

''' <summary>
''' The program's own forms and settings, as the tests reach them.
''' </summary>
Friend Module Table
    Public Const Settings As String = "HKEY_CURRENT_USER\SOFTWARE\CCG\Settings"

    Public ReadOnly Property Main As frmMain
        Get
            Return ValdeVan.My.Forms.frmMain
        End Get
    End Property

    Public ReadOnly Property Game As frmGame
        Get
            Return ValdeVan.My.Forms.frmGame
        End Get
    End Property

    ''' <summary>
    ''' Forgets every setting, score and trial start, as on a machine where the game never ran.
    ''' </summary>
    Public Sub FreshRegistry()
        ValdeVan.My.Computer.Registry.CurrentUser.DeleteSubKeyTree("SOFTWARE\CCG", False)
    End Sub

    ''' <summary>
    ''' Opens the table from the main window as the player does, runs body while it is open, and
    ''' closes it afterwards if body left it open.
    ''' </summary>
    Public Sub AtTheTable(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim start As New Timer With {.Interval = 100}
        AddHandler start.Tick,
            Sub()
                start.Stop()
                Try
                    body()
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                End Try
                If Game.Visible Then Game.Close()
            End Sub
        Main.Show()
        start.Start()
        Main.btnAlviNo.PerformClick()
        start.Dispose()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Plays a hand with no name given, at a new table each time, until one ends with the bank paid
    ''' to a winner (a hand may also end with all the money in the bank), then runs check there.
    ''' Each table runs before first, if given.
    ''' </summary>
    Public Sub AfterAWonHand(ByVal answer As DialogResult, ByVal check As Action(Of Punter), Optional ByVal before As Action = Nothing)
        Dim won As Boolean = False
        For attempt As Integer = 1 To 3
            AtTheTable(
                Sub()
                    Game.txtNome.Text = ""
                    If before IsNot Nothing Then before()
                    Using player As New Punter With {.Answer = answer}
                        Game.btnGo.PerformClick()
                        won = Banco = 0
                        If won Then check(player)
                    End Using
                End Sub)
            If won Then Return
        Next
        Assert.True(won)
    End Sub

    ''' <summary>
    ''' The pots of the seats in play and the bank hold all the money the table started with.
    ''' </summary>
    Public Sub AssertMoneyKept()
        Dim total As Integer = Banco
        For i As Integer = 0 To NPlayer
            total += Pot(i)
        Next
        Assert.Equal((NPlayer + 1) * Posta, total)
    End Sub

    ''' <summary>
    ''' Whether two pictures are the same art (each placeholder is one flat colour of its own).
    ''' </summary>
    Public Function SameArt(ByVal a As Image, ByVal b As Image) As Boolean
        Return DirectCast(a, Bitmap).GetPixel(0, 0) = DirectCast(b, Bitmap).GetPixel(0, 0)
    End Function

    ''' <summary>
    ''' Puts a stand-in for the system's opener (xdg-open) first on the PATH; it writes what it was
    ''' asked to open into a file, which Opened returns.
    ''' </summary>
    Public Sub FakeOpener()
        If OpenerFolder IsNot Nothing Then Return
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "loop-opener-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Dim script As String = IO.Path.Combine(folder, "xdg-open")
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > """ & folder & "/opened""" & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & script & """").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        OpenerFolder = folder
    End Sub

    Private OpenerFolder As String

    Public Function Opened() As String
        Dim file As String = IO.Path.Combine(OpenerFolder, "opened")
        For i As Integer = 1 To 50
            If IO.File.Exists(file) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Dim text As String = IO.File.ReadAllText(file)
        IO.File.Delete(file)
        Return text
    End Function
End Module
