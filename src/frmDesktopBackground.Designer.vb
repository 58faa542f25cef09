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
    Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
    Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AboutKidsMivoBexAdoptionEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.btnlaptop = New System.Windows.Forms.Button()
    Me.btnmiminkoodannegeddes = New System.Windows.Forms.Button()
    Me.btnflower = New System.Windows.Forms.Button()
    Me.btnpuppy = New System.Windows.Forms.Button()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.GroupBox3 = New System.Windows.Forms.GroupBox()
    Me.GroupBox2 = New System.Windows.Forms.GroupBox()
    Me.btnAnneGeddeswallpaper = New System.Windows.Forms.Button()
    Me.btnasiangirl = New System.Windows.Forms.Button()
    Me.btnsecretofmana = New System.Windows.Forms.Button()
    Me.btnsylvestersonwallpaper = New System.Windows.Forms.Button()
    Me.btnyoungboysplaybrazil = New System.Windows.Forms.Button()
    Me.btnManBaby = New System.Windows.Forms.Button()
    Me.btnAnneGeddes_pot = New System.Windows.Forms.Button()
    Me.btnAnneGeddes_pure2 = New System.Windows.Forms.Button()
    Me.btnAnneGeddes_pure = New System.Windows.Forms.Button()
    Me.btnAnneGeddes_Wallpaper = New System.Windows.Forms.Button()
    Me.btnelephants = New System.Windows.Forms.Button()
    Me.btnhand = New System.Windows.Forms.Button()
    Me.btnchildrenplayingarmenia = New System.Windows.Forms.Button()
    Me.btnhug = New System.Windows.Forms.Button()
    Me.btnwings = New System.Windows.Forms.Button()
    Me.btnAnneGeddes_snowbaby = New System.Windows.Forms.Button()
    Me.btnharpsealbaby = New System.Windows.Forms.Button()
    Me.btndalmations = New System.Windows.Forms.Button()
    Me.btnboys = New System.Windows.Forms.Button()
    Me.GroupBox4 = New System.Windows.Forms.GroupBox()
    Me.btnOK = New System.Windows.Forms.Button()
    Me.btnCancel = New System.Windows.Forms.Button()
    Me.btnshrek = New System.Windows.Forms.Button()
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
    Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutKidsMivoBexAdoptionEditionToolStripMenuItem, Me.KidsMivoBexWebsiteToolStripMenuItem})
    Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
    Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
    Me.HelpToolStripMenuItem.Text = "&Help"
    '
    'AboutKidsMivoBexAdoptionEditionToolStripMenuItem
    '
    Me.AboutKidsMivoBexAdoptionEditionToolStripMenuItem.Name = "AboutKidsMivoBexAdoptionEditionToolStripMenuItem"
    Me.AboutKidsMivoBexAdoptionEditionToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
    Me.AboutKidsMivoBexAdoptionEditionToolStripMenuItem.Text = "&About Kids MivoBex Adoption Edition"
    '
    'KidsMivoBexWebsiteToolStripMenuItem
    '
    Me.KidsMivoBexWebsiteToolStripMenuItem.Name = "KidsMivoBexWebsiteToolStripMenuItem"
    Me.KidsMivoBexWebsiteToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
    Me.KidsMivoBexWebsiteToolStripMenuItem.Text = "Kids MivoBex &Website"
    '
    'btnlaptop
    '
    Me.btnlaptop.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnlaptop.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnlaptop.Image = CType(resources.GetObject("btnlaptop.Image"), System.Drawing.Image)
    Me.btnlaptop.Location = New System.Drawing.Point(348, 265)
    Me.btnlaptop.Name = "btnlaptop"
    Me.btnlaptop.Size = New System.Drawing.Size(115, 40)
    Me.btnlaptop.TabIndex = 50
    Me.btnlaptop.UseVisualStyleBackColor = True
    '
    'btnmiminkoodannegeddes
    '
    Me.btnmiminkoodannegeddes.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnmiminkoodannegeddes.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnmiminkoodannegeddes.Image = CType(resources.GetObject("btnmiminkoodannegeddes.Image"), System.Drawing.Image)
    Me.btnmiminkoodannegeddes.Location = New System.Drawing.Point(515, 29)
    Me.btnmiminkoodannegeddes.Name = "btnmiminkoodannegeddes"
    Me.btnmiminkoodannegeddes.Size = New System.Drawing.Size(115, 40)
    Me.btnmiminkoodannegeddes.TabIndex = 27
    Me.btnmiminkoodannegeddes.UseVisualStyleBackColor = True
    '
    'btnflower
    '
    Me.btnflower.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnflower.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnflower.Image = CType(resources.GetObject("btnflower.Image"), System.Drawing.Image)
    Me.btnflower.Location = New System.Drawing.Point(348, 29)
    Me.btnflower.Name = "btnflower"
    Me.btnflower.Size = New System.Drawing.Size(115, 40)
    Me.btnflower.TabIndex = 26
    Me.btnflower.UseVisualStyleBackColor = True
    '
    'btnpuppy
    '
    Me.btnpuppy.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnpuppy.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnpuppy.Image = CType(resources.GetObject("btnpuppy.Image"), System.Drawing.Image)
    Me.btnpuppy.Location = New System.Drawing.Point(515, 88)
    Me.btnpuppy.Name = "btnpuppy"
    Me.btnpuppy.Size = New System.Drawing.Size(115, 40)
    Me.btnpuppy.TabIndex = 31
    Me.btnpuppy.UseVisualStyleBackColor = True
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.btnshrek)
    Me.GroupBox1.Controls.Add(Me.btnlaptop)
    Me.GroupBox1.Controls.Add(Me.GroupBox3)
    Me.GroupBox1.Controls.Add(Me.GroupBox2)
    Me.GroupBox1.Controls.Add(Me.btnmiminkoodannegeddes)
    Me.GroupBox1.Controls.Add(Me.btnflower)
    Me.GroupBox1.Controls.Add(Me.btnpuppy)
    Me.GroupBox1.Controls.Add(Me.btnAnneGeddeswallpaper)
    Me.GroupBox1.Controls.Add(Me.btnasiangirl)
    Me.GroupBox1.Controls.Add(Me.btnsecretofmana)
    Me.GroupBox1.Controls.Add(Me.btnsylvestersonwallpaper)
    Me.GroupBox1.Controls.Add(Me.btnyoungboysplaybrazil)
    Me.GroupBox1.Controls.Add(Me.btnManBaby)
    Me.GroupBox1.Controls.Add(Me.btnAnneGeddes_pot)
    Me.GroupBox1.Controls.Add(Me.btnAnneGeddes_pure2)
    Me.GroupBox1.Controls.Add(Me.btnAnneGeddes_pure)
    Me.GroupBox1.Controls.Add(Me.btnAnneGeddes_Wallpaper)
    Me.GroupBox1.Controls.Add(Me.btnelephants)
    Me.GroupBox1.Controls.Add(Me.btnhand)
    Me.GroupBox1.Controls.Add(Me.btnchildrenplayingarmenia)
    Me.GroupBox1.Controls.Add(Me.btnhug)
    Me.GroupBox1.Controls.Add(Me.btnwings)
    Me.GroupBox1.Controls.Add(Me.btnAnneGeddes_snowbaby)
    Me.GroupBox1.Controls.Add(Me.btnharpsealbaby)
    Me.GroupBox1.Controls.Add(Me.btndalmations)
    Me.GroupBox1.Controls.Add(Me.btnboys)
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
    'btnAnneGeddeswallpaper
    '
    Me.btnAnneGeddeswallpaper.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAnneGeddeswallpaper.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnAnneGeddeswallpaper.Image = CType(resources.GetObject("btnAnneGeddeswallpaper.Image"), System.Drawing.Image)
    Me.btnAnneGeddeswallpaper.Location = New System.Drawing.Point(181, 29)
    Me.btnAnneGeddeswallpaper.Name = "btnAnneGeddeswallpaper"
    Me.btnAnneGeddeswallpaper.Size = New System.Drawing.Size(115, 40)
    Me.btnAnneGeddeswallpaper.TabIndex = 25
    Me.btnAnneGeddeswallpaper.UseVisualStyleBackColor = True
    '
    'btnasiangirl
    '
    Me.btnasiangirl.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnasiangirl.Image = CType(resources.GetObject("btnasiangirl.Image"), System.Drawing.Image)
    Me.btnasiangirl.Location = New System.Drawing.Point(181, 88)
    Me.btnasiangirl.Name = "btnasiangirl"
    Me.btnasiangirl.Size = New System.Drawing.Size(115, 40)
    Me.btnasiangirl.TabIndex = 29
    Me.btnasiangirl.UseVisualStyleBackColor = True
    '
    'btnsecretofmana
    '
    Me.btnsecretofmana.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnsecretofmana.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnsecretofmana.Image = CType(resources.GetObject("btnsecretofmana.Image"), System.Drawing.Image)
    Me.btnsecretofmana.Location = New System.Drawing.Point(515, 147)
    Me.btnsecretofmana.Name = "btnsecretofmana"
    Me.btnsecretofmana.Size = New System.Drawing.Size(115, 40)
    Me.btnsecretofmana.TabIndex = 35
    Me.btnsecretofmana.UseVisualStyleBackColor = True
    '
    'btnsylvestersonwallpaper
    '
    Me.btnsylvestersonwallpaper.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnsylvestersonwallpaper.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnsylvestersonwallpaper.Image = CType(resources.GetObject("btnsylvestersonwallpaper.Image"), System.Drawing.Image)
    Me.btnsylvestersonwallpaper.Location = New System.Drawing.Point(515, 206)
    Me.btnsylvestersonwallpaper.Name = "btnsylvestersonwallpaper"
    Me.btnsylvestersonwallpaper.Size = New System.Drawing.Size(115, 40)
    Me.btnsylvestersonwallpaper.TabIndex = 39
    Me.btnsylvestersonwallpaper.UseVisualStyleBackColor = True
    '
    'btnyoungboysplaybrazil
    '
    Me.btnyoungboysplaybrazil.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnyoungboysplaybrazil.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnyoungboysplaybrazil.Image = CType(resources.GetObject("btnyoungboysplaybrazil.Image"), System.Drawing.Image)
    Me.btnyoungboysplaybrazil.Location = New System.Drawing.Point(515, 324)
    Me.btnyoungboysplaybrazil.Name = "btnyoungboysplaybrazil"
    Me.btnyoungboysplaybrazil.Size = New System.Drawing.Size(115, 40)
    Me.btnyoungboysplaybrazil.TabIndex = 47
    Me.btnyoungboysplaybrazil.UseVisualStyleBackColor = True
    '
    'btnManBaby
    '
    Me.btnManBaby.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnManBaby.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnManBaby.Image = CType(resources.GetObject("btnManBaby.Image"), System.Drawing.Image)
    Me.btnManBaby.Location = New System.Drawing.Point(348, 324)
    Me.btnManBaby.Name = "btnManBaby"
    Me.btnManBaby.Size = New System.Drawing.Size(115, 40)
    Me.btnManBaby.TabIndex = 46
    Me.btnManBaby.UseVisualStyleBackColor = True
    '
    'btnAnneGeddes_pot
    '
    Me.btnAnneGeddes_pot.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAnneGeddes_pot.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnAnneGeddes_pot.Image = CType(resources.GetObject("btnAnneGeddes_pot.Image"), System.Drawing.Image)
    Me.btnAnneGeddes_pot.Location = New System.Drawing.Point(14, 88)
    Me.btnAnneGeddes_pot.Name = "btnAnneGeddes_pot"
    Me.btnAnneGeddes_pot.Size = New System.Drawing.Size(115, 40)
    Me.btnAnneGeddes_pot.TabIndex = 28
    Me.btnAnneGeddes_pot.UseVisualStyleBackColor = True
    '
    'btnAnneGeddes_pure2
    '
    Me.btnAnneGeddes_pure2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAnneGeddes_pure2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnAnneGeddes_pure2.Image = CType(resources.GetObject("btnAnneGeddes_pure2.Image"), System.Drawing.Image)
    Me.btnAnneGeddes_pure2.Location = New System.Drawing.Point(14, 147)
    Me.btnAnneGeddes_pure2.Name = "btnAnneGeddes_pure2"
    Me.btnAnneGeddes_pure2.Size = New System.Drawing.Size(115, 40)
    Me.btnAnneGeddes_pure2.TabIndex = 32
    Me.btnAnneGeddes_pure2.UseVisualStyleBackColor = True
    '
    'btnAnneGeddes_pure
    '
    Me.btnAnneGeddes_pure.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAnneGeddes_pure.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnAnneGeddes_pure.Image = CType(resources.GetObject("btnAnneGeddes_pure.Image"), System.Drawing.Image)
    Me.btnAnneGeddes_pure.Location = New System.Drawing.Point(14, 206)
    Me.btnAnneGeddes_pure.Name = "btnAnneGeddes_pure"
    Me.btnAnneGeddes_pure.Size = New System.Drawing.Size(115, 40)
    Me.btnAnneGeddes_pure.TabIndex = 36
    Me.btnAnneGeddes_pure.UseVisualStyleBackColor = True
    '
    'btnAnneGeddes_Wallpaper
    '
    Me.btnAnneGeddes_Wallpaper.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAnneGeddes_Wallpaper.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnAnneGeddes_Wallpaper.Image = CType(resources.GetObject("btnAnneGeddes_Wallpaper.Image"), System.Drawing.Image)
    Me.btnAnneGeddes_Wallpaper.Location = New System.Drawing.Point(14, 324)
    Me.btnAnneGeddes_Wallpaper.Name = "btnAnneGeddes_Wallpaper"
    Me.btnAnneGeddes_Wallpaper.Size = New System.Drawing.Size(115, 40)
    Me.btnAnneGeddes_Wallpaper.TabIndex = 44
    Me.btnAnneGeddes_Wallpaper.UseVisualStyleBackColor = True
    '
    'btnelephants
    '
    Me.btnelephants.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnelephants.Image = CType(resources.GetObject("btnelephants.Image"), System.Drawing.Image)
    Me.btnelephants.Location = New System.Drawing.Point(181, 324)
    Me.btnelephants.Name = "btnelephants"
    Me.btnelephants.Size = New System.Drawing.Size(115, 40)
    Me.btnelephants.TabIndex = 45
    Me.btnelephants.UseVisualStyleBackColor = True
    '
    'btnhand
    '
    Me.btnhand.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnhand.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnhand.Image = CType(resources.GetObject("btnhand.Image"), System.Drawing.Image)
    Me.btnhand.Location = New System.Drawing.Point(348, 92)
    Me.btnhand.Name = "btnhand"
    Me.btnhand.Size = New System.Drawing.Size(115, 40)
    Me.btnhand.TabIndex = 30
    Me.btnhand.UseVisualStyleBackColor = True
    '
    'btnchildrenplayingarmenia
    '
    Me.btnchildrenplayingarmenia.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnchildrenplayingarmenia.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnchildrenplayingarmenia.Image = CType(resources.GetObject("btnchildrenplayingarmenia.Image"), System.Drawing.Image)
    Me.btnchildrenplayingarmenia.Location = New System.Drawing.Point(181, 206)
    Me.btnchildrenplayingarmenia.Name = "btnchildrenplayingarmenia"
    Me.btnchildrenplayingarmenia.Size = New System.Drawing.Size(115, 40)
    Me.btnchildrenplayingarmenia.TabIndex = 37
    Me.btnchildrenplayingarmenia.UseVisualStyleBackColor = True
    '
    'btnhug
    '
    Me.btnhug.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnhug.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnhug.Image = CType(resources.GetObject("btnhug.Image"), System.Drawing.Image)
    Me.btnhug.Location = New System.Drawing.Point(348, 206)
    Me.btnhug.Name = "btnhug"
    Me.btnhug.Size = New System.Drawing.Size(115, 40)
    Me.btnhug.TabIndex = 38
    Me.btnhug.UseVisualStyleBackColor = True
    '
    'btnwings
    '
    Me.btnwings.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnwings.Image = CType(resources.GetObject("btnwings.Image"), System.Drawing.Image)
    Me.btnwings.Location = New System.Drawing.Point(515, 265)
    Me.btnwings.Name = "btnwings"
    Me.btnwings.Size = New System.Drawing.Size(115, 40)
    Me.btnwings.TabIndex = 43
    Me.btnwings.UseVisualStyleBackColor = True
    '
    'btnAnneGeddes_snowbaby
    '
    Me.btnAnneGeddes_snowbaby.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnAnneGeddes_snowbaby.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnAnneGeddes_snowbaby.Image = CType(resources.GetObject("btnAnneGeddes_snowbaby.Image"), System.Drawing.Image)
    Me.btnAnneGeddes_snowbaby.Location = New System.Drawing.Point(14, 265)
    Me.btnAnneGeddes_snowbaby.Name = "btnAnneGeddes_snowbaby"
    Me.btnAnneGeddes_snowbaby.Size = New System.Drawing.Size(115, 40)
    Me.btnAnneGeddes_snowbaby.TabIndex = 40
    Me.btnAnneGeddes_snowbaby.UseVisualStyleBackColor = True
    '
    'btnharpsealbaby
    '
    Me.btnharpsealbaby.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnharpsealbaby.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnharpsealbaby.Image = CType(resources.GetObject("btnharpsealbaby.Image"), System.Drawing.Image)
    Me.btnharpsealbaby.Location = New System.Drawing.Point(348, 147)
    Me.btnharpsealbaby.Name = "btnharpsealbaby"
    Me.btnharpsealbaby.Size = New System.Drawing.Size(115, 40)
    Me.btnharpsealbaby.TabIndex = 34
    Me.btnharpsealbaby.UseVisualStyleBackColor = True
    '
    'btndalmations
    '
    Me.btndalmations.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btndalmations.Image = CType(resources.GetObject("btndalmations.Image"), System.Drawing.Image)
    Me.btndalmations.Location = New System.Drawing.Point(181, 265)
    Me.btndalmations.Name = "btndalmations"
    Me.btndalmations.Size = New System.Drawing.Size(115, 40)
    Me.btndalmations.TabIndex = 41
    Me.btndalmations.UseVisualStyleBackColor = True
    '
    'btnboys
    '
    Me.btnboys.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnboys.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnboys.Image = CType(resources.GetObject("btnboys.Image"), System.Drawing.Image)
    Me.btnboys.Location = New System.Drawing.Point(181, 147)
    Me.btnboys.Name = "btnboys"
    Me.btnboys.Size = New System.Drawing.Size(115, 40)
    Me.btnboys.TabIndex = 33
    Me.btnboys.UseVisualStyleBackColor = True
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
    'btnshrek
    '
    Me.btnshrek.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnshrek.ForeColor = System.Drawing.SystemColors.ButtonHighlight
    Me.btnshrek.Image = CType(resources.GetObject("btnshrek.Image"), System.Drawing.Image)
    Me.btnshrek.Location = New System.Drawing.Point(14, 29)
    Me.btnshrek.Name = "btnshrek"
    Me.btnshrek.Size = New System.Drawing.Size(115, 40)
    Me.btnshrek.TabIndex = 51
    Me.btnshrek.UseVisualStyleBackColor = True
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
  Friend WithEvents AboutKidsMivoBexAdoptionEditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents KidsMivoBexWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents btnlaptop As System.Windows.Forms.Button
  Friend WithEvents btnmiminkoodannegeddes As System.Windows.Forms.Button
  Friend WithEvents btnflower As System.Windows.Forms.Button
  Friend WithEvents btnpuppy As System.Windows.Forms.Button
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents btnAnneGeddeswallpaper As System.Windows.Forms.Button
  Friend WithEvents btnasiangirl As System.Windows.Forms.Button
  Friend WithEvents btnsecretofmana As System.Windows.Forms.Button
  Friend WithEvents btnsylvestersonwallpaper As System.Windows.Forms.Button
  Friend WithEvents btnyoungboysplaybrazil As System.Windows.Forms.Button
  Friend WithEvents btnManBaby As System.Windows.Forms.Button
  Friend WithEvents btnAnneGeddes_pot As System.Windows.Forms.Button
  Friend WithEvents btnAnneGeddes_pure2 As System.Windows.Forms.Button
  Friend WithEvents btnAnneGeddes_pure As System.Windows.Forms.Button
  Friend WithEvents btnAnneGeddes_Wallpaper As System.Windows.Forms.Button
  Friend WithEvents btnelephants As System.Windows.Forms.Button
  Friend WithEvents btnhand As System.Windows.Forms.Button
  Friend WithEvents btnchildrenplayingarmenia As System.Windows.Forms.Button
  Friend WithEvents btnhug As System.Windows.Forms.Button
  Friend WithEvents btnwings As System.Windows.Forms.Button
  Friend WithEvents btnAnneGeddes_snowbaby As System.Windows.Forms.Button
  Friend WithEvents btnharpsealbaby As System.Windows.Forms.Button
  Friend WithEvents btndalmations As System.Windows.Forms.Button
  Friend WithEvents btnboys As System.Windows.Forms.Button
  Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
  Friend WithEvents btnOK As System.Windows.Forms.Button
  Friend WithEvents btnCancel As System.Windows.Forms.Button
  Friend WithEvents btnshrek As System.Windows.Forms.Button

End Class
