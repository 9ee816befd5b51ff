Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The first word after the program's name picks the screen: desktop, favorites or
        ''' startmenu; background, no word or any other word opens Desktop Background.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Dim Screen As String = ""
            If Me.CommandLineArgs.Count > 0 Then Screen = Me.CommandLineArgs(0)
            Select Case Screen
                Case "desktop"
                    Me.MainForm = Global.KidsMivoBexNFLEdition.frmDesktopShortcuts
                Case "favorites"
                    Me.MainForm = Global.KidsMivoBexNFLEdition.frmFavoritesShortcuts
                Case "startmenu"
                    Me.MainForm = Global.KidsMivoBexNFLEdition.frmStartMenuShortcuts
                Case Else
                    Me.MainForm = Global.KidsMivoBexNFLEdition.frmDesktopBackground
            End Select
        End Sub

    End Class

End Namespace
