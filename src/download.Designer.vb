<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class download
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(download))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser
        Me.LanvirixPro = New System.Windows.Forms.LinkLabel
        Me.lbl_footer = New System.Windows.Forms.Label
        Me.lnk_lanvirix = New System.Windows.Forms.LinkLabel
        Me.Txt_search = New System.Windows.Forms.TextBox
        Me.Btn_search = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(12, 53)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(627, 367)
        Me.WebBrowser1.TabIndex = 0
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Location = New System.Drawing.Point(12, 426)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScrollBarsEnabled = False
        Me.WebBrowser3.Size = New System.Drawing.Size(627, 76)
        Me.WebBrowser3.TabIndex = 3
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Location = New System.Drawing.Point(645, 53)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScrollBarsEnabled = False
        Me.WebBrowser4.Size = New System.Drawing.Size(115, 449)
        Me.WebBrowser4.TabIndex = 4
        '
        'LanvirixPro
        '
        Me.LanvirixPro.AutoSize = True
        Me.LanvirixPro.Location = New System.Drawing.Point(12, 517)
        Me.LanvirixPro.Name = "LanvirixPro"
        Me.LanvirixPro.Size = New System.Drawing.Size(127, 13)
        Me.LanvirixPro.TabIndex = 7
        Me.LanvirixPro.TabStop = True
        Me.LanvirixPro.Text = "© Bluefield Labs"
        '
        'lbl_footer
        '
        Me.lbl_footer.AutoSize = True
        Me.lbl_footer.Location = New System.Drawing.Point(311, 517)
        Me.lbl_footer.Name = "lbl_footer"
        Me.lbl_footer.Size = New System.Drawing.Size(66, 13)
        Me.lbl_footer.TabIndex = 11
        Me.lbl_footer.Text = "Free Version"
        '
        'lnk_lanvirix
        '
        Me.lnk_lanvirix.AutoSize = True
        Me.lnk_lanvirix.Location = New System.Drawing.Point(676, 517)
        Me.lnk_lanvirix.Name = "lnk_lanvirix"
        Me.lnk_lanvirix.Size = New System.Drawing.Size(79, 13)
        Me.lnk_lanvirix.TabIndex = 12
        Me.lnk_lanvirix.TabStop = True
        Me.lnk_lanvirix.Text = "Jamie DOE"
        '
        'Txt_search
        '
        Me.Txt_search.Location = New System.Drawing.Point(167, 27)
        Me.Txt_search.Name = "Txt_search"
        Me.Txt_search.Size = New System.Drawing.Size(280, 20)
        Me.Txt_search.TabIndex = 13
        '
        'Btn_search
        '
        Me.Btn_search.Location = New System.Drawing.Point(453, 25)
        Me.Btn_search.Name = "Btn_search"
        Me.Btn_search.Size = New System.Drawing.Size(75, 23)
        Me.Btn_search.TabIndex = 14
        Me.Btn_search.Text = "Search"
        Me.Btn_search.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(282, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Video Search On Web"
        '
        'download
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 539)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_search)
        Me.Controls.Add(Me.Txt_search)
        Me.Controls.Add(Me.lnk_lanvirix)
        Me.Controls.Add(Me.lbl_footer)
        Me.Controls.Add(Me.LanvirixPro)
        Me.Controls.Add(Me.WebBrowser4)
        Me.Controls.Add(Me.WebBrowser3)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "download"
        Me.Text = "Video Download from YouTube"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents LanvirixPro As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_footer As System.Windows.Forms.Label
    Friend WithEvents lnk_lanvirix As System.Windows.Forms.LinkLabel
    Friend WithEvents Txt_search As System.Windows.Forms.TextBox
    Friend WithEvents Btn_search As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
