<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Start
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Start))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.Login = New System.Windows.Forms.LinkLabel()
        Me.Join = New System.Windows.Forms.LinkLabel()
        Me.AsGuest = New System.Windows.Forms.LinkLabel()
        Me.CyraVel = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DraraRaGuestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lnk_youtube = New System.Windows.Forms.LinkLabel()
        Me.lnk_lanvirix = New System.Windows.Forms.LinkLabel()
        Me.lbl_footer = New System.Windows.Forms.Label()
        Me.Txt_search = New System.Windows.Forms.TextBox()
        Me.Btn_search = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 153)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(1, 3, 3, 1)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(685, 443)
        Me.WebBrowser1.TabIndex = 0
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(12, 27)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(685, 77)
        Me.WebBrowser2.TabIndex = 1
        '
        'Login
        '
        Me.Login.AutoSize = True
        Me.Login.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Login.Location = New System.Drawing.Point(9, 115)
        Me.Login.Name = "Login"
        Me.Login.Size = New System.Drawing.Size(43, 17)
        Me.Login.TabIndex = 2
        Me.Login.TabStop = True
        Me.Login.Text = "Login"
        '
        'Join
        '
        Me.Join.AutoSize = True
        Me.Join.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Join.Location = New System.Drawing.Point(58, 115)
        Me.Join.Name = "Join"
        Me.Join.Size = New System.Drawing.Size(65, 17)
        Me.Join.TabIndex = 3
        Me.Join.TabStop = True
        Me.Join.Text = "Join Now"
        '
        'AsGuest
        '
        Me.AsGuest.AutoSize = True
        Me.AsGuest.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AsGuest.Location = New System.Drawing.Point(129, 115)
        Me.AsGuest.Name = "AsGuest"
        Me.AsGuest.Size = New System.Drawing.Size(126, 17)
        Me.AsGuest.TabIndex = 4
        Me.AsGuest.TabStop = True
        Me.AsGuest.Text = "Continue As Guest"
        '
        'CyraVel
        '
        Me.CyraVel.AutoSize = True
        Me.CyraVel.Location = New System.Drawing.Point(9, 597)
        Me.CyraVel.Name = "CyraVel"
        Me.CyraVel.Size = New System.Drawing.Size(127, 13)
        Me.CyraVel.TabIndex = 6
        Me.CyraVel.TabStop = True
        Me.CyraVel.Text = "© CyraVel Technologies"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DraraRaGuestToolStripMenuItem, Me.DownloadToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem, Me.LicenseToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(698, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DraraRaGuestToolStripMenuItem
        '
        Me.DraraRaGuestToolStripMenuItem.Name = "DraraRaGuestToolStripMenuItem"
        Me.DraraRaGuestToolStripMenuItem.Size = New System.Drawing.Size(127, 20)
        Me.DraraRaGuestToolStripMenuItem.Text = "draraRa Guest"
        '
        'DownloadToolStripMenuItem
        '
        Me.DownloadToolStripMenuItem.Name = "DownloadToolStripMenuItem"
        Me.DownloadToolStripMenuItem.Size = New System.Drawing.Size(106, 20)
        Me.DownloadToolStripMenuItem.Text = "Video Download"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.LicenseToolStripMenuItem.Text = "License"
        '
        'lnk_youtube
        '
        Me.lnk_youtube.AutoSize = True
        Me.lnk_youtube.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnk_youtube.Location = New System.Drawing.Point(261, 115)
        Me.lnk_youtube.Name = "lnk_youtube"
        Me.lnk_youtube.Size = New System.Drawing.Size(66, 17)
        Me.lnk_youtube.TabIndex = 8
        Me.lnk_youtube.TabStop = True
        Me.lnk_youtube.Text = "YouTube"
        '
        'lnk_lanvirix
        '
        Me.lnk_lanvirix.AutoSize = True
        Me.lnk_lanvirix.Location = New System.Drawing.Point(618, 597)
        Me.lnk_lanvirix.Name = "lnk_lanvirix"
        Me.lnk_lanvirix.Size = New System.Drawing.Size(79, 13)
        Me.lnk_lanvirix.TabIndex = 9
        Me.lnk_lanvirix.TabStop = True
        Me.lnk_lanvirix.Text = "Lanvirix DRARITEC"
        '
        'lbl_footer
        '
        Me.lbl_footer.AutoSize = True
        Me.lbl_footer.Location = New System.Drawing.Point(320, 597)
        Me.lbl_footer.Name = "lbl_footer"
        Me.lbl_footer.Size = New System.Drawing.Size(66, 13)
        Me.lbl_footer.TabIndex = 10
        Me.lbl_footer.Text = "Free Version"
        '
        'Txt_search
        '
        Me.Txt_search.Location = New System.Drawing.Point(333, 127)
        Me.Txt_search.Name = "Txt_search"
        Me.Txt_search.Size = New System.Drawing.Size(280, 20)
        Me.Txt_search.TabIndex = 11
        '
        'Btn_search
        '
        Me.Btn_search.Location = New System.Drawing.Point(619, 125)
        Me.Btn_search.Name = "Btn_search"
        Me.Btn_search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_search.TabIndex = 12
        Me.Btn_search.Text = "Search"
        Me.Btn_search.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(437, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Video Search On Web"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'Start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(698, 610)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_search)
        Me.Controls.Add(Me.Txt_search)
        Me.Controls.Add(Me.lbl_footer)
        Me.Controls.Add(Me.lnk_lanvirix)
        Me.Controls.Add(Me.lnk_youtube)
        Me.Controls.Add(Me.CyraVel)
        Me.Controls.Add(Me.AsGuest)
        Me.Controls.Add(Me.Join)
        Me.Controls.Add(Me.Login)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Start"
        Me.Text = "draraRa Video Downloader          (www.draraRa.example)"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Login As System.Windows.Forms.LinkLabel
    Friend WithEvents Join As System.Windows.Forms.LinkLabel
    Friend WithEvents AsGuest As System.Windows.Forms.LinkLabel
    Friend WithEvents CyraVel As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DraraRaGuestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lnk_youtube As System.Windows.Forms.LinkLabel
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lnk_lanvirix As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_footer As System.Windows.Forms.Label
    Friend WithEvents Txt_search As System.Windows.Forms.TextBox
    Friend WithEvents Btn_search As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
