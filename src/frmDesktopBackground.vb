''' <summary>
''' Lets the user replace the Windows desktop wallpaper by clicking one of a grid of picture
''' buttons. Each button hands a fixed bitmap path straight to the user32 SystemParametersInfo call.
''' Nothing is stored between clicks: every handler builds its own path and applies it at once, so
''' the last button clicked wins. The OK, Cancel and Close commands only close the form. Because
''' each choice is already applied by then, closing with Cancel does not bring back an earlier
''' wallpaper. Two menu items open the about box and a web page.
''' </summary>
Public Class frmDesktopBackground
    ''' <summary>
    ''' Binds to the ANSI entry point, so the path string is converted to the system's ANSI code
    ''' page before the call. The result is nonzero on success and zero on failure.
    ''' </summary>
    Private Declare Function SystemParametersInfo Lib "user32" Alias "SystemParametersInfoA" _
    (ByVal uAction As Integer, ByVal uParam As Integer, ByVal lpvParam As String, ByVal fuWinIni As Integer) As Integer

    ''' <summary>
    ''' Action code that tells SystemParametersInfo to set the desktop wallpaper from the file path
    ''' given in lpvParam. uParam has no use for this action, which is why every call below passes
    ''' 0.
    ''' </summary>
    Const SPI_SETDESKWALLPAPER = 20
    ''' <summary>
    ''' Asks the system to write the new wallpaper setting to the user profile so it lasts past the
    ''' current session; it is the only flag any call here passes.
    ''' </summary>
    Const SPIF_UPDATEINIFILE = &H1

    ''' <summary>
    ''' The menu Close, OK and Cancel all end the same way, because the form keeps no pending
    ''' selection to accept or throw away.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub AboutKidsMivoBexNFLEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexNFLEditionToolStripMenuItem.Click
        ' Shows the about box through its default form instance with Show rather than ShowDialog,
        ' so this form stays usable while it is open.
        AboutBox1.Show()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        ' Runs the browser at a fixed install path with the site address as its command-line
        ' argument, instead of letting the shell pick the default browser. If that executable is
        ' not there, Process.Start throws and the exception leaves this click handler.
        Process.Start("C:\Program Files\Internet Explorer\IExplore.exe", "http://www.gamedayportal.example")
    End Sub

    ''' <summary>
    ''' Every picture button follows this pattern. The file name is the button name without its btn
    ''' prefix, placed under the shared wallpaper folder, so clicking btnBears applies
    ''' ...\wallpaper\bears.bmp.
    ''' </summary>
    Private Sub btnBears_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBears.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\bears.bmp"

        ' The wallpaper changes as soon as this returns. The integer result is dropped, so the
        ' handler acts the same whether or not the file could be loaded.
        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    ''' <summary>
    ''' A new picture needs three things kept in step: a button, a handler like this one, and a
    ''' bitmap of the same name in the wallpaper folder. No path is checked for existence before the
    ''' call.
    ''' </summary>
    Private Sub btnbroncos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbroncos.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\broncos.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnbrowns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbrowns.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\browns.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnbucs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbucs.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\bucs.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnchargers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnchargers.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\chargers.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnchiefs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnchiefs.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\chiefs.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btncolts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncolts.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\colts.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btncowboys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncowboys.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\cowboys.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btndolphins_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndolphins.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\dolphins.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btneagles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btneagles.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\eagles.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnjaguars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnjaguars.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\jaguars.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnjets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnjets.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\jets.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnlions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlions.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\lions.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnpackers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpackers.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\packers.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    ''' <summary>
    ''' Not every button is a team. This one and btnrice choose their images by the same name rule,
    ''' primetime.bmp here and rice.bmp there.
    ''' </summary>
    Private Sub btnprimetime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprimetime.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\primetime.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnraiders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnraiders.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\raiders.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnrams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrams.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\rams.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    ''' <summary>
    ''' Uses the same constants and zero uParam as the team buttons; only the file name differs.
    ''' </summary>
    Private Sub btnrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrice.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\rice.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnsaints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsaints.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\saints.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnseahawks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnseahawks.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\seahawks.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnsf49ers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsf49ers.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\sf49ers.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    ''' <summary>
    ''' Two buttons use the steelers images. This one loads steelers2.bmp and the next loads
    ''' steelers.bmp; the calls are otherwise the same.
    ''' </summary>
    Private Sub btnsteelers2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsteelers2.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\steelers2.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub btnsteelers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsteelers.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\steelers.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    ''' <summary>
    ''' Last of the picture buttons. All of them point to .bmp bitmaps in the same folder, so a new
    ''' image added here should follow that format and folder.
    ''' </summary>
    Private Sub btntitans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntitans.Click
        Dim strWallPaper As String
        strWallPaper = "c:\share\kids mivobex nfl edition\wallpaper\titans.bmp"

        SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, strWallPaper, SPIF_UPDATEINIFILE)

    End Sub

    Private Sub frmDesktopBackground_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
