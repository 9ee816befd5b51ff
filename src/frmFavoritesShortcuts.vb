Imports System.IO

Public Class frmFavoritesShortcuts


    ''' <summary>
    ''' Writes Title.url into the current user's Favorites folder as an Internet Shortcut, a small
    ''' INI-style file the browser lists as a favorite. The title becomes the file name, so
    ''' "NFL.com" gives "NFL.com.url" there. File.CreateText replaces an existing file of that name,
    ''' so clicking a button twice leaves one shortcut, and two sites given the same title would
    ''' overwrite each other. A title holding a character not allowed in file names, such as a slash
    ''' or colon, makes the call throw and no shortcut is written.
    ''' </summary>
    Public Sub CreateShortcut(ByVal Title As String, ByVal URL As String)
        Dim WriteFile As StreamWriter
        Dim FavFolder As String

        'Get Favorites Folder
        FavFolder = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)

        'Create and Open File
        WriteFile = File.CreateText(FavFolder & "\" & Title & ".url")

        'Write lines to file
        WriteFile.WriteLine("[InternetShortcut]")
        ' The section header has to come before this key. The URL is written as given, so it must
        ' stay on one line; a line break inside it would end the URL value early.
        WriteFile.WriteLine("URL=" & URL)

        'Close file
        WriteFile.Close()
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

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        ' This starts the browser from a fixed path instead of the system's default browser, and
        ' Process.Start throws if no program exists at that path.
        Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.footballapp.example")
    End Sub

    Private Sub AboutKidsMivoBexNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexNFLEditionToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Public Sub btnNFLcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNFLcom.Click
        ' Each handler's title fixes the file name, so renaming a title leaves any shortcut saved
        ' under the old name behind in Favorites.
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

    Private Sub frmFavoritesShortcuts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' btnOK is the form's AcceptButton, so pressing Enter also runs this handler and closes the
    ''' window.
    ''' </summary>
    Private Sub btnOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' btnCancel is the form's CancelButton, so pressing Esc also runs this handler.
    ''' </summary>
    Private Sub btnCancel_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
