''' <summary>
''' Each test shows a real screen and clicks it as a user would, then reads what the job wrote.
''' The test command gives the run its own HOME; the working directory is made here.
''' </summary>
Public Class ScreenTests

    Shared Sub New()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Sub

    Private Shared ReadOnly Home As String = Environment.GetEnvironmentVariable("HOME")

    Private Shared Function Screens() As Form()
        Return New Form() {New frmDesktopBackground, New frmDesktopShortcuts, New frmFavoritesShortcuts, New frmStartMenuShortcuts}
    End Function

    ''' <summary>Shows the screen and clicks its button or menu item of that name.</summary>
    Private Shared Function Click(ByVal Screen As Form, ByVal Name As String) As Form
        If Not Screen.Visible Then Screen.Show()
        Dim Item As Object = Screen.GetType().GetProperty(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Screen, Nothing)
        Item.PerformClick()
        Return Screen
    End Function

    Private Shared Function ShortcutLines(ByVal Screen As Form, ByVal Name As String, ByVal Folder As Environment.SpecialFolder, ByVal Title As String, ByVal Clicks As Integer) As String()
        Dim File As String = Environment.GetFolderPath(Folder) & "\" & Title & ".url"
        IO.File.Delete(File)
        For Count As Integer = 1 To Clicks
            Click(Screen, Name)
        Next
        Screen.Close()
        Return IO.File.ReadAllLines(File)
    End Function

    <Fact>
    Public Sub TeamButtonSetsTheLastClickedTeamAsWallpaper()
        Using Screen As New frmDesktopBackground
            Click(Screen, "btnBears")
            Click(Screen, "btncowboys")
        End Using
        Assert.Equal("c:\share\kids mivobex nfl edition\wallpaper\cowboys.bmp" & vbLf, File.ReadAllText(Path.Combine(Home, ".wallpaper")))
    End Sub

    <Fact>
    Public Sub DesktopSiteButtonWritesShortcutNamedByTheHandlersTitle()
        Assert.Equal({"[InternetShortcut]", "URL=http://www.sportingnews.com/nfl/"},
                     ShortcutLines(New frmDesktopShortcuts, "btnSportingNewsnfl", Environment.SpecialFolder.DesktopDirectory, "Sporting News", 1))
    End Sub

    <Fact>
    Public Sub FavoritesSiteButtonWritesShortcut()
        Assert.Equal({"[InternetShortcut]", "URL=http://www.nfl.com"},
                     ShortcutLines(New frmFavoritesShortcuts, "btnNFLcom", Environment.SpecialFolder.Favorites, "NFL.com", 1))
    End Sub

    <Fact>
    Public Sub StartMenuSiteButtonWritesShortcut()
        Assert.Equal({"[InternetShortcut]", "URL=http://www.nflplayers.com/"},
                     ShortcutLines(New frmStartMenuShortcuts, "btnNFLplayers", Environment.SpecialFolder.StartMenu, "NFL Players", 1))
    End Sub

    <Fact>
    Public Sub SameSiteButtonTwiceReplacesTheShortcut()
        Assert.Equal({"[InternetShortcut]", "URL=http://www.yardbarker.com/nfl"},
                     ShortcutLines(New frmDesktopShortcuts, "btnYardBarker", Environment.SpecialFolder.DesktopDirectory, "Yard Barker NFL", 2))
        Assert.Equal({"[InternetShortcut]", "URL=http://www.yardbarker.com/nfl"},
                     ShortcutLines(New frmFavoritesShortcuts, "btnYardBarker", Environment.SpecialFolder.Favorites, "Yard Barker NFL", 2))
        Assert.Equal({"[InternetShortcut]", "URL=http://www.yardbarker.com/nfl"},
                     ShortcutLines(New frmStartMenuShortcuts, "btnYardBarker", Environment.SpecialFolder.StartMenu, "Yard Barker NFL", 2))
    End Sub

    <Fact>
    Public Sub AboutShowsOneAboutBoxOnEveryScreen()
        For Each Screen As Form In Screens()
            Click(Click(Screen, "AboutKidsMivoBexNFLEditionToolStripMenuItem"), "AboutKidsMivoBexNFLEditionToolStripMenuItem")
            Dim Box As AboutBox1 = Application.OpenForms.OfType(Of AboutBox1)().Single()
            Assert.True(Box.Visible, Screen.Name)
            Dim Area As Drawing.Rectangle = Windows.Forms.Screen.FromControl(Box).WorkingArea
            Dim Centred As Integer = Area.Left + (Area.Width - Box.Width) \ 2
            Assert.InRange(Box.Left, Centred - 1, Centred + 1)
            Box.btnOK.PerformClick()
            Assert.True(Box.IsDisposed, Screen.Name)
            Screen.Close()
        Next
    End Sub

    <Fact>
    Public Sub WebsiteStartsTheBrowserWithTheScreensUrl()
        Dim Log As String = Path.Combine(Home, "iexplore.log")
        Dim Urls As String() = {"http://www.gamedayportal.example", "http://www.sportshortcuts.example", "http://www.footballapp.example", "http://www.kidsmivobex.example"}
        Dim Shown As Form() = Screens()
        For Index As Integer = 0 To 3
            File.Delete(Log)
            Click(Shown(Index), "KidsMivoBexWebsiteToolStripMenuItem").Close()
            Dim Waited As Integer = 0
            Do Until (File.Exists(Log) AndAlso File.ReadAllText(Log).EndsWith(vbLf)) OrElse Waited > 100
                Threading.Thread.Sleep(100)
                Waited += 1
            Loop
            Assert.Equal({Urls(Index)}, File.ReadAllLines(Log))
        Next
    End Sub

    <Fact>
    Public Sub OkCancelAndFileCloseCloseEveryScreen()
        For Each Name As String In {"btnOK", "btnCancel", "CloseToolStripMenuItem"}
            For Each Screen As Form In Screens()
                Click(Screen, Name)
                Assert.True(Screen.IsDisposed, Screen.Name & " " & Name)
            Next
        Next
    End Sub
End Class
