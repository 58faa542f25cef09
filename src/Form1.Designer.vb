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
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKidsMivoBexAdoptionEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnIEHomePage = New System.Windows.Forms.Button
        Me.btnFavoritesMenu = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnStartMenu = New System.Windows.Forms.Button
        Me.btnDesktopShortcuts = New System.Windows.Forms.Button
        Me.btnDesktopBackground = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(652, 24)
        Me.MenuStrip1.TabIndex = 8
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
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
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
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnOK)
        Me.GroupBox4.Controls.Add(Me.btnCancel)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 411)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(644, 52)
        Me.GroupBox4.TabIndex = 10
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 376)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kids MivoBex Adoption Options"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(633, 60)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnIEHomePage)
        Me.GroupBox3.Controls.Add(Me.btnFavoritesMenu)
        Me.GroupBox3.Location = New System.Drawing.Point(328, 97)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(306, 269)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "I.E. Browser"
        '
        'btnIEHomePage
        '
        Me.btnIEHomePage.Location = New System.Drawing.Point(29, 27)
        Me.btnIEHomePage.Name = "btnIEHomePage"
        Me.btnIEHomePage.Size = New System.Drawing.Size(250, 66)
        Me.btnIEHomePage.TabIndex = 15
        Me.btnIEHomePage.Text = "Home &Page..."
        Me.btnIEHomePage.UseVisualStyleBackColor = True
        '
        'btnFavoritesMenu
        '
        Me.btnFavoritesMenu.Location = New System.Drawing.Point(29, 108)
        Me.btnFavoritesMenu.Name = "btnFavoritesMenu"
        Me.btnFavoritesMenu.Size = New System.Drawing.Size(250, 66)
        Me.btnFavoritesMenu.TabIndex = 16
        Me.btnFavoritesMenu.Text = "F&avorites Menu..."
        Me.btnFavoritesMenu.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnStartMenu)
        Me.GroupBox2.Controls.Add(Me.btnDesktopShortcuts)
        Me.GroupBox2.Controls.Add(Me.btnDesktopBackground)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 97)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(306, 269)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Desktop"
        '
        'btnStartMenu
        '
        Me.btnStartMenu.Location = New System.Drawing.Point(27, 189)
        Me.btnStartMenu.Name = "btnStartMenu"
        Me.btnStartMenu.Size = New System.Drawing.Size(250, 66)
        Me.btnStartMenu.TabIndex = 14
        Me.btnStartMenu.Text = "Start &Menu..."
        Me.btnStartMenu.UseVisualStyleBackColor = True
        '
        'btnDesktopShortcuts
        '
        Me.btnDesktopShortcuts.Location = New System.Drawing.Point(27, 108)
        Me.btnDesktopShortcuts.Name = "btnDesktopShortcuts"
        Me.btnDesktopShortcuts.Size = New System.Drawing.Size(250, 66)
        Me.btnDesktopShortcuts.TabIndex = 13
        Me.btnDesktopShortcuts.Text = "Desktop &Shortcuts..."
        Me.btnDesktopShortcuts.UseVisualStyleBackColor = True
        '
        'btnDesktopBackground
        '
        Me.btnDesktopBackground.Location = New System.Drawing.Point(27, 27)
        Me.btnDesktopBackground.Name = "btnDesktopBackground"
        Me.btnDesktopBackground.Size = New System.Drawing.Size(250, 66)
        Me.btnDesktopBackground.TabIndex = 12
        Me.btnDesktopBackground.Text = "Desktop &Background..."
        Me.btnDesktopBackground.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(652, 473)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kids MivoBex Adoption Edition"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutKidsMivoBexAdoptionEditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsMivoBexWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDesktopBackground As System.Windows.Forms.Button
    Friend WithEvents btnIEHomePage As System.Windows.Forms.Button
    Friend WithEvents btnFavoritesMenu As System.Windows.Forms.Button
    Friend WithEvents btnStartMenu As System.Windows.Forms.Button
    Friend WithEvents btnDesktopShortcuts As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
