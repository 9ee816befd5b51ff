<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesktopShortcuts
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDesktopShortcuts))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnFanBallNFL = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnNFLHallofFame = New System.Windows.Forms.Button
        Me.btnSIKidsnfl = New System.Windows.Forms.Button
        Me.btnYardBarker = New System.Windows.Forms.Button
        Me.btnNFLshop = New System.Windows.Forms.Button
        Me.btnUSATodaynfl = New System.Windows.Forms.Button
        Me.btnNFLcom = New System.Windows.Forms.Button
        Me.btnSuperNFLcom = New System.Windows.Forms.Button
        Me.btnESPNShopNFL = New System.Windows.Forms.Button
        Me.btnESPNFantasyFootball = New System.Windows.Forms.Button
        Me.btnNFLDraftDog = New System.Windows.Forms.Button
        Me.btnESPNnfl = New System.Windows.Forms.Button
        Me.btnYAHOOnfl = New System.Windows.Forms.Button
        Me.btnMSNnfl = New System.Windows.Forms.Button
        Me.btnSInfl = New System.Windows.Forms.Button
        Me.btnSportingNewsnfl = New System.Windows.Forms.Button
        Me.btnFootballComnfl = New System.Windows.Forms.Button
        Me.btnAOLnfl = New System.Windows.Forms.Button
        Me.btnSIRIUSnfl = New System.Windows.Forms.Button
        Me.btnUSATodayPigskinPool = New System.Windows.Forms.Button
        Me.btnSPORTSLINEnfl = New System.Windows.Forms.Button
        Me.btnrealfootball365 = New System.Windows.Forms.Button
        Me.btnNFLRush = New System.Windows.Forms.Button
        Me.btnNFLplayers = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(652, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutKidsMivoBexNFLEditionToolStripMenuItem, Me.KidsMivoBexWebsiteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutKidsMivoBexNFLEditionToolStripMenuItem
        '
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem.Name = "AboutKidsMivoBexNFLEditionToolStripMenuItem"
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem.Text = "&About Kids MivoBex NFL Edition"
        '
        'KidsMivoBexWebsiteToolStripMenuItem
        '
        Me.KidsMivoBexWebsiteToolStripMenuItem.Name = "KidsMivoBexWebsiteToolStripMenuItem"
        Me.KidsMivoBexWebsiteToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.KidsMivoBexWebsiteToolStripMenuItem.Text = "Kids MivoBex &Website"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnFanBallNFL)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.btnNFLHallofFame)
        Me.GroupBox1.Controls.Add(Me.btnSIKidsnfl)
        Me.GroupBox1.Controls.Add(Me.btnYardBarker)
        Me.GroupBox1.Controls.Add(Me.btnNFLshop)
        Me.GroupBox1.Controls.Add(Me.btnUSATodaynfl)
        Me.GroupBox1.Controls.Add(Me.btnNFLcom)
        Me.GroupBox1.Controls.Add(Me.btnSuperNFLcom)
        Me.GroupBox1.Controls.Add(Me.btnESPNShopNFL)
        Me.GroupBox1.Controls.Add(Me.btnESPNFantasyFootball)
        Me.GroupBox1.Controls.Add(Me.btnNFLDraftDog)
        Me.GroupBox1.Controls.Add(Me.btnESPNnfl)
        Me.GroupBox1.Controls.Add(Me.btnYAHOOnfl)
        Me.GroupBox1.Controls.Add(Me.btnMSNnfl)
        Me.GroupBox1.Controls.Add(Me.btnSInfl)
        Me.GroupBox1.Controls.Add(Me.btnSportingNewsnfl)
        Me.GroupBox1.Controls.Add(Me.btnFootballComnfl)
        Me.GroupBox1.Controls.Add(Me.btnAOLnfl)
        Me.GroupBox1.Controls.Add(Me.btnSIRIUSnfl)
        Me.GroupBox1.Controls.Add(Me.btnUSATodayPigskinPool)
        Me.GroupBox1.Controls.Add(Me.btnSPORTSLINEnfl)
        Me.GroupBox1.Controls.Add(Me.btnrealfootball365)
        Me.GroupBox1.Controls.Add(Me.btnNFLRush)
        Me.GroupBox1.Controls.Add(Me.btnNFLplayers)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 380)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Desktop - Click on picture button to add shortcut to your Desktop"
        '
        'btnFanBallNFL
        '
        Me.btnFanBallNFL.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFanBallNFL.Image = CType(resources.GetObject("btnFanBallNFL.Image"), System.Drawing.Image)
        Me.btnFanBallNFL.Location = New System.Drawing.Point(348, 265)
        Me.btnFanBallNFL.Name = "btnFanBallNFL"
        Me.btnFanBallNFL.Size = New System.Drawing.Size(115, 40)
        Me.btnFanBallNFL.TabIndex = 50
        Me.btnFanBallNFL.Text = "Fan Ball NFL"
        Me.btnFanBallNFL.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(0, 386)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(644, 58)
        Me.GroupBox3.TabIndex = 49
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(0, 401)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 49)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'btnNFLHallofFame
        '
        Me.btnNFLHallofFame.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNFLHallofFame.Image = CType(resources.GetObject("btnNFLHallofFame.Image"), System.Drawing.Image)
        Me.btnNFLHallofFame.Location = New System.Drawing.Point(515, 29)
        Me.btnNFLHallofFame.Name = "btnNFLHallofFame"
        Me.btnNFLHallofFame.Size = New System.Drawing.Size(115, 40)
        Me.btnNFLHallofFame.TabIndex = 27
        Me.btnNFLHallofFame.Text = "NFL Hall of Fame"
        Me.btnNFLHallofFame.UseVisualStyleBackColor = True
        '
        'btnSIKidsnfl
        '
        Me.btnSIKidsnfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIKidsnfl.Image = CType(resources.GetObject("btnSIKidsnfl.Image"), System.Drawing.Image)
        Me.btnSIKidsnfl.Location = New System.Drawing.Point(348, 29)
        Me.btnSIKidsnfl.Name = "btnSIKidsnfl"
        Me.btnSIKidsnfl.Size = New System.Drawing.Size(115, 40)
        Me.btnSIKidsnfl.TabIndex = 26
        Me.btnSIKidsnfl.Text = "S.I. Kids NFL"
        Me.btnSIKidsnfl.UseVisualStyleBackColor = True
        '
        'btnYardBarker
        '
        Me.btnYardBarker.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYardBarker.Image = CType(resources.GetObject("btnYardBarker.Image"), System.Drawing.Image)
        Me.btnYardBarker.Location = New System.Drawing.Point(515, 88)
        Me.btnYardBarker.Name = "btnYardBarker"
        Me.btnYardBarker.Size = New System.Drawing.Size(115, 40)
        Me.btnYardBarker.TabIndex = 31
        Me.btnYardBarker.Text = "Yard Barker.com"
        Me.btnYardBarker.UseVisualStyleBackColor = True
        '
        'btnNFLshop
        '
        Me.btnNFLshop.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNFLshop.Image = CType(resources.GetObject("btnNFLshop.Image"), System.Drawing.Image)
        Me.btnNFLshop.Location = New System.Drawing.Point(181, 29)
        Me.btnNFLshop.Name = "btnNFLshop"
        Me.btnNFLshop.Size = New System.Drawing.Size(115, 40)
        Me.btnNFLshop.TabIndex = 25
        Me.btnNFLshop.Text = "NFL Shop"
        Me.btnNFLshop.UseVisualStyleBackColor = True
        '
        'btnUSATodaynfl
        '
        Me.btnUSATodaynfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUSATodaynfl.Image = CType(resources.GetObject("btnUSATodaynfl.Image"), System.Drawing.Image)
        Me.btnUSATodaynfl.Location = New System.Drawing.Point(181, 88)
        Me.btnUSATodaynfl.Name = "btnUSATodaynfl"
        Me.btnUSATodaynfl.Size = New System.Drawing.Size(115, 40)
        Me.btnUSATodaynfl.TabIndex = 29
        Me.btnUSATodaynfl.Text = "USA Today NFL"
        Me.btnUSATodaynfl.UseVisualStyleBackColor = True
        '
        'btnNFLcom
        '
        Me.btnNFLcom.BackgroundImage = CType(resources.GetObject("btnNFLcom.BackgroundImage"), System.Drawing.Image)
        Me.btnNFLcom.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNFLcom.Location = New System.Drawing.Point(14, 29)
        Me.btnNFLcom.Name = "btnNFLcom"
        Me.btnNFLcom.Size = New System.Drawing.Size(115, 40)
        Me.btnNFLcom.TabIndex = 24
        Me.btnNFLcom.Text = "NFL.com"
        Me.btnNFLcom.UseVisualStyleBackColor = True
        '
        'btnSuperNFLcom
        '
        Me.btnSuperNFLcom.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSuperNFLcom.Image = CType(resources.GetObject("btnSuperNFLcom.Image"), System.Drawing.Image)
        Me.btnSuperNFLcom.Location = New System.Drawing.Point(515, 147)
        Me.btnSuperNFLcom.Name = "btnSuperNFLcom"
        Me.btnSuperNFLcom.Size = New System.Drawing.Size(115, 40)
        Me.btnSuperNFLcom.TabIndex = 35
        Me.btnSuperNFLcom.Text = "Super NFL.com"
        Me.btnSuperNFLcom.UseVisualStyleBackColor = True
        '
        'btnESPNShopNFL
        '
        Me.btnESPNShopNFL.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnESPNShopNFL.Image = CType(resources.GetObject("btnESPNShopNFL.Image"), System.Drawing.Image)
        Me.btnESPNShopNFL.Location = New System.Drawing.Point(515, 206)
        Me.btnESPNShopNFL.Name = "btnESPNShopNFL"
        Me.btnESPNShopNFL.Size = New System.Drawing.Size(115, 40)
        Me.btnESPNShopNFL.TabIndex = 39
        Me.btnESPNShopNFL.Text = "ESPN Shop NFL"
        Me.btnESPNShopNFL.UseVisualStyleBackColor = True
        '
        'btnESPNFantasyFootball
        '
        Me.btnESPNFantasyFootball.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnESPNFantasyFootball.Image = CType(resources.GetObject("btnESPNFantasyFootball.Image"), System.Drawing.Image)
        Me.btnESPNFantasyFootball.Location = New System.Drawing.Point(515, 324)
        Me.btnESPNFantasyFootball.Name = "btnESPNFantasyFootball"
        Me.btnESPNFantasyFootball.Size = New System.Drawing.Size(115, 40)
        Me.btnESPNFantasyFootball.TabIndex = 47
        Me.btnESPNFantasyFootball.Text = "ESPN Fantasy Football"
        Me.btnESPNFantasyFootball.UseVisualStyleBackColor = True
        '
        'btnNFLDraftDog
        '
        Me.btnNFLDraftDog.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNFLDraftDog.Image = CType(resources.GetObject("btnNFLDraftDog.Image"), System.Drawing.Image)
        Me.btnNFLDraftDog.Location = New System.Drawing.Point(348, 324)
        Me.btnNFLDraftDog.Name = "btnNFLDraftDog"
        Me.btnNFLDraftDog.Size = New System.Drawing.Size(115, 40)
        Me.btnNFLDraftDog.TabIndex = 46
        Me.btnNFLDraftDog.Text = "NFL Draft Dog"
        Me.btnNFLDraftDog.UseVisualStyleBackColor = True
        '
        'btnESPNnfl
        '
        Me.btnESPNnfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnESPNnfl.Image = CType(resources.GetObject("btnESPNnfl.Image"), System.Drawing.Image)
        Me.btnESPNnfl.Location = New System.Drawing.Point(14, 88)
        Me.btnESPNnfl.Name = "btnESPNnfl"
        Me.btnESPNnfl.Size = New System.Drawing.Size(115, 40)
        Me.btnESPNnfl.TabIndex = 28
        Me.btnESPNnfl.Text = "ESPN NFL"
        Me.btnESPNnfl.UseVisualStyleBackColor = True
        '
        'btnYAHOOnfl
        '
        Me.btnYAHOOnfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYAHOOnfl.Image = CType(resources.GetObject("btnYAHOOnfl.Image"), System.Drawing.Image)
        Me.btnYAHOOnfl.Location = New System.Drawing.Point(14, 147)
        Me.btnYAHOOnfl.Name = "btnYAHOOnfl"
        Me.btnYAHOOnfl.Size = New System.Drawing.Size(115, 40)
        Me.btnYAHOOnfl.TabIndex = 32
        Me.btnYAHOOnfl.Text = "Yahoo NFL"
        Me.btnYAHOOnfl.UseVisualStyleBackColor = True
        '
        'btnMSNnfl
        '
        Me.btnMSNnfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMSNnfl.Image = CType(resources.GetObject("btnMSNnfl.Image"), System.Drawing.Image)
        Me.btnMSNnfl.Location = New System.Drawing.Point(14, 206)
        Me.btnMSNnfl.Name = "btnMSNnfl"
        Me.btnMSNnfl.Size = New System.Drawing.Size(115, 40)
        Me.btnMSNnfl.TabIndex = 36
        Me.btnMSNnfl.Text = "MSN NFL"
        Me.btnMSNnfl.UseVisualStyleBackColor = True
        '
        'btnSInfl
        '
        Me.btnSInfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSInfl.Image = CType(resources.GetObject("btnSInfl.Image"), System.Drawing.Image)
        Me.btnSInfl.Location = New System.Drawing.Point(14, 324)
        Me.btnSInfl.Name = "btnSInfl"
        Me.btnSInfl.Size = New System.Drawing.Size(115, 40)
        Me.btnSInfl.TabIndex = 44
        Me.btnSInfl.Text = "S.I. NFL"
        Me.btnSInfl.UseVisualStyleBackColor = True
        '
        'btnSportingNewsnfl
        '
        Me.btnSportingNewsnfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSportingNewsnfl.Image = CType(resources.GetObject("btnSportingNewsnfl.Image"), System.Drawing.Image)
        Me.btnSportingNewsnfl.Location = New System.Drawing.Point(181, 324)
        Me.btnSportingNewsnfl.Name = "btnSportingNewsnfl"
        Me.btnSportingNewsnfl.Size = New System.Drawing.Size(115, 40)
        Me.btnSportingNewsnfl.TabIndex = 45
        Me.btnSportingNewsnfl.Text = "Sporting News NFL"
        Me.btnSportingNewsnfl.UseVisualStyleBackColor = True
        '
        'btnFootballComnfl
        '
        Me.btnFootballComnfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFootballComnfl.Image = CType(resources.GetObject("btnFootballComnfl.Image"), System.Drawing.Image)
        Me.btnFootballComnfl.Location = New System.Drawing.Point(348, 92)
        Me.btnFootballComnfl.Name = "btnFootballComnfl"
        Me.btnFootballComnfl.Size = New System.Drawing.Size(115, 40)
        Me.btnFootballComnfl.TabIndex = 30
        Me.btnFootballComnfl.Text = "Football.com NFL"
        Me.btnFootballComnfl.UseVisualStyleBackColor = True
        '
        'btnAOLnfl
        '
        Me.btnAOLnfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAOLnfl.Image = CType(resources.GetObject("btnAOLnfl.Image"), System.Drawing.Image)
        Me.btnAOLnfl.Location = New System.Drawing.Point(181, 206)
        Me.btnAOLnfl.Name = "btnAOLnfl"
        Me.btnAOLnfl.Size = New System.Drawing.Size(115, 40)
        Me.btnAOLnfl.TabIndex = 37
        Me.btnAOLnfl.Text = "AOL NFL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnAOLnfl.UseVisualStyleBackColor = True
        '
        'btnSIRIUSnfl
        '
        Me.btnSIRIUSnfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIRIUSnfl.Image = CType(resources.GetObject("btnSIRIUSnfl.Image"), System.Drawing.Image)
        Me.btnSIRIUSnfl.Location = New System.Drawing.Point(348, 206)
        Me.btnSIRIUSnfl.Name = "btnSIRIUSnfl"
        Me.btnSIRIUSnfl.Size = New System.Drawing.Size(115, 40)
        Me.btnSIRIUSnfl.TabIndex = 38
        Me.btnSIRIUSnfl.Text = "Sirius NFL"
        Me.btnSIRIUSnfl.UseVisualStyleBackColor = True
        '
        'btnUSATodayPigskinPool
        '
        Me.btnUSATodayPigskinPool.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUSATodayPigskinPool.Image = CType(resources.GetObject("btnUSATodayPigskinPool.Image"), System.Drawing.Image)
        Me.btnUSATodayPigskinPool.Location = New System.Drawing.Point(515, 265)
        Me.btnUSATodayPigskinPool.Name = "btnUSATodayPigskinPool"
        Me.btnUSATodayPigskinPool.Size = New System.Drawing.Size(115, 40)
        Me.btnUSATodayPigskinPool.TabIndex = 43
        Me.btnUSATodayPigskinPool.Text = "USA Today Pigskin Pool"
        Me.btnUSATodayPigskinPool.UseVisualStyleBackColor = True
        '
        'btnSPORTSLINEnfl
        '
        Me.btnSPORTSLINEnfl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSPORTSLINEnfl.Image = CType(resources.GetObject("btnSPORTSLINEnfl.Image"), System.Drawing.Image)
        Me.btnSPORTSLINEnfl.Location = New System.Drawing.Point(14, 265)
        Me.btnSPORTSLINEnfl.Name = "btnSPORTSLINEnfl"
        Me.btnSPORTSLINEnfl.Size = New System.Drawing.Size(115, 40)
        Me.btnSPORTSLINEnfl.TabIndex = 40
        Me.btnSPORTSLINEnfl.Text = "Sportsline NFL"
        Me.btnSPORTSLINEnfl.UseVisualStyleBackColor = True
        '
        'btnrealfootball365
        '
        Me.btnrealfootball365.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrealfootball365.Image = CType(resources.GetObject("btnrealfootball365.Image"), System.Drawing.Image)
        Me.btnrealfootball365.Location = New System.Drawing.Point(348, 147)
        Me.btnrealfootball365.Name = "btnrealfootball365"
        Me.btnrealfootball365.Size = New System.Drawing.Size(115, 40)
        Me.btnrealfootball365.TabIndex = 34
        Me.btnrealfootball365.Text = "Real Football 365"
        Me.btnrealfootball365.UseVisualStyleBackColor = True
        '
        'btnNFLRush
        '
        Me.btnNFLRush.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNFLRush.Image = CType(resources.GetObject("btnNFLRush.Image"), System.Drawing.Image)
        Me.btnNFLRush.Location = New System.Drawing.Point(181, 265)
        Me.btnNFLRush.Name = "btnNFLRush"
        Me.btnNFLRush.Size = New System.Drawing.Size(115, 40)
        Me.btnNFLRush.TabIndex = 41
        Me.btnNFLRush.Text = "NFL Rush"
        Me.btnNFLRush.UseVisualStyleBackColor = True
        '
        'btnNFLplayers
        '
        Me.btnNFLplayers.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNFLplayers.Image = CType(resources.GetObject("btnNFLplayers.Image"), System.Drawing.Image)
        Me.btnNFLplayers.Location = New System.Drawing.Point(181, 147)
        Me.btnNFLplayers.Name = "btnNFLplayers"
        Me.btnNFLplayers.Size = New System.Drawing.Size(115, 40)
        Me.btnNFLplayers.TabIndex = 33
        Me.btnNFLplayers.Text = "NFL Players"
        Me.btnNFLplayers.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnOK)
        Me.GroupBox4.Controls.Add(Me.btnCancel)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 413)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(644, 52)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        '
        'btnOK
        '
        Me.btnOK.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.Location = New System.Drawing.Point(434, 13)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 31)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "&OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(535, 13)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 31)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDesktopShortcuts
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(652, 473)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmDesktopShortcuts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desktop Shortcuts"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutKidsMivoBexNFLEditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsMivoBexWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnNFLHallofFame As System.Windows.Forms.Button
    Friend WithEvents btnSIKidsnfl As System.Windows.Forms.Button
    Friend WithEvents btnYardBarker As System.Windows.Forms.Button
    Friend WithEvents btnNFLshop As System.Windows.Forms.Button
    Friend WithEvents btnUSATodaynfl As System.Windows.Forms.Button
    Friend WithEvents btnNFLcom As System.Windows.Forms.Button
    Friend WithEvents btnSuperNFLcom As System.Windows.Forms.Button
    Friend WithEvents btnESPNShopNFL As System.Windows.Forms.Button
    Friend WithEvents btnESPNFantasyFootball As System.Windows.Forms.Button
    Friend WithEvents btnNFLDraftDog As System.Windows.Forms.Button
    Friend WithEvents btnESPNnfl As System.Windows.Forms.Button
    Friend WithEvents btnYAHOOnfl As System.Windows.Forms.Button
    Friend WithEvents btnMSNnfl As System.Windows.Forms.Button
    Friend WithEvents btnSInfl As System.Windows.Forms.Button
    Friend WithEvents btnSportingNewsnfl As System.Windows.Forms.Button
    Friend WithEvents btnFootballComnfl As System.Windows.Forms.Button
    Friend WithEvents btnAOLnfl As System.Windows.Forms.Button
    Friend WithEvents btnSIRIUSnfl As System.Windows.Forms.Button
    Friend WithEvents btnUSATodayPigskinPool As System.Windows.Forms.Button
    Friend WithEvents btnSPORTSLINEnfl As System.Windows.Forms.Button
    Friend WithEvents btnrealfootball365 As System.Windows.Forms.Button
    Friend WithEvents btnNFLRush As System.Windows.Forms.Button
    Friend WithEvents btnNFLplayers As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnFanBallNFL As System.Windows.Forms.Button
End Class
