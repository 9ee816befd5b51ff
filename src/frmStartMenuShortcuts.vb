Public Class frmStartMenuShortcuts
    ''' <summary>
    ''' Writes an Internet shortcut into the current user's Start Menu folder, named after Title.
    ''' Title is used as the file name, so it may only hold characters valid in a Windows file name.
    ''' For example, "NFL.com" becomes "&lt;Start Menu&gt;\NFL.com.url".
    ''' </summary>
    Sub CreateShortcut(ByVal Title As String, ByVal URL As String)
        Dim FileWriter As System.IO.StreamWriter
        Dim Path As String
        Path = System.Environment.GetFolderPath(Environment.SpecialFolder.StartMenu)
        ' File.CreateText replaces any file of the same name, so clicking a button twice leaves
        ' one shortcut. A shortcut stays in place until the user deletes it.
        FileWriter = System.IO.File.CreateText(Path & "\" & Title & ".url")
        ' Windows reads a .url file only when this section header comes first and the target is on
        ' a URL= line.
        FileWriter.WriteLine("[InternetShortcut]")
        FileWriter.WriteLine("URL=" & URL)
        FileWriter.Close()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' AcceptButton and CancelButton route Enter and Esc to these two handlers. Both only close the
    ''' window, and any shortcuts already written stay.
    ''' </summary>
    Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        ' This needs Internet Explorer at this exact path. Process.Start throws if the program is
        ' not there.
        Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.kidsmivobex.example")
    End Sub

    Private Sub AboutKidsMivoBexNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexNFLEditionToolStripMenuItem.Click
        ' Show opens the box without blocking, so this window stays usable while it is open.
        AboutBox1.Show()
    End Sub
    '
    ' NFL
    '
    Public Sub btnNFLcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNFLcom.Click
        ' The title passed here names the file and is what the Start Menu shows. It may differ
        ' from the button text. Changing a title later creates a new file and leaves shortcuts
        ' made earlier under the old name.
        CreateShortcut("NFL.com", "http://www.nfl.com")
    End Sub

    Private Sub btnESPNnfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnESPNnfl.Click
        CreateShortcut("ESPN NFL", "http://sports.espn.go.com/nfl/index")
    End Sub

    Private Sub btnYAHOOnfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYAHOOnfl.Click
        CreateShortcut("Yahoo NFL", "http://sports.yahoo.com/nfl")
    End Sub

    Private Sub btnMSNnfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMSNnfl.Click
        CreateShortcut("MSN NFL", "http://msn.foxsports.com/nfl")
    End Sub

    Private Sub btnSPORTSLINEnfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSPORTSLINEnfl.Click
        CreateShortcut("Sportsline NFL", "http://www.sportsline.com/nfl")
    End Sub

    Private Sub btnSInfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSInfl.Click
        CreateShortcut("S.I. NFL", "http://sportsillustrated.cnn.com/football/nfl/")
    End Sub

    Private Sub btnNFLshop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNFLshop.Click
        CreateShortcut("NFL Shop", "http://www.nflshop.com/")
    End Sub

    Private Sub btnUSATodaynfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUSATodaynfl.Click
        CreateShortcut("USA Today NFL", "http://www.usatoday.com/sports/football/default.htm")
    End Sub

    Private Sub btnNFLplayers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNFLplayers.Click
        CreateShortcut("NFL Players", "http://www.nflplayers.com/")
    End Sub

    Private Sub btnAOLnfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAOLnfl.Click
        CreateShortcut("AOL NFL", "http://sports.aol.com/nfl")
    End Sub

    Private Sub btnNFLRush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNFLRush.Click
        CreateShortcut("NFL Rush", "http://www.nflrush.com/")
    End Sub

    Private Sub btnSportingNewsnfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSportingNewsnfl.Click
        CreateShortcut("Sporting News", "http://www.sportingnews.com/nfl/")
    End Sub

    Private Sub btnSIKidsnfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSIKidsnfl.Click
        CreateShortcut("S.I. Kids NFL", "http://www.sikids.com/football/nfl/teams/")
    End Sub

    Private Sub btnFootballComnfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFootballComnfl.Click
        CreateShortcut("Football.com NFL", "http://www.football.com/nfl/index.html")
    End Sub

    Private Sub btnrealfootball365_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrealfootball365.Click
        CreateShortcut("Real Football 365", "http://www.realfootball365.com/")
    End Sub

    Private Sub btnSIRIUSnfl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSIRIUSnfl.Click
        CreateShortcut("SIRIUS NFL", "http://www.sirius.com/nfl")
    End Sub

    ''' <summary>
    ''' The Handles clause ties this method to the button, so the method name need not match the
    ''' button's name.
    ''' </summary>
    Private Sub NFLDraftDog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNFLDraftDog.Click
        CreateShortcut("NFL Draft Dog", "http://www.nfldraftdog.com/")
    End Sub

    Private Sub btnNFLHallofFame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNFLHallofFame.Click
        CreateShortcut("ProFootball Hall of Fame", "http://www.profootballhof.com/")
    End Sub


    Private Sub btnYardBarker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYardBarker.Click
        CreateShortcut("Yard Barker NFL", "http://www.yardbarker.com/nfl")
    End Sub

    Private Sub btnSuperNFLcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSuperNFLcom.Click
        CreateShortcut("Super NFL", "http://www.supernfl.com/")
    End Sub

    Private Sub btnESPNShopNFL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnESPNShopNFL.Click
        CreateShortcut("ESPN NFL Shop", "http://www.espnshop.com/catalog/supercat_NFL/supercat--NFL/")
    End Sub

    Private Sub btnUSATodayPigskinPool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUSATodayPigskinPool.Click
        CreateShortcut("USA Today Pigskin Pool", "http://usatodaypigskin.sandboxplus.com/fantasyfootball/pigskin/registration.asp")
    End Sub

    Private Sub btnESPNFantasyFootball_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnESPNFantasyFootball.Click
        CreateShortcut("ESPN Fantasy Football", "http://games.espn.go.com/frontpage/football")
    End Sub

    Private Sub btnFanBallNFL_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFanBallNFL.Click
        CreateShortcut("Fan Ball NFL", "http://www.fanball.com/football/arena.cfm")
    End Sub
End Class
