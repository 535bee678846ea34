<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKidsMivoBexNogginBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsMivoBexWebsiteHomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AngelinaBallerina = New System.Windows.Forms.Button
        Me.Backyardigans = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.WonderPets = New System.Windows.Forms.Button
        Me.Wubbzy = New System.Windows.Forms.Button
        Me.ThomasTheTrain = New System.Windows.Forms.Button
        Me.Veggietales = New System.Windows.Forms.Button
        Me.SesameStreet = New System.Windows.Forms.Button
        Me.Spiderman = New System.Windows.Forms.Button
        Me.MaxandRuby = New System.Windows.Forms.Button
        Me.Pinky = New System.Windows.Forms.Button
        Me.KaiLan = New System.Windows.Forms.Button
        Me.LittleBill = New System.Windows.Forms.Button
        Me.DrSeuss = New System.Windows.Forms.Button
        Me.Elmo = New System.Windows.Forms.Button
        Me.GoDiegoGo = New System.Windows.Forms.Button
        Me.Dora = New System.Windows.Forms.Button
        Me.Caillou = New System.Windows.Forms.Button
        Me.CookieMonster = New System.Windows.Forms.Button
        Me.BOZ = New System.Windows.Forms.Button
        Me.BugsBunny = New System.Windows.Forms.Button
        Me.Berensteinbears = New System.Windows.Forms.Button
        Me.BluesClues = New System.Windows.Forms.Button
        Me.Barney = New System.Windows.Forms.Button
        Me.Batman = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(707, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(96, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutKidsMivoBexNogginBrowserToolStripMenuItem, Me.KidsMivoBexWebsiteHomeToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutKidsMivoBexNogginBrowserToolStripMenuItem
        '
        Me.AboutKidsMivoBexNogginBrowserToolStripMenuItem.Name = "AboutKidsMivoBexNogginBrowserToolStripMenuItem"
        Me.AboutKidsMivoBexNogginBrowserToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AboutKidsMivoBexNogginBrowserToolStripMenuItem.Text = "&About Kids Site Launcher"
        '
        'KidsMivoBexWebsiteHomeToolStripMenuItem
        '
        Me.KidsMivoBexWebsiteHomeToolStripMenuItem.Name = "KidsMivoBexWebsiteHomeToolStripMenuItem"
        Me.KidsMivoBexWebsiteHomeToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.KidsMivoBexWebsiteHomeToolStripMenuItem.Text = "&Kids MivoBex Website Home"
        '
        'AngelinaBallerina
        '
        Me.AngelinaBallerina.BackColor = System.Drawing.Color.Yellow
        Me.AngelinaBallerina.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AngelinaBallerina.ForeColor = System.Drawing.Color.Black
        Me.AngelinaBallerina.Image = CType(resources.GetObject("AngelinaBallerina.Image"), System.Drawing.Image)
        Me.AngelinaBallerina.Location = New System.Drawing.Point(14, 22)
        Me.AngelinaBallerina.Name = "AngelinaBallerina"
        Me.AngelinaBallerina.Size = New System.Drawing.Size(102, 88)
        Me.AngelinaBallerina.TabIndex = 6
        Me.AngelinaBallerina.UseVisualStyleBackColor = False
        '
        'Backyardigans
        '
        Me.Backyardigans.BackColor = System.Drawing.Color.Red
        Me.Backyardigans.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Backyardigans.ForeColor = System.Drawing.Color.White
        Me.Backyardigans.Image = CType(resources.GetObject("Backyardigans.Image"), System.Drawing.Image)
        Me.Backyardigans.Location = New System.Drawing.Point(122, 22)
        Me.Backyardigans.Name = "Backyardigans"
        Me.Backyardigans.Size = New System.Drawing.Size(102, 88)
        Me.Backyardigans.TabIndex = 8
        Me.Backyardigans.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(98, 762)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 15)
        Me.Label3.TabIndex = 21
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.WonderPets)
        Me.GroupBox1.Controls.Add(Me.Wubbzy)
        Me.GroupBox1.Controls.Add(Me.ThomasTheTrain)
        Me.GroupBox1.Controls.Add(Me.Veggietales)
        Me.GroupBox1.Controls.Add(Me.SesameStreet)
        Me.GroupBox1.Controls.Add(Me.Spiderman)
        Me.GroupBox1.Controls.Add(Me.MaxandRuby)
        Me.GroupBox1.Controls.Add(Me.Pinky)
        Me.GroupBox1.Controls.Add(Me.KaiLan)
        Me.GroupBox1.Controls.Add(Me.LittleBill)
        Me.GroupBox1.Controls.Add(Me.DrSeuss)
        Me.GroupBox1.Controls.Add(Me.Elmo)
        Me.GroupBox1.Controls.Add(Me.GoDiegoGo)
        Me.GroupBox1.Controls.Add(Me.Dora)
        Me.GroupBox1.Controls.Add(Me.Caillou)
        Me.GroupBox1.Controls.Add(Me.CookieMonster)
        Me.GroupBox1.Controls.Add(Me.BOZ)
        Me.GroupBox1.Controls.Add(Me.BugsBunny)
        Me.GroupBox1.Controls.Add(Me.Berensteinbears)
        Me.GroupBox1.Controls.Add(Me.BluesClues)
        Me.GroupBox1.Controls.Add(Me.Barney)
        Me.GroupBox1.Controls.Add(Me.Batman)
        Me.GroupBox1.Controls.Add(Me.AngelinaBallerina)
        Me.GroupBox1.Controls.Add(Me.Backyardigans)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(672, 413)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Website to Launch"
        '
        'WonderPets
        '
        Me.WonderPets.BackColor = System.Drawing.Color.Yellow
        Me.WonderPets.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WonderPets.ForeColor = System.Drawing.Color.Black
        Me.WonderPets.Image = CType(resources.GetObject("WonderPets.Image"), System.Drawing.Image)
        Me.WonderPets.Location = New System.Drawing.Point(446, 304)
        Me.WonderPets.Name = "WonderPets"
        Me.WonderPets.Size = New System.Drawing.Size(102, 88)
        Me.WonderPets.TabIndex = 53
        Me.WonderPets.UseVisualStyleBackColor = False
        '
        'Wubbzy
        '
        Me.Wubbzy.BackColor = System.Drawing.Color.Red
        Me.Wubbzy.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wubbzy.ForeColor = System.Drawing.Color.White
        Me.Wubbzy.Image = CType(resources.GetObject("Wubbzy.Image"), System.Drawing.Image)
        Me.Wubbzy.Location = New System.Drawing.Point(554, 304)
        Me.Wubbzy.Name = "Wubbzy"
        Me.Wubbzy.Size = New System.Drawing.Size(102, 88)
        Me.Wubbzy.TabIndex = 54
        Me.Wubbzy.UseVisualStyleBackColor = False
        '
        'ThomasTheTrain
        '
        Me.ThomasTheTrain.BackColor = System.Drawing.Color.Yellow
        Me.ThomasTheTrain.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThomasTheTrain.ForeColor = System.Drawing.Color.Black
        Me.ThomasTheTrain.Image = CType(resources.GetObject("ThomasTheTrain.Image"), System.Drawing.Image)
        Me.ThomasTheTrain.Location = New System.Drawing.Point(230, 304)
        Me.ThomasTheTrain.Name = "ThomasTheTrain"
        Me.ThomasTheTrain.Size = New System.Drawing.Size(102, 88)
        Me.ThomasTheTrain.TabIndex = 51
        Me.ThomasTheTrain.UseVisualStyleBackColor = False
        '
        'Veggietales
        '
        Me.Veggietales.BackColor = System.Drawing.Color.Red
        Me.Veggietales.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Veggietales.ForeColor = System.Drawing.Color.White
        Me.Veggietales.Image = CType(resources.GetObject("Veggietales.Image"), System.Drawing.Image)
        Me.Veggietales.Location = New System.Drawing.Point(338, 304)
        Me.Veggietales.Name = "Veggietales"
        Me.Veggietales.Size = New System.Drawing.Size(102, 88)
        Me.Veggietales.TabIndex = 52
        Me.Veggietales.UseVisualStyleBackColor = False
        '
        'SesameStreet
        '
        Me.SesameStreet.BackColor = System.Drawing.Color.Yellow
        Me.SesameStreet.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SesameStreet.ForeColor = System.Drawing.Color.Black
        Me.SesameStreet.Image = CType(resources.GetObject("SesameStreet.Image"), System.Drawing.Image)
        Me.SesameStreet.Location = New System.Drawing.Point(14, 304)
        Me.SesameStreet.Name = "SesameStreet"
        Me.SesameStreet.Size = New System.Drawing.Size(102, 88)
        Me.SesameStreet.TabIndex = 49
        Me.SesameStreet.UseVisualStyleBackColor = False
        '
        'Spiderman
        '
        Me.Spiderman.BackColor = System.Drawing.Color.Red
        Me.Spiderman.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spiderman.ForeColor = System.Drawing.Color.White
        Me.Spiderman.Image = CType(resources.GetObject("Spiderman.Image"), System.Drawing.Image)
        Me.Spiderman.Location = New System.Drawing.Point(122, 304)
        Me.Spiderman.Name = "Spiderman"
        Me.Spiderman.Size = New System.Drawing.Size(102, 88)
        Me.Spiderman.TabIndex = 50
        Me.Spiderman.UseVisualStyleBackColor = False
        '
        'MaxandRuby
        '
        Me.MaxandRuby.BackColor = System.Drawing.Color.Yellow
        Me.MaxandRuby.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxandRuby.ForeColor = System.Drawing.Color.Black
        Me.MaxandRuby.Image = CType(resources.GetObject("MaxandRuby.Image"), System.Drawing.Image)
        Me.MaxandRuby.Location = New System.Drawing.Point(446, 210)
        Me.MaxandRuby.Name = "MaxandRuby"
        Me.MaxandRuby.Size = New System.Drawing.Size(102, 88)
        Me.MaxandRuby.TabIndex = 47
        Me.MaxandRuby.UseVisualStyleBackColor = False
        '
        'Pinky
        '
        Me.Pinky.BackColor = System.Drawing.Color.Red
        Me.Pinky.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pinky.ForeColor = System.Drawing.Color.White
        Me.Pinky.Image = CType(resources.GetObject("Pinky.Image"), System.Drawing.Image)
        Me.Pinky.Location = New System.Drawing.Point(554, 210)
        Me.Pinky.Name = "Pinky"
        Me.Pinky.Size = New System.Drawing.Size(102, 88)
        Me.Pinky.TabIndex = 48
        Me.Pinky.UseVisualStyleBackColor = False
        '
        'KaiLan
        '
        Me.KaiLan.BackColor = System.Drawing.Color.Yellow
        Me.KaiLan.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KaiLan.ForeColor = System.Drawing.Color.Black
        Me.KaiLan.Image = CType(resources.GetObject("KaiLan.Image"), System.Drawing.Image)
        Me.KaiLan.Location = New System.Drawing.Point(230, 210)
        Me.KaiLan.Name = "KaiLan"
        Me.KaiLan.Size = New System.Drawing.Size(102, 88)
        Me.KaiLan.TabIndex = 45
        Me.KaiLan.UseVisualStyleBackColor = False
        '
        'LittleBill
        '
        Me.LittleBill.BackColor = System.Drawing.Color.Red
        Me.LittleBill.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LittleBill.ForeColor = System.Drawing.Color.White
        Me.LittleBill.Image = CType(resources.GetObject("LittleBill.Image"), System.Drawing.Image)
        Me.LittleBill.Location = New System.Drawing.Point(338, 210)
        Me.LittleBill.Name = "LittleBill"
        Me.LittleBill.Size = New System.Drawing.Size(102, 88)
        Me.LittleBill.TabIndex = 46
        Me.LittleBill.UseVisualStyleBackColor = False
        '
        'DrSeuss
        '
        Me.DrSeuss.BackColor = System.Drawing.Color.Yellow
        Me.DrSeuss.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DrSeuss.ForeColor = System.Drawing.Color.Black
        Me.DrSeuss.Image = CType(resources.GetObject("DrSeuss.Image"), System.Drawing.Image)
        Me.DrSeuss.Location = New System.Drawing.Point(14, 210)
        Me.DrSeuss.Name = "DrSeuss"
        Me.DrSeuss.Size = New System.Drawing.Size(102, 88)
        Me.DrSeuss.TabIndex = 43
        Me.DrSeuss.UseVisualStyleBackColor = False
        '
        'Elmo
        '
        Me.Elmo.BackColor = System.Drawing.Color.Red
        Me.Elmo.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Elmo.ForeColor = System.Drawing.Color.White
        Me.Elmo.Image = CType(resources.GetObject("Elmo.Image"), System.Drawing.Image)
        Me.Elmo.Location = New System.Drawing.Point(122, 210)
        Me.Elmo.Name = "Elmo"
        Me.Elmo.Size = New System.Drawing.Size(102, 88)
        Me.Elmo.TabIndex = 44
        Me.Elmo.UseVisualStyleBackColor = False
        '
        'GoDiegoGo
        '
        Me.GoDiegoGo.BackColor = System.Drawing.Color.Yellow
        Me.GoDiegoGo.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoDiegoGo.ForeColor = System.Drawing.Color.Black
        Me.GoDiegoGo.Image = CType(resources.GetObject("GoDiegoGo.Image"), System.Drawing.Image)
        Me.GoDiegoGo.Location = New System.Drawing.Point(446, 116)
        Me.GoDiegoGo.Name = "GoDiegoGo"
        Me.GoDiegoGo.Size = New System.Drawing.Size(102, 88)
        Me.GoDiegoGo.TabIndex = 41
        Me.GoDiegoGo.UseVisualStyleBackColor = False
        '
        'Dora
        '
        Me.Dora.BackColor = System.Drawing.Color.Red
        Me.Dora.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dora.ForeColor = System.Drawing.Color.White
        Me.Dora.Image = CType(resources.GetObject("Dora.Image"), System.Drawing.Image)
        Me.Dora.Location = New System.Drawing.Point(554, 116)
        Me.Dora.Name = "Dora"
        Me.Dora.Size = New System.Drawing.Size(102, 88)
        Me.Dora.TabIndex = 42
        Me.Dora.UseVisualStyleBackColor = False
        '
        'Caillou
        '
        Me.Caillou.BackColor = System.Drawing.Color.Yellow
        Me.Caillou.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Caillou.ForeColor = System.Drawing.Color.Black
        Me.Caillou.Image = CType(resources.GetObject("Caillou.Image"), System.Drawing.Image)
        Me.Caillou.Location = New System.Drawing.Point(230, 116)
        Me.Caillou.Name = "Caillou"
        Me.Caillou.Size = New System.Drawing.Size(102, 88)
        Me.Caillou.TabIndex = 39
        Me.Caillou.UseVisualStyleBackColor = False
        '
        'CookieMonster
        '
        Me.CookieMonster.BackColor = System.Drawing.Color.Red
        Me.CookieMonster.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CookieMonster.ForeColor = System.Drawing.Color.White
        Me.CookieMonster.Image = CType(resources.GetObject("CookieMonster.Image"), System.Drawing.Image)
        Me.CookieMonster.Location = New System.Drawing.Point(338, 116)
        Me.CookieMonster.Name = "CookieMonster"
        Me.CookieMonster.Size = New System.Drawing.Size(102, 88)
        Me.CookieMonster.TabIndex = 40
        Me.CookieMonster.UseVisualStyleBackColor = False
        '
        'BOZ
        '
        Me.BOZ.BackColor = System.Drawing.Color.Yellow
        Me.BOZ.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BOZ.ForeColor = System.Drawing.Color.Black
        Me.BOZ.Image = CType(resources.GetObject("BOZ.Image"), System.Drawing.Image)
        Me.BOZ.Location = New System.Drawing.Point(14, 116)
        Me.BOZ.Name = "BOZ"
        Me.BOZ.Size = New System.Drawing.Size(102, 88)
        Me.BOZ.TabIndex = 37
        Me.BOZ.UseVisualStyleBackColor = False
        '
        'BugsBunny
        '
        Me.BugsBunny.BackColor = System.Drawing.Color.Red
        Me.BugsBunny.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BugsBunny.ForeColor = System.Drawing.Color.White
        Me.BugsBunny.Image = CType(resources.GetObject("BugsBunny.Image"), System.Drawing.Image)
        Me.BugsBunny.Location = New System.Drawing.Point(122, 116)
        Me.BugsBunny.Name = "BugsBunny"
        Me.BugsBunny.Size = New System.Drawing.Size(102, 88)
        Me.BugsBunny.TabIndex = 38
        Me.BugsBunny.UseVisualStyleBackColor = False
        '
        'Berensteinbears
        '
        Me.Berensteinbears.BackColor = System.Drawing.Color.Yellow
        Me.Berensteinbears.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Berensteinbears.ForeColor = System.Drawing.Color.Black
        Me.Berensteinbears.Image = CType(resources.GetObject("Berensteinbears.Image"), System.Drawing.Image)
        Me.Berensteinbears.Location = New System.Drawing.Point(446, 22)
        Me.Berensteinbears.Name = "Berensteinbears"
        Me.Berensteinbears.Size = New System.Drawing.Size(102, 88)
        Me.Berensteinbears.TabIndex = 35
        Me.Berensteinbears.UseVisualStyleBackColor = False
        '
        'BluesClues
        '
        Me.BluesClues.BackColor = System.Drawing.Color.Red
        Me.BluesClues.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BluesClues.ForeColor = System.Drawing.Color.White
        Me.BluesClues.Image = CType(resources.GetObject("BluesClues.Image"), System.Drawing.Image)
        Me.BluesClues.Location = New System.Drawing.Point(554, 22)
        Me.BluesClues.Name = "BluesClues"
        Me.BluesClues.Size = New System.Drawing.Size(102, 88)
        Me.BluesClues.TabIndex = 36
        Me.BluesClues.UseVisualStyleBackColor = False
        '
        'Barney
        '
        Me.Barney.BackColor = System.Drawing.Color.Yellow
        Me.Barney.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Barney.ForeColor = System.Drawing.Color.Black
        Me.Barney.Image = CType(resources.GetObject("Barney.Image"), System.Drawing.Image)
        Me.Barney.Location = New System.Drawing.Point(230, 22)
        Me.Barney.Name = "Barney"
        Me.Barney.Size = New System.Drawing.Size(102, 88)
        Me.Barney.TabIndex = 33
        Me.Barney.UseVisualStyleBackColor = False
        '
        'Batman
        '
        Me.Batman.BackColor = System.Drawing.Color.Red
        Me.Batman.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Batman.ForeColor = System.Drawing.Color.White
        Me.Batman.Image = CType(resources.GetObject("Batman.Image"), System.Drawing.Image)
        Me.Batman.Location = New System.Drawing.Point(338, 22)
        Me.Batman.Name = "Batman"
        Me.Batman.Size = New System.Drawing.Size(102, 88)
        Me.Batman.TabIndex = 34
        Me.Batman.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(559, 15)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Welcome to Kids MivoBex Site Launcher.  Click on any of the buttons below to lau" & _
            "nch your favorite website."
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 502)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kids MivoBex Site Launcher"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutKidsMivoBexNogginBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsMivoBexWebsiteHomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AngelinaBallerina As System.Windows.Forms.Button
    Friend WithEvents Backyardigans As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Berensteinbears As System.Windows.Forms.Button
    Friend WithEvents BluesClues As System.Windows.Forms.Button
    Friend WithEvents Barney As System.Windows.Forms.Button
    Friend WithEvents Batman As System.Windows.Forms.Button
    Friend WithEvents WonderPets As System.Windows.Forms.Button
    Friend WithEvents Wubbzy As System.Windows.Forms.Button
    Friend WithEvents ThomasTheTrain As System.Windows.Forms.Button
    Friend WithEvents Veggietales As System.Windows.Forms.Button
    Friend WithEvents SesameStreet As System.Windows.Forms.Button
    Friend WithEvents Spiderman As System.Windows.Forms.Button
    Friend WithEvents MaxandRuby As System.Windows.Forms.Button
    Friend WithEvents Pinky As System.Windows.Forms.Button
    Friend WithEvents KaiLan As System.Windows.Forms.Button
    Friend WithEvents LittleBill As System.Windows.Forms.Button
    Friend WithEvents DrSeuss As System.Windows.Forms.Button
    Friend WithEvents Elmo As System.Windows.Forms.Button
    Friend WithEvents GoDiegoGo As System.Windows.Forms.Button
    Friend WithEvents Dora As System.Windows.Forms.Button
    Friend WithEvents Caillou As System.Windows.Forms.Button
    Friend WithEvents CookieMonster As System.Windows.Forms.Button
    Friend WithEvents BOZ As System.Windows.Forms.Button
    Friend WithEvents BugsBunny As System.Windows.Forms.Button

End Class
