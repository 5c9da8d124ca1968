<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.WebBrowser_About = New System.Windows.Forms.WebBrowser()
        Me.CyraVel = New System.Windows.Forms.LinkLabel()
        Me.lnk_lanvirix = New System.Windows.Forms.LinkLabel()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'WebBrowser_About
        '
        Me.WebBrowser_About.Location = New System.Drawing.Point(3, 86)
        Me.WebBrowser_About.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser_About.Name = "WebBrowser_About"
        Me.WebBrowser_About.ScriptErrorsSuppressed = True
        Me.WebBrowser_About.Size = New System.Drawing.Size(683, 472)
        Me.WebBrowser_About.TabIndex = 0
        '
        'CyraVel
        '
        Me.CyraVel.AutoSize = True
        Me.CyraVel.Location = New System.Drawing.Point(0, 578)
        Me.CyraVel.Name = "CyraVel"
        Me.CyraVel.Size = New System.Drawing.Size(127, 13)
        Me.CyraVel.TabIndex = 7
        Me.CyraVel.TabStop = True
        Me.CyraVel.Text = "© CyraVel Technologies"
        '
        'lnk_lanvirix
        '
        Me.lnk_lanvirix.AutoSize = True
        Me.lnk_lanvirix.Location = New System.Drawing.Point(607, 578)
        Me.lnk_lanvirix.Name = "lnk_lanvirix"
        Me.lnk_lanvirix.Size = New System.Drawing.Size(79, 13)
        Me.lnk_lanvirix.TabIndex = 10
        Me.lnk_lanvirix.TabStop = True
        Me.lnk_lanvirix.Text = "Lanvirix DRARITEC"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(683, 77)
        Me.WebBrowser2.TabIndex = 11
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(698, 600)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.lnk_lanvirix)
        Me.Controls.Add(Me.CyraVel)
        Me.Controls.Add(Me.WebBrowser_About)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "About"
        Me.Text = "About draraRa Video Downloader"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser_About As System.Windows.Forms.WebBrowser
    Friend WithEvents CyraVel As System.Windows.Forms.LinkLabel
    Friend WithEvents lnk_lanvirix As System.Windows.Forms.LinkLabel
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
End Class
