<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesktopBackground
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDesktopBackground))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnrams = New System.Windows.Forms.Button
        Me.btnsaints = New System.Windows.Forms.Button
        Me.btnlions = New System.Windows.Forms.Button
        Me.btnseahawks = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btncolts = New System.Windows.Forms.Button
        Me.btncowboys = New System.Windows.Forms.Button
        Me.btnBears = New System.Windows.Forms.Button
        Me.btnsf49ers = New System.Windows.Forms.Button
        Me.btnsteelers2 = New System.Windows.Forms.Button
        Me.btntitans = New System.Windows.Forms.Button
        Me.btnrice = New System.Windows.Forms.Button
        Me.btnbroncos = New System.Windows.Forms.Button
        Me.btnbrowns = New System.Windows.Forms.Button
        Me.btnbucs = New System.Windows.Forms.Button
        Me.btnchiefs = New System.Windows.Forms.Button
        Me.btnjets = New System.Windows.Forms.Button
        Me.btnpackers = New System.Windows.Forms.Button
        Me.btneagles = New System.Windows.Forms.Button
        Me.btnraiders = New System.Windows.Forms.Button
        Me.btnsteelers = New System.Windows.Forms.Button
        Me.btnchargers = New System.Windows.Forms.Button
        Me.btnprimetime = New System.Windows.Forms.Button
        Me.btnjaguars = New System.Windows.Forms.Button
        Me.btndolphins = New System.Windows.Forms.Button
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
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutKidsMivoBexNFLEditionToolStripMenuItem, Me.KidsMivoBexWebsiteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutKidsMivoBexNFLEditionToolStripMenuItem
        '
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem.Name = "AboutKidsMivoBexNFLEditionToolStripMenuItem"
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.AboutKidsMivoBexNFLEditionToolStripMenuItem.Text = "&About Kids MivoBex NFL Edition"
        '
        'KidsMivoBexWebsiteToolStripMenuItem
        '
        Me.KidsMivoBexWebsiteToolStripMenuItem.Name = "KidsMivoBexWebsiteToolStripMenuItem"
        Me.KidsMivoBexWebsiteToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.KidsMivoBexWebsiteToolStripMenuItem.Text = "Kids MivoBex &Website"
        '
        'btnrams
        '
        Me.btnrams.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrams.Image = CType(resources.GetObject("btnrams.Image"), System.Drawing.Image)
        Me.btnrams.Location = New System.Drawing.Point(348, 265)
        Me.btnrams.Name = "btnrams"
        Me.btnrams.Size = New System.Drawing.Size(115, 40)
        Me.btnrams.TabIndex = 50
        Me.btnrams.Text = "rams"
        Me.btnrams.UseVisualStyleBackColor = True
        '
        'btnsaints
        '
        Me.btnsaints.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsaints.Image = CType(resources.GetObject("btnsaints.Image"), System.Drawing.Image)
        Me.btnsaints.Location = New System.Drawing.Point(515, 29)
        Me.btnsaints.Name = "btnsaints"
        Me.btnsaints.Size = New System.Drawing.Size(115, 40)
        Me.btnsaints.TabIndex = 27
        Me.btnsaints.Text = "saints"
        Me.btnsaints.UseVisualStyleBackColor = True
        '
        'btnlions
        '
        Me.btnlions.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlions.Image = CType(resources.GetObject("btnlions.Image"), System.Drawing.Image)
        Me.btnlions.Location = New System.Drawing.Point(348, 29)
        Me.btnlions.Name = "btnlions"
        Me.btnlions.Size = New System.Drawing.Size(115, 40)
        Me.btnlions.TabIndex = 26
        Me.btnlions.Text = "lions"
        Me.btnlions.UseVisualStyleBackColor = True
        '
        'btnseahawks
        '
        Me.btnseahawks.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnseahawks.Image = CType(resources.GetObject("btnseahawks.Image"), System.Drawing.Image)
        Me.btnseahawks.Location = New System.Drawing.Point(515, 88)
        Me.btnseahawks.Name = "btnseahawks"
        Me.btnseahawks.Size = New System.Drawing.Size(115, 40)
        Me.btnseahawks.TabIndex = 31
        Me.btnseahawks.Text = "seahawks"
        Me.btnseahawks.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnrams)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.btnsaints)
        Me.GroupBox1.Controls.Add(Me.btnlions)
        Me.GroupBox1.Controls.Add(Me.btnseahawks)
        Me.GroupBox1.Controls.Add(Me.btncolts)
        Me.GroupBox1.Controls.Add(Me.btncowboys)
        Me.GroupBox1.Controls.Add(Me.btnBears)
        Me.GroupBox1.Controls.Add(Me.btnsf49ers)
        Me.GroupBox1.Controls.Add(Me.btnsteelers2)
        Me.GroupBox1.Controls.Add(Me.btntitans)
        Me.GroupBox1.Controls.Add(Me.btnrice)
        Me.GroupBox1.Controls.Add(Me.btnbroncos)
        Me.GroupBox1.Controls.Add(Me.btnbrowns)
        Me.GroupBox1.Controls.Add(Me.btnbucs)
        Me.GroupBox1.Controls.Add(Me.btnchiefs)
        Me.GroupBox1.Controls.Add(Me.btnjets)
        Me.GroupBox1.Controls.Add(Me.btnpackers)
        Me.GroupBox1.Controls.Add(Me.btneagles)
        Me.GroupBox1.Controls.Add(Me.btnraiders)
        Me.GroupBox1.Controls.Add(Me.btnsteelers)
        Me.GroupBox1.Controls.Add(Me.btnchargers)
        Me.GroupBox1.Controls.Add(Me.btnprimetime)
        Me.GroupBox1.Controls.Add(Me.btnjaguars)
        Me.GroupBox1.Controls.Add(Me.btndolphins)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 380)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Background - Click on picture button to update your Desktop Background"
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
        'btncolts
        '
        Me.btncolts.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncolts.Image = CType(resources.GetObject("btncolts.Image"), System.Drawing.Image)
        Me.btncolts.Location = New System.Drawing.Point(181, 29)
        Me.btncolts.Name = "btncolts"
        Me.btncolts.Size = New System.Drawing.Size(115, 40)
        Me.btncolts.TabIndex = 25
        Me.btncolts.Text = "colts"
        Me.btncolts.UseVisualStyleBackColor = True
        '
        'btncowboys
        '
        Me.btncowboys.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncowboys.Image = CType(resources.GetObject("btncowboys.Image"), System.Drawing.Image)
        Me.btncowboys.Location = New System.Drawing.Point(181, 88)
        Me.btncowboys.Name = "btncowboys"
        Me.btncowboys.Size = New System.Drawing.Size(115, 40)
        Me.btncowboys.TabIndex = 29
        Me.btncowboys.Text = "cowboys"
        Me.btncowboys.UseVisualStyleBackColor = True
        '
        'btnBears
        '
        Me.btnBears.BackgroundImage = CType(resources.GetObject("btnBears.BackgroundImage"), System.Drawing.Image)
        Me.btnBears.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBears.Location = New System.Drawing.Point(14, 29)
        Me.btnBears.Name = "btnBears"
        Me.btnBears.Size = New System.Drawing.Size(115, 40)
        Me.btnBears.TabIndex = 24
        Me.btnBears.Text = "Bears"
        Me.btnBears.UseVisualStyleBackColor = True
        '
        'btnsf49ers
        '
        Me.btnsf49ers.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsf49ers.Image = CType(resources.GetObject("btnsf49ers.Image"), System.Drawing.Image)
        Me.btnsf49ers.Location = New System.Drawing.Point(515, 147)
        Me.btnsf49ers.Name = "btnsf49ers"
        Me.btnsf49ers.Size = New System.Drawing.Size(115, 40)
        Me.btnsf49ers.TabIndex = 35
        Me.btnsf49ers.Text = "sf 49ers"
        Me.btnsf49ers.UseVisualStyleBackColor = True
        '
        'btnsteelers2
        '
        Me.btnsteelers2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsteelers2.Image = CType(resources.GetObject("btnsteelers2.Image"), System.Drawing.Image)
        Me.btnsteelers2.Location = New System.Drawing.Point(515, 206)
        Me.btnsteelers2.Name = "btnsteelers2"
        Me.btnsteelers2.Size = New System.Drawing.Size(115, 40)
        Me.btnsteelers2.TabIndex = 39
        Me.btnsteelers2.Text = "steelers II"
        Me.btnsteelers2.UseVisualStyleBackColor = True
        '
        'btntitans
        '
        Me.btntitans.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntitans.Image = CType(resources.GetObject("btntitans.Image"), System.Drawing.Image)
        Me.btntitans.Location = New System.Drawing.Point(515, 324)
        Me.btntitans.Name = "btntitans"
        Me.btntitans.Size = New System.Drawing.Size(115, 40)
        Me.btntitans.TabIndex = 47
        Me.btntitans.Text = "titans"
        Me.btntitans.UseVisualStyleBackColor = True
        '
        'btnrice
        '
        Me.btnrice.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnrice.Image = CType(resources.GetObject("btnrice.Image"), System.Drawing.Image)
        Me.btnrice.Location = New System.Drawing.Point(348, 324)
        Me.btnrice.Name = "btnrice"
        Me.btnrice.Size = New System.Drawing.Size(115, 40)
        Me.btnrice.TabIndex = 46
        Me.btnrice.Text = "rice"
        Me.btnrice.UseVisualStyleBackColor = True
        '
        'btnbroncos
        '
        Me.btnbroncos.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbroncos.Image = CType(resources.GetObject("btnbroncos.Image"), System.Drawing.Image)
        Me.btnbroncos.Location = New System.Drawing.Point(14, 88)
        Me.btnbroncos.Name = "btnbroncos"
        Me.btnbroncos.Size = New System.Drawing.Size(115, 40)
        Me.btnbroncos.TabIndex = 28
        Me.btnbroncos.Text = "broncos"
        Me.btnbroncos.UseVisualStyleBackColor = True
        '
        'btnbrowns
        '
        Me.btnbrowns.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbrowns.Image = CType(resources.GetObject("btnbrowns.Image"), System.Drawing.Image)
        Me.btnbrowns.Location = New System.Drawing.Point(14, 147)
        Me.btnbrowns.Name = "btnbrowns"
        Me.btnbrowns.Size = New System.Drawing.Size(115, 40)
        Me.btnbrowns.TabIndex = 32
        Me.btnbrowns.Text = "browns"
        Me.btnbrowns.UseVisualStyleBackColor = True
        '
        'btnbucs
        '
        Me.btnbucs.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnbucs.Image = CType(resources.GetObject("btnbucs.Image"), System.Drawing.Image)
        Me.btnbucs.Location = New System.Drawing.Point(14, 206)
        Me.btnbucs.Name = "btnbucs"
        Me.btnbucs.Size = New System.Drawing.Size(115, 40)
        Me.btnbucs.TabIndex = 36
        Me.btnbucs.Text = "bucs"
        Me.btnbucs.UseVisualStyleBackColor = True
        '
        'btnchiefs
        '
        Me.btnchiefs.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnchiefs.Image = CType(resources.GetObject("btnchiefs.Image"), System.Drawing.Image)
        Me.btnchiefs.Location = New System.Drawing.Point(14, 324)
        Me.btnchiefs.Name = "btnchiefs"
        Me.btnchiefs.Size = New System.Drawing.Size(115, 40)
        Me.btnchiefs.TabIndex = 44
        Me.btnchiefs.Text = "chiefs"
        Me.btnchiefs.UseVisualStyleBackColor = True
        '
        'btnjets
        '
        Me.btnjets.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnjets.Image = CType(resources.GetObject("btnjets.Image"), System.Drawing.Image)
        Me.btnjets.Location = New System.Drawing.Point(181, 324)
        Me.btnjets.Name = "btnjets"
        Me.btnjets.Size = New System.Drawing.Size(115, 40)
        Me.btnjets.TabIndex = 45
        Me.btnjets.Text = "jets"
        Me.btnjets.UseVisualStyleBackColor = True
        '
        'btnpackers
        '
        Me.btnpackers.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpackers.Image = CType(resources.GetObject("btnpackers.Image"), System.Drawing.Image)
        Me.btnpackers.Location = New System.Drawing.Point(348, 92)
        Me.btnpackers.Name = "btnpackers"
        Me.btnpackers.Size = New System.Drawing.Size(115, 40)
        Me.btnpackers.TabIndex = 30
        Me.btnpackers.Text = "packers"
        Me.btnpackers.UseVisualStyleBackColor = True
        '
        'btneagles
        '
        Me.btneagles.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btneagles.Image = CType(resources.GetObject("btneagles.Image"), System.Drawing.Image)
        Me.btneagles.Location = New System.Drawing.Point(181, 206)
        Me.btneagles.Name = "btneagles"
        Me.btneagles.Size = New System.Drawing.Size(115, 40)
        Me.btneagles.TabIndex = 37
        Me.btneagles.Text = "eagles"
        Me.btneagles.UseVisualStyleBackColor = True
        '
        'btnraiders
        '
        Me.btnraiders.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnraiders.Image = CType(resources.GetObject("btnraiders.Image"), System.Drawing.Image)
        Me.btnraiders.Location = New System.Drawing.Point(348, 206)
        Me.btnraiders.Name = "btnraiders"
        Me.btnraiders.Size = New System.Drawing.Size(115, 40)
        Me.btnraiders.TabIndex = 38
        Me.btnraiders.Text = "raiders"
        Me.btnraiders.UseVisualStyleBackColor = True
        '
        'btnsteelers
        '
        Me.btnsteelers.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsteelers.Image = CType(resources.GetObject("btnsteelers.Image"), System.Drawing.Image)
        Me.btnsteelers.Location = New System.Drawing.Point(515, 265)
        Me.btnsteelers.Name = "btnsteelers"
        Me.btnsteelers.Size = New System.Drawing.Size(115, 40)
        Me.btnsteelers.TabIndex = 43
        Me.btnsteelers.Text = "steelers"
        Me.btnsteelers.UseVisualStyleBackColor = True
        '
        'btnchargers
        '
        Me.btnchargers.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnchargers.Image = CType(resources.GetObject("btnchargers.Image"), System.Drawing.Image)
        Me.btnchargers.Location = New System.Drawing.Point(14, 265)
        Me.btnchargers.Name = "btnchargers"
        Me.btnchargers.Size = New System.Drawing.Size(115, 40)
        Me.btnchargers.TabIndex = 40
        Me.btnchargers.Text = "chargers"
        Me.btnchargers.UseVisualStyleBackColor = True
        '
        'btnprimetime
        '
        Me.btnprimetime.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprimetime.Image = CType(resources.GetObject("btnprimetime.Image"), System.Drawing.Image)
        Me.btnprimetime.Location = New System.Drawing.Point(348, 147)
        Me.btnprimetime.Name = "btnprimetime"
        Me.btnprimetime.Size = New System.Drawing.Size(115, 40)
        Me.btnprimetime.TabIndex = 34
        Me.btnprimetime.Text = "primetime"
        Me.btnprimetime.UseVisualStyleBackColor = True
        '
        'btnjaguars
        '
        Me.btnjaguars.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnjaguars.Image = CType(resources.GetObject("btnjaguars.Image"), System.Drawing.Image)
        Me.btnjaguars.Location = New System.Drawing.Point(181, 265)
        Me.btnjaguars.Name = "btnjaguars"
        Me.btnjaguars.Size = New System.Drawing.Size(115, 40)
        Me.btnjaguars.TabIndex = 41
        Me.btnjaguars.Text = "jaguars"
        Me.btnjaguars.UseVisualStyleBackColor = True
        '
        'btndolphins
        '
        Me.btndolphins.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndolphins.Image = CType(resources.GetObject("btndolphins.Image"), System.Drawing.Image)
        Me.btndolphins.Location = New System.Drawing.Point(181, 147)
        Me.btndolphins.Name = "btndolphins"
        Me.btndolphins.Size = New System.Drawing.Size(115, 40)
        Me.btndolphins.TabIndex = 33
        Me.btndolphins.Text = "dolphins"
        Me.btndolphins.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnOK)
        Me.GroupBox4.Controls.Add(Me.btnCancel)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 413)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(644, 52)
        Me.GroupBox4.TabIndex = 9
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
        'frmDesktopBackground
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
        Me.Name = "frmDesktopBackground"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Desktop Background"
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
    Friend WithEvents btnrams As System.Windows.Forms.Button
    Friend WithEvents btnsaints As System.Windows.Forms.Button
    Friend WithEvents btnlions As System.Windows.Forms.Button
    Friend WithEvents btnseahawks As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btncolts As System.Windows.Forms.Button
    Friend WithEvents btncowboys As System.Windows.Forms.Button
    Friend WithEvents btnBears As System.Windows.Forms.Button
    Friend WithEvents btnsf49ers As System.Windows.Forms.Button
    Friend WithEvents btnsteelers2 As System.Windows.Forms.Button
    Friend WithEvents btntitans As System.Windows.Forms.Button
    Friend WithEvents btnrice As System.Windows.Forms.Button
    Friend WithEvents btnbroncos As System.Windows.Forms.Button
    Friend WithEvents btnbrowns As System.Windows.Forms.Button
    Friend WithEvents btnbucs As System.Windows.Forms.Button
    Friend WithEvents btnchiefs As System.Windows.Forms.Button
    Friend WithEvents btnjets As System.Windows.Forms.Button
    Friend WithEvents btnpackers As System.Windows.Forms.Button
    Friend WithEvents btneagles As System.Windows.Forms.Button
    Friend WithEvents btnraiders As System.Windows.Forms.Button
    Friend WithEvents btnsteelers As System.Windows.Forms.Button
    Friend WithEvents btnchargers As System.Windows.Forms.Button
    Friend WithEvents btnprimetime As System.Windows.Forms.Button
    Friend WithEvents btnjaguars As System.Windows.Forms.Button
    Friend WithEvents btndolphins As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
