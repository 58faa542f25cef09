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
        Me.AboutKidsMivoBexAdoptionEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btninternationaladoptioncom = New System.Windows.Forms.Button
        Me.btnPreciousorg = New System.Windows.Forms.Button
        Me.btnKidsaveorg = New System.Windows.Forms.Button
        Me.btnLittleMiraclesorg = New System.Windows.Forms.Button
        Me.btnChildWelfaregov = New System.Windows.Forms.Button
        Me.btnAdoptionorg = New System.Windows.Forms.Button
        Me.btnAmericanAdoptions = New System.Windows.Forms.Button
        Me.btnChildrensHope = New System.Windows.Forms.Button
        Me.btnHoltInternational = New System.Windows.Forms.Button
        Me.btnHeartGallery = New System.Windows.Forms.Button
        Me.btnRainbowKids = New System.Windows.Forms.Button
        Me.btnAdoptionNetwork = New System.Windows.Forms.Button
        Me.btnBethany = New System.Windows.Forms.Button
        Me.btnAdoptioncom = New System.Windows.Forms.Button
        Me.btnAdoptUSKids = New System.Windows.Forms.Button
        Me.btnLittleAngelAdoptions = New System.Windows.Forms.Button
        Me.btnTheAdoptionGuide = New System.Windows.Forms.Button
        Me.btnNationalAdoptionCenter = New System.Windows.Forms.Button
        Me.btnTravelstategov = New System.Windows.Forms.Button
        Me.btnAdoptiveFamilies = New System.Windows.Forms.Button
        Me.btnAdoptingorg = New System.Windows.Forms.Button
        Me.btnUSCitizenshipAdoption = New System.Windows.Forms.Button
        Me.btnadoptionaboutcom = New System.Windows.Forms.Button
        Me.btneMedlinePlusAdoption = New System.Windows.Forms.Button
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btninternationaladoptioncom)
        Me.GroupBox1.Controls.Add(Me.btnPreciousorg)
        Me.GroupBox1.Controls.Add(Me.btnKidsaveorg)
        Me.GroupBox1.Controls.Add(Me.btnLittleMiraclesorg)
        Me.GroupBox1.Controls.Add(Me.btnChildWelfaregov)
        Me.GroupBox1.Controls.Add(Me.btnAdoptionorg)
        Me.GroupBox1.Controls.Add(Me.btnAmericanAdoptions)
        Me.GroupBox1.Controls.Add(Me.btnChildrensHope)
        Me.GroupBox1.Controls.Add(Me.btnHoltInternational)
        Me.GroupBox1.Controls.Add(Me.btnHeartGallery)
        Me.GroupBox1.Controls.Add(Me.btnRainbowKids)
        Me.GroupBox1.Controls.Add(Me.btnAdoptionNetwork)
        Me.GroupBox1.Controls.Add(Me.btnBethany)
        Me.GroupBox1.Controls.Add(Me.btnAdoptioncom)
        Me.GroupBox1.Controls.Add(Me.btnAdoptUSKids)
        Me.GroupBox1.Controls.Add(Me.btnLittleAngelAdoptions)
        Me.GroupBox1.Controls.Add(Me.btnTheAdoptionGuide)
        Me.GroupBox1.Controls.Add(Me.btnNationalAdoptionCenter)
        Me.GroupBox1.Controls.Add(Me.btnTravelstategov)
        Me.GroupBox1.Controls.Add(Me.btnAdoptiveFamilies)
        Me.GroupBox1.Controls.Add(Me.btnAdoptingorg)
        Me.GroupBox1.Controls.Add(Me.btnUSCitizenshipAdoption)
        Me.GroupBox1.Controls.Add(Me.btnadoptionaboutcom)
        Me.GroupBox1.Controls.Add(Me.btneMedlinePlusAdoption)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 380)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Desktop - Click on picture button to add shortcut to your Desktop"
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
        'btninternationaladoptioncom
        '
        Me.btninternationaladoptioncom.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btninternationaladoptioncom.Image = CType(resources.GetObject("btninternationaladoptioncom.Image"), System.Drawing.Image)
        Me.btninternationaladoptioncom.Location = New System.Drawing.Point(348, 263)
        Me.btninternationaladoptioncom.Name = "btninternationaladoptioncom"
        Me.btninternationaladoptioncom.Size = New System.Drawing.Size(115, 40)
        Me.btninternationaladoptioncom.TabIndex = 98
        Me.btninternationaladoptioncom.UseVisualStyleBackColor = True
        '
        'btnPreciousorg
        '
        Me.btnPreciousorg.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPreciousorg.Image = CType(resources.GetObject("btnPreciousorg.Image"), System.Drawing.Image)
        Me.btnPreciousorg.Location = New System.Drawing.Point(515, 27)
        Me.btnPreciousorg.Name = "btnPreciousorg"
        Me.btnPreciousorg.Size = New System.Drawing.Size(115, 40)
        Me.btnPreciousorg.TabIndex = 78
        Me.btnPreciousorg.UseVisualStyleBackColor = True
        '
        'btnKidsaveorg
        '
        Me.btnKidsaveorg.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKidsaveorg.Image = CType(resources.GetObject("btnKidsaveorg.Image"), System.Drawing.Image)
        Me.btnKidsaveorg.Location = New System.Drawing.Point(348, 27)
        Me.btnKidsaveorg.Name = "btnKidsaveorg"
        Me.btnKidsaveorg.Size = New System.Drawing.Size(115, 40)
        Me.btnKidsaveorg.TabIndex = 77
        Me.btnKidsaveorg.UseVisualStyleBackColor = True
        '
        'btnLittleMiraclesorg
        '
        Me.btnLittleMiraclesorg.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLittleMiraclesorg.Image = CType(resources.GetObject("btnLittleMiraclesorg.Image"), System.Drawing.Image)
        Me.btnLittleMiraclesorg.Location = New System.Drawing.Point(515, 86)
        Me.btnLittleMiraclesorg.Name = "btnLittleMiraclesorg"
        Me.btnLittleMiraclesorg.Size = New System.Drawing.Size(115, 40)
        Me.btnLittleMiraclesorg.TabIndex = 82
        Me.btnLittleMiraclesorg.UseVisualStyleBackColor = True
        '
        'btnChildWelfaregov
        '
        Me.btnChildWelfaregov.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChildWelfaregov.Image = CType(resources.GetObject("btnChildWelfaregov.Image"), System.Drawing.Image)
        Me.btnChildWelfaregov.Location = New System.Drawing.Point(181, 27)
        Me.btnChildWelfaregov.Name = "btnChildWelfaregov"
        Me.btnChildWelfaregov.Size = New System.Drawing.Size(115, 40)
        Me.btnChildWelfaregov.TabIndex = 76
        Me.btnChildWelfaregov.UseVisualStyleBackColor = True
        '
        'btnAdoptionorg
        '
        Me.btnAdoptionorg.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdoptionorg.Image = CType(resources.GetObject("btnAdoptionorg.Image"), System.Drawing.Image)
        Me.btnAdoptionorg.Location = New System.Drawing.Point(181, 86)
        Me.btnAdoptionorg.Name = "btnAdoptionorg"
        Me.btnAdoptionorg.Size = New System.Drawing.Size(115, 40)
        Me.btnAdoptionorg.TabIndex = 80
        Me.btnAdoptionorg.UseVisualStyleBackColor = True
        '
        'btnAmericanAdoptions
        '
        Me.btnAmericanAdoptions.BackgroundImage = CType(resources.GetObject("btnAmericanAdoptions.BackgroundImage"), System.Drawing.Image)
        Me.btnAmericanAdoptions.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAmericanAdoptions.Location = New System.Drawing.Point(14, 27)
        Me.btnAmericanAdoptions.Name = "btnAmericanAdoptions"
        Me.btnAmericanAdoptions.Size = New System.Drawing.Size(115, 40)
        Me.btnAmericanAdoptions.TabIndex = 75
        Me.btnAmericanAdoptions.UseVisualStyleBackColor = True
        '
        'btnChildrensHope
        '
        Me.btnChildrensHope.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChildrensHope.Image = CType(resources.GetObject("btnChildrensHope.Image"), System.Drawing.Image)
        Me.btnChildrensHope.Location = New System.Drawing.Point(515, 145)
        Me.btnChildrensHope.Name = "btnChildrensHope"
        Me.btnChildrensHope.Size = New System.Drawing.Size(115, 40)
        Me.btnChildrensHope.TabIndex = 86
        Me.btnChildrensHope.UseVisualStyleBackColor = True
        '
        'btnHoltInternational
        '
        Me.btnHoltInternational.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHoltInternational.Image = CType(resources.GetObject("btnHoltInternational.Image"), System.Drawing.Image)
        Me.btnHoltInternational.Location = New System.Drawing.Point(515, 204)
        Me.btnHoltInternational.Name = "btnHoltInternational"
        Me.btnHoltInternational.Size = New System.Drawing.Size(115, 40)
        Me.btnHoltInternational.TabIndex = 90
        Me.btnHoltInternational.UseVisualStyleBackColor = True
        '
        'btnHeartGallery
        '
        Me.btnHeartGallery.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHeartGallery.Image = CType(resources.GetObject("btnHeartGallery.Image"), System.Drawing.Image)
        Me.btnHeartGallery.Location = New System.Drawing.Point(515, 322)
        Me.btnHeartGallery.Name = "btnHeartGallery"
        Me.btnHeartGallery.Size = New System.Drawing.Size(115, 40)
        Me.btnHeartGallery.TabIndex = 97
        Me.btnHeartGallery.UseVisualStyleBackColor = True
        '
        'btnRainbowKids
        '
        Me.btnRainbowKids.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRainbowKids.Image = CType(resources.GetObject("btnRainbowKids.Image"), System.Drawing.Image)
        Me.btnRainbowKids.Location = New System.Drawing.Point(348, 322)
        Me.btnRainbowKids.Name = "btnRainbowKids"
        Me.btnRainbowKids.Size = New System.Drawing.Size(115, 40)
        Me.btnRainbowKids.TabIndex = 96
        Me.btnRainbowKids.UseVisualStyleBackColor = True
        '
        'btnAdoptionNetwork
        '
        Me.btnAdoptionNetwork.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdoptionNetwork.Image = CType(resources.GetObject("btnAdoptionNetwork.Image"), System.Drawing.Image)
        Me.btnAdoptionNetwork.Location = New System.Drawing.Point(14, 86)
        Me.btnAdoptionNetwork.Name = "btnAdoptionNetwork"
        Me.btnAdoptionNetwork.Size = New System.Drawing.Size(115, 40)
        Me.btnAdoptionNetwork.TabIndex = 79
        Me.btnAdoptionNetwork.UseVisualStyleBackColor = True
        '
        'btnBethany
        '
        Me.btnBethany.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBethany.Image = CType(resources.GetObject("btnBethany.Image"), System.Drawing.Image)
        Me.btnBethany.Location = New System.Drawing.Point(14, 145)
        Me.btnBethany.Name = "btnBethany"
        Me.btnBethany.Size = New System.Drawing.Size(115, 40)
        Me.btnBethany.TabIndex = 83
        Me.btnBethany.UseVisualStyleBackColor = True
        '
        'btnAdoptioncom
        '
        Me.btnAdoptioncom.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdoptioncom.Image = CType(resources.GetObject("btnAdoptioncom.Image"), System.Drawing.Image)
        Me.btnAdoptioncom.Location = New System.Drawing.Point(14, 204)
        Me.btnAdoptioncom.Name = "btnAdoptioncom"
        Me.btnAdoptioncom.Size = New System.Drawing.Size(115, 40)
        Me.btnAdoptioncom.TabIndex = 87
        Me.btnAdoptioncom.UseVisualStyleBackColor = True
        '
        'btnAdoptUSKids
        '
        Me.btnAdoptUSKids.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdoptUSKids.Image = CType(resources.GetObject("btnAdoptUSKids.Image"), System.Drawing.Image)
        Me.btnAdoptUSKids.Location = New System.Drawing.Point(14, 322)
        Me.btnAdoptUSKids.Name = "btnAdoptUSKids"
        Me.btnAdoptUSKids.Size = New System.Drawing.Size(115, 40)
        Me.btnAdoptUSKids.TabIndex = 94
        Me.btnAdoptUSKids.UseVisualStyleBackColor = True
        '
        'btnLittleAngelAdoptions
        '
        Me.btnLittleAngelAdoptions.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLittleAngelAdoptions.Image = CType(resources.GetObject("btnLittleAngelAdoptions.Image"), System.Drawing.Image)
        Me.btnLittleAngelAdoptions.Location = New System.Drawing.Point(181, 322)
        Me.btnLittleAngelAdoptions.Name = "btnLittleAngelAdoptions"
        Me.btnLittleAngelAdoptions.Size = New System.Drawing.Size(115, 40)
        Me.btnLittleAngelAdoptions.TabIndex = 95
        Me.btnLittleAngelAdoptions.UseVisualStyleBackColor = True
        '
        'btnTheAdoptionGuide
        '
        Me.btnTheAdoptionGuide.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTheAdoptionGuide.Image = CType(resources.GetObject("btnTheAdoptionGuide.Image"), System.Drawing.Image)
        Me.btnTheAdoptionGuide.Location = New System.Drawing.Point(348, 90)
        Me.btnTheAdoptionGuide.Name = "btnTheAdoptionGuide"
        Me.btnTheAdoptionGuide.Size = New System.Drawing.Size(115, 40)
        Me.btnTheAdoptionGuide.TabIndex = 81
        Me.btnTheAdoptionGuide.UseVisualStyleBackColor = True
        '
        'btnNationalAdoptionCenter
        '
        Me.btnNationalAdoptionCenter.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNationalAdoptionCenter.Image = CType(resources.GetObject("btnNationalAdoptionCenter.Image"), System.Drawing.Image)
        Me.btnNationalAdoptionCenter.Location = New System.Drawing.Point(181, 204)
        Me.btnNationalAdoptionCenter.Name = "btnNationalAdoptionCenter"
        Me.btnNationalAdoptionCenter.Size = New System.Drawing.Size(115, 40)
        Me.btnNationalAdoptionCenter.TabIndex = 88
        Me.btnNationalAdoptionCenter.UseVisualStyleBackColor = True
        '
        'btnTravelstategov
        '
        Me.btnTravelstategov.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTravelstategov.Image = CType(resources.GetObject("btnTravelstategov.Image"), System.Drawing.Image)
        Me.btnTravelstategov.Location = New System.Drawing.Point(348, 204)
        Me.btnTravelstategov.Name = "btnTravelstategov"
        Me.btnTravelstategov.Size = New System.Drawing.Size(115, 40)
        Me.btnTravelstategov.TabIndex = 89
        Me.btnTravelstategov.UseVisualStyleBackColor = True
        '
        'btnAdoptiveFamilies
        '
        Me.btnAdoptiveFamilies.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdoptiveFamilies.Image = CType(resources.GetObject("btnAdoptiveFamilies.Image"), System.Drawing.Image)
        Me.btnAdoptiveFamilies.Location = New System.Drawing.Point(515, 263)
        Me.btnAdoptiveFamilies.Name = "btnAdoptiveFamilies"
        Me.btnAdoptiveFamilies.Size = New System.Drawing.Size(115, 40)
        Me.btnAdoptiveFamilies.TabIndex = 93
        Me.btnAdoptiveFamilies.UseVisualStyleBackColor = True
        '
        'btnAdoptingorg
        '
        Me.btnAdoptingorg.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdoptingorg.Image = CType(resources.GetObject("btnAdoptingorg.Image"), System.Drawing.Image)
        Me.btnAdoptingorg.Location = New System.Drawing.Point(14, 263)
        Me.btnAdoptingorg.Name = "btnAdoptingorg"
        Me.btnAdoptingorg.Size = New System.Drawing.Size(115, 40)
        Me.btnAdoptingorg.TabIndex = 91
        Me.btnAdoptingorg.UseVisualStyleBackColor = True
        '
        'btnUSCitizenshipAdoption
        '
        Me.btnUSCitizenshipAdoption.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUSCitizenshipAdoption.Image = CType(resources.GetObject("btnUSCitizenshipAdoption.Image"), System.Drawing.Image)
        Me.btnUSCitizenshipAdoption.Location = New System.Drawing.Point(348, 145)
        Me.btnUSCitizenshipAdoption.Name = "btnUSCitizenshipAdoption"
        Me.btnUSCitizenshipAdoption.Size = New System.Drawing.Size(115, 40)
        Me.btnUSCitizenshipAdoption.TabIndex = 85
        Me.btnUSCitizenshipAdoption.UseVisualStyleBackColor = True
        '
        'btnadoptionaboutcom
        '
        Me.btnadoptionaboutcom.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadoptionaboutcom.Image = CType(resources.GetObject("btnadoptionaboutcom.Image"), System.Drawing.Image)
        Me.btnadoptionaboutcom.Location = New System.Drawing.Point(181, 263)
        Me.btnadoptionaboutcom.Name = "btnadoptionaboutcom"
        Me.btnadoptionaboutcom.Size = New System.Drawing.Size(115, 40)
        Me.btnadoptionaboutcom.TabIndex = 92
        Me.btnadoptionaboutcom.UseVisualStyleBackColor = True
        '
        'btneMedlinePlusAdoption
        '
        Me.btneMedlinePlusAdoption.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btneMedlinePlusAdoption.Image = CType(resources.GetObject("btneMedlinePlusAdoption.Image"), System.Drawing.Image)
        Me.btneMedlinePlusAdoption.Location = New System.Drawing.Point(181, 145)
        Me.btneMedlinePlusAdoption.Name = "btneMedlinePlusAdoption"
        Me.btneMedlinePlusAdoption.Size = New System.Drawing.Size(115, 40)
        Me.btneMedlinePlusAdoption.TabIndex = 84
        Me.btneMedlinePlusAdoption.UseVisualStyleBackColor = True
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
    Friend WithEvents AboutKidsMivoBexAdoptionEditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsMivoBexWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btninternationaladoptioncom As System.Windows.Forms.Button
    Friend WithEvents btnPreciousorg As System.Windows.Forms.Button
    Friend WithEvents btnKidsaveorg As System.Windows.Forms.Button
    Friend WithEvents btnLittleMiraclesorg As System.Windows.Forms.Button
    Friend WithEvents btnChildWelfaregov As System.Windows.Forms.Button
    Friend WithEvents btnAdoptionorg As System.Windows.Forms.Button
    Friend WithEvents btnAmericanAdoptions As System.Windows.Forms.Button
    Friend WithEvents btnChildrensHope As System.Windows.Forms.Button
    Friend WithEvents btnHoltInternational As System.Windows.Forms.Button
    Friend WithEvents btnHeartGallery As System.Windows.Forms.Button
    Friend WithEvents btnRainbowKids As System.Windows.Forms.Button
    Friend WithEvents btnAdoptionNetwork As System.Windows.Forms.Button
    Friend WithEvents btnBethany As System.Windows.Forms.Button
    Friend WithEvents btnAdoptioncom As System.Windows.Forms.Button
    Friend WithEvents btnAdoptUSKids As System.Windows.Forms.Button
    Friend WithEvents btnLittleAngelAdoptions As System.Windows.Forms.Button
    Friend WithEvents btnTheAdoptionGuide As System.Windows.Forms.Button
    Friend WithEvents btnNationalAdoptionCenter As System.Windows.Forms.Button
    Friend WithEvents btnTravelstategov As System.Windows.Forms.Button
    Friend WithEvents btnAdoptiveFamilies As System.Windows.Forms.Button
    Friend WithEvents btnAdoptingorg As System.Windows.Forms.Button
    Friend WithEvents btnUSCitizenshipAdoption As System.Windows.Forms.Button
    Friend WithEvents btnadoptionaboutcom As System.Windows.Forms.Button
    Friend WithEvents btneMedlinePlusAdoption As System.Windows.Forms.Button
End Class
