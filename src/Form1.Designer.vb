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
        Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MoreEncyclopediasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YEncyclopediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EncyclopediacomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReferenceDeskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HeartCenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EncartaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BritanicaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebBibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CondensedBiblicalCyclopediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.wWeb = New System.Windows.Forms.WebBrowser
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdRefresh = New System.Windows.Forms.Button
        Me.cmdHome = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.cmdForward = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnMusicDance = New System.Windows.Forms.Button
        Me.btnMathematics = New System.Windows.Forms.Button
        Me.btnArtDesign = New System.Windows.Forms.Button
        Me.btnPhysicsAstronomy = New System.Windows.Forms.Button
        Me.btnIT = New System.Windows.Forms.Button
        Me.btnHistory = New System.Windows.Forms.Button
        Me.btnGeography = New System.Windows.Forms.Button
        Me.btnChemistry = New System.Windows.Forms.Button
        Me.btnBiology = New System.Windows.Forms.Button
        Me.btnBigCats = New System.Windows.Forms.Button
        Me.btnSolarSystem = New System.Windows.Forms.Button
        Me.lbCaption = New System.Windows.Forms.Label
        Me.cboURL = New System.Windows.Forms.ComboBox
        Me.cmdGo = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem, Me.MoreEncyclopediasToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(967, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem, Me.KidsMivoBexWebsiteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutKidsMivoBexWikiversityBrowserToolStripMenuItem
        '
        Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem.Name = "AboutKidsMivoBexWikiversityBrowserToolStripMenuItem"
        Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem.Text = "&About Kids MivoBex Wikiversity Browser"
        '
        'KidsMivoBexWebsiteToolStripMenuItem
        '
        Me.KidsMivoBexWebsiteToolStripMenuItem.Name = "KidsMivoBexWebsiteToolStripMenuItem"
        Me.KidsMivoBexWebsiteToolStripMenuItem.Size = New System.Drawing.Size(286, 22)
        Me.KidsMivoBexWebsiteToolStripMenuItem.Text = "&Kids MivoBex Website"
        '
        'MoreEncyclopediasToolStripMenuItem
        '
        Me.MoreEncyclopediasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YEncyclopediaToolStripMenuItem, Me.KidsConnectToolStripMenuItem, Me.EncyclopediacomToolStripMenuItem, Me.ReferenceDeskToolStripMenuItem, Me.HeartCenterToolStripMenuItem, Me.EncartaToolStripMenuItem, Me.BritanicaToolStripMenuItem, Me.WebBibleToolStripMenuItem, Me.CondensedBiblicalCyclopediaToolStripMenuItem})
        Me.MoreEncyclopediasToolStripMenuItem.Name = "MoreEncyclopediasToolStripMenuItem"
        Me.MoreEncyclopediasToolStripMenuItem.Size = New System.Drawing.Size(125, 20)
        Me.MoreEncyclopediasToolStripMenuItem.Text = "More Encyclopedias"
        '
        'YEncyclopediaToolStripMenuItem
        '
        Me.YEncyclopediaToolStripMenuItem.Name = "YEncyclopediaToolStripMenuItem"
        Me.YEncyclopediaToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.YEncyclopediaToolStripMenuItem.Text = "Y! Encyclopedia"
        '
        'KidsConnectToolStripMenuItem
        '
        Me.KidsConnectToolStripMenuItem.Name = "KidsConnectToolStripMenuItem"
        Me.KidsConnectToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.KidsConnectToolStripMenuItem.Text = "Kids Connect"
        '
        'EncyclopediacomToolStripMenuItem
        '
        Me.EncyclopediacomToolStripMenuItem.Name = "EncyclopediacomToolStripMenuItem"
        Me.EncyclopediacomToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.EncyclopediacomToolStripMenuItem.Text = "Encyclopedia.com"
        '
        'ReferenceDeskToolStripMenuItem
        '
        Me.ReferenceDeskToolStripMenuItem.Name = "ReferenceDeskToolStripMenuItem"
        Me.ReferenceDeskToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.ReferenceDeskToolStripMenuItem.Text = "Reference Desk"
        '
        'HeartCenterToolStripMenuItem
        '
        Me.HeartCenterToolStripMenuItem.Name = "HeartCenterToolStripMenuItem"
        Me.HeartCenterToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.HeartCenterToolStripMenuItem.Text = "Heart Center"
        '
        'EncartaToolStripMenuItem
        '
        Me.EncartaToolStripMenuItem.Name = "EncartaToolStripMenuItem"
        Me.EncartaToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.EncartaToolStripMenuItem.Text = "Encarta"
        '
        'BritanicaToolStripMenuItem
        '
        Me.BritanicaToolStripMenuItem.Name = "BritanicaToolStripMenuItem"
        Me.BritanicaToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.BritanicaToolStripMenuItem.Text = "Britannica"
        '
        'WebBibleToolStripMenuItem
        '
        Me.WebBibleToolStripMenuItem.Name = "WebBibleToolStripMenuItem"
        Me.WebBibleToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.WebBibleToolStripMenuItem.Text = "WebBible"
        '
        'CondensedBiblicalCyclopediaToolStripMenuItem
        '
        Me.CondensedBiblicalCyclopediaToolStripMenuItem.Name = "CondensedBiblicalCyclopediaToolStripMenuItem"
        Me.CondensedBiblicalCyclopediaToolStripMenuItem.Size = New System.Drawing.Size(237, 22)
        Me.CondensedBiblicalCyclopediaToolStripMenuItem.Text = "Condensed Biblical Cyclopedia"
        '
        'wWeb
        '
        Me.wWeb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wWeb.Location = New System.Drawing.Point(107, 79)
        Me.wWeb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wWeb.Name = "wWeb"
        Me.wWeb.Size = New System.Drawing.Size(860, 591)
        Me.wWeb.TabIndex = 1
        Me.wWeb.Url = New System.Uri("http://en.wikiversity.org/wiki/Portal:Pre-school_Education/Kids_Only", System.UriKind.Absolute)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.cmdRefresh)
        Me.GroupBox1.Controls.Add(Me.cmdHome)
        Me.GroupBox1.Controls.Add(Me.cmdStop)
        Me.GroupBox1.Controls.Add(Me.cmdForward)
        Me.GroupBox1.Controls.Add(Me.cmdBack)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(967, 46)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(461, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Loading Progress"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(556, 14)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(399, 23)
        Me.ProgressBar1.TabIndex = 7
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Location = New System.Drawing.Point(336, 14)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(75, 23)
        Me.cmdRefresh.TabIndex = 9
        Me.cmdRefresh.Text = "&Refresh"
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'cmdHome
        '
        Me.cmdHome.Location = New System.Drawing.Point(255, 14)
        Me.cmdHome.Name = "cmdHome"
        Me.cmdHome.Size = New System.Drawing.Size(75, 23)
        Me.cmdHome.TabIndex = 8
        Me.cmdHome.Text = "&Home"
        Me.cmdHome.UseVisualStyleBackColor = True
        '
        'cmdStop
        '
        Me.cmdStop.Location = New System.Drawing.Point(174, 14)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(75, 23)
        Me.cmdStop.TabIndex = 7
        Me.cmdStop.Text = "Sto&p"
        Me.cmdStop.UseVisualStyleBackColor = True
        '
        'cmdForward
        '
        Me.cmdForward.Location = New System.Drawing.Point(93, 14)
        Me.cmdForward.Name = "cmdForward"
        Me.cmdForward.Size = New System.Drawing.Size(75, 23)
        Me.cmdForward.TabIndex = 6
        Me.cmdForward.Text = "For&ward"
        Me.cmdForward.UseVisualStyleBackColor = True
        '
        'cmdBack
        '
        Me.cmdBack.Location = New System.Drawing.Point(12, 14)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(75, 23)
        Me.cmdBack.TabIndex = 5
        Me.cmdBack.Text = "&Back"
        Me.cmdBack.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnMusicDance)
        Me.GroupBox2.Controls.Add(Me.btnMathematics)
        Me.GroupBox2.Controls.Add(Me.btnArtDesign)
        Me.GroupBox2.Controls.Add(Me.btnPhysicsAstronomy)
        Me.GroupBox2.Controls.Add(Me.btnIT)
        Me.GroupBox2.Controls.Add(Me.btnHistory)
        Me.GroupBox2.Controls.Add(Me.btnGeography)
        Me.GroupBox2.Controls.Add(Me.btnChemistry)
        Me.GroupBox2.Controls.Add(Me.btnBiology)
        Me.GroupBox2.Controls.Add(Me.btnBigCats)
        Me.GroupBox2.Controls.Add(Me.btnSolarSystem)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 79)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(101, 591)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Quick Links"
        '
        'btnMusicDance
        '
        Me.btnMusicDance.Location = New System.Drawing.Point(12, 519)
        Me.btnMusicDance.Name = "btnMusicDance"
        Me.btnMusicDance.Size = New System.Drawing.Size(75, 44)
        Me.btnMusicDance.TabIndex = 10
        Me.btnMusicDance.Text = "Music and Dance"
        Me.btnMusicDance.UseVisualStyleBackColor = True
        '
        'btnMathematics
        '
        Me.btnMathematics.Location = New System.Drawing.Point(12, 469)
        Me.btnMathematics.Name = "btnMathematics"
        Me.btnMathematics.Size = New System.Drawing.Size(75, 44)
        Me.btnMathematics.TabIndex = 9
        Me.btnMathematics.Text = "Mathematics"
        Me.btnMathematics.UseVisualStyleBackColor = True
        '
        'btnArtDesign
        '
        Me.btnArtDesign.Location = New System.Drawing.Point(12, 419)
        Me.btnArtDesign.Name = "btnArtDesign"
        Me.btnArtDesign.Size = New System.Drawing.Size(75, 44)
        Me.btnArtDesign.TabIndex = 8
        Me.btnArtDesign.Text = "Art and Design"
        Me.btnArtDesign.UseVisualStyleBackColor = True
        '
        'btnPhysicsAstronomy
        '
        Me.btnPhysicsAstronomy.Location = New System.Drawing.Point(12, 369)
        Me.btnPhysicsAstronomy.Name = "btnPhysicsAstronomy"
        Me.btnPhysicsAstronomy.Size = New System.Drawing.Size(75, 44)
        Me.btnPhysicsAstronomy.TabIndex = 7
        Me.btnPhysicsAstronomy.Text = "Physics and Astronomy"
        Me.btnPhysicsAstronomy.UseVisualStyleBackColor = True
        '
        'btnIT
        '
        Me.btnIT.Location = New System.Drawing.Point(12, 319)
        Me.btnIT.Name = "btnIT"
        Me.btnIT.Size = New System.Drawing.Size(75, 44)
        Me.btnIT.TabIndex = 6
        Me.btnIT.Text = "Information Technology"
        Me.btnIT.UseVisualStyleBackColor = True
        '
        'btnHistory
        '
        Me.btnHistory.Location = New System.Drawing.Point(12, 269)
        Me.btnHistory.Name = "btnHistory"
        Me.btnHistory.Size = New System.Drawing.Size(75, 44)
        Me.btnHistory.TabIndex = 5
        Me.btnHistory.Text = "History"
        Me.btnHistory.UseVisualStyleBackColor = True
        '
        'btnGeography
        '
        Me.btnGeography.Location = New System.Drawing.Point(12, 219)
        Me.btnGeography.Name = "btnGeography"
        Me.btnGeography.Size = New System.Drawing.Size(75, 44)
        Me.btnGeography.TabIndex = 4
        Me.btnGeography.Text = "Geography"
        Me.btnGeography.UseVisualStyleBackColor = True
        '
        'btnChemistry
        '
        Me.btnChemistry.Location = New System.Drawing.Point(12, 169)
        Me.btnChemistry.Name = "btnChemistry"
        Me.btnChemistry.Size = New System.Drawing.Size(75, 44)
        Me.btnChemistry.TabIndex = 3
        Me.btnChemistry.Text = "Chemistry"
        Me.btnChemistry.UseVisualStyleBackColor = True
        '
        'btnBiology
        '
        Me.btnBiology.Location = New System.Drawing.Point(12, 119)
        Me.btnBiology.Name = "btnBiology"
        Me.btnBiology.Size = New System.Drawing.Size(75, 44)
        Me.btnBiology.TabIndex = 2
        Me.btnBiology.Text = "Biology"
        Me.btnBiology.UseVisualStyleBackColor = True
        '
        'btnBigCats
        '
        Me.btnBigCats.Location = New System.Drawing.Point(12, 69)
        Me.btnBigCats.Name = "btnBigCats"
        Me.btnBigCats.Size = New System.Drawing.Size(75, 44)
        Me.btnBigCats.TabIndex = 1
        Me.btnBigCats.Text = "Big Cats"
        Me.btnBigCats.UseVisualStyleBackColor = True
        '
        'btnSolarSystem
        '
        Me.btnSolarSystem.Location = New System.Drawing.Point(12, 19)
        Me.btnSolarSystem.Name = "btnSolarSystem"
        Me.btnSolarSystem.Size = New System.Drawing.Size(75, 44)
        Me.btnSolarSystem.TabIndex = 0
        Me.btnSolarSystem.Text = "Solar System"
        Me.btnSolarSystem.UseVisualStyleBackColor = True
        '
        'lbCaption
        '
        Me.lbCaption.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbCaption.AutoSize = True
        Me.lbCaption.Location = New System.Drawing.Point(461, 5)
        Me.lbCaption.Name = "lbCaption"
        Me.lbCaption.Size = New System.Drawing.Size(45, 13)
        Me.lbCaption.TabIndex = 4
        Me.lbCaption.Text = "Address"
        '
        'cboURL
        '
        Me.cboURL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboURL.FormattingEnabled = True
        Me.cboURL.Location = New System.Drawing.Point(556, 2)
        Me.cboURL.Name = "cboURL"
        Me.cboURL.Size = New System.Drawing.Size(318, 21)
        Me.cboURL.TabIndex = 5
        '
        'cmdGo
        '
        Me.cmdGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGo.Location = New System.Drawing.Point(880, 2)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(75, 19)
        Me.cmdGo.TabIndex = 6
        Me.cmdGo.Text = "Go!"
        Me.cmdGo.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 673)
        Me.Controls.Add(Me.cmdGo)
        Me.Controls.Add(Me.cboURL)
        Me.Controls.Add(Me.lbCaption)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.wWeb)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kids MivoBex Wikiversity Browser"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutKidsMivoBexWikiversityBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsMivoBexWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wWeb As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents cmdForward As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents lbCaption As System.Windows.Forms.Label
    Friend WithEvents cmdHome As System.Windows.Forms.Button
    Friend WithEvents cboURL As System.Windows.Forms.ComboBox
    Friend WithEvents cmdGo As System.Windows.Forms.Button
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnMusicDance As System.Windows.Forms.Button
    Friend WithEvents btnMathematics As System.Windows.Forms.Button
    Friend WithEvents btnArtDesign As System.Windows.Forms.Button
    Friend WithEvents btnPhysicsAstronomy As System.Windows.Forms.Button
    Friend WithEvents btnIT As System.Windows.Forms.Button
    Friend WithEvents btnHistory As System.Windows.Forms.Button
    Friend WithEvents btnGeography As System.Windows.Forms.Button
    Friend WithEvents btnChemistry As System.Windows.Forms.Button
    Friend WithEvents btnBiology As System.Windows.Forms.Button
    Friend WithEvents btnBigCats As System.Windows.Forms.Button
    Friend WithEvents btnSolarSystem As System.Windows.Forms.Button
    Friend WithEvents MoreEncyclopediasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YEncyclopediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncyclopediacomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReferenceDeskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeartCenterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncartaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BritanicaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBibleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CondensedBiblicalCyclopediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
