<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAbout))
        Me.PictureLogo = New System.Windows.Forms.PictureBox
        Me.LabelApplication = New System.Windows.Forms.Label
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.LabelVisit = New System.Windows.Forms.Label
        Me.LinkZalnenexHome = New System.Windows.Forms.LinkLabel
        Me.LabelApplication2 = New System.Windows.Forms.Label
        Me.LabelVersion2 = New System.Windows.Forms.Label
        Me.LabelCreated = New System.Windows.Forms.Label
        Me.LinkUpdateCheck = New System.Windows.Forms.LinkLabel
        Me.LabelBrinolor = New System.Windows.Forms.Label
        Me.LabelBralenia = New System.Windows.Forms.Label
        Me.LinkBrinolorProfile = New System.Windows.Forms.LinkLabel
        Me.LinkBrinolorThread = New System.Windows.Forms.LinkLabel
        Me.LinkBraleniaHomepage = New System.Windows.Forms.LinkLabel
        Me.LinkBraleniaEmail = New System.Windows.Forms.LinkLabel
        Me.HLine1 = New System.Windows.Forms.PictureBox
        Me.HLine2 = New System.Windows.Forms.PictureBox
        CType(Me.PictureLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLine1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLine2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureLogo
        '
        Me.PictureLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureLogo.Image = My.Resources.Resources.Logo
        Me.PictureLogo.Location = New System.Drawing.Point(4, 4)
        Me.PictureLogo.Name = "PictureLogo"
        Me.PictureLogo.Size = New System.Drawing.Size(128, 128)
        Me.PictureLogo.TabIndex = 0
        Me.PictureLogo.TabStop = False
        '
        'LabelApplication
        '
        Me.LabelApplication.AutoSize = True
        Me.LabelApplication.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelApplication.Location = New System.Drawing.Point(136, 4)
        Me.LabelApplication.Name = "LabelApplication"
        Me.LabelApplication.Size = New System.Drawing.Size(74, 13)
        Me.LabelApplication.TabIndex = 0
        Me.LabelApplication.Text = "Application:"
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVersion.Location = New System.Drawing.Point(136, 24)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(53, 13)
        Me.LabelVersion.TabIndex = 2
        Me.LabelVersion.Text = "Version:"
        '
        'LabelVisit
        '
        Me.LabelVisit.AutoSize = True
        Me.LabelVisit.Location = New System.Drawing.Point(136, 84)
        Me.LabelVisit.Name = "LabelVisit"
        Me.LabelVisit.Size = New System.Drawing.Size(311, 26)
        Me.LabelVisit.TabIndex = 8
        Me.LabelVisit.Text = "Visit my website to contact me, and find out about other software" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I've ma" & _
            "de:"
        '
        'LinkZalnenexHome
        '
        Me.LinkZalnenexHome.AutoSize = True
        Me.LinkZalnenexHome.Location = New System.Drawing.Point(136, 116)
        Me.LinkZalnenexHome.Name = "LinkZalnenexHome"
        Me.LinkZalnenexHome.Size = New System.Drawing.Size(130, 13)
        Me.LinkZalnenexHome.TabIndex = 9
        Me.LinkZalnenexHome.TabStop = True
        Me.LinkZalnenexHome.Text = "http://www.softwarehome.example/"
        '
        'LabelApplication2
        '
        Me.LabelApplication2.AutoSize = True
        Me.LabelApplication2.Location = New System.Drawing.Point(208, 4)
        Me.LabelApplication2.Name = "LabelApplication2"
        Me.LabelApplication2.Size = New System.Drawing.Size(16, 13)
        Me.LabelApplication2.TabIndex = 1
        Me.LabelApplication2.Text = "..."
        '
        'LabelVersion2
        '
        Me.LabelVersion2.AutoSize = True
        Me.LabelVersion2.Location = New System.Drawing.Point(208, 24)
        Me.LabelVersion2.Name = "LabelVersion2"
        Me.LabelVersion2.Size = New System.Drawing.Size(16, 13)
        Me.LabelVersion2.TabIndex = 3
        Me.LabelVersion2.Text = "..."
        '
        'LabelCreated
        '
        Me.LabelCreated.AutoSize = True
        Me.LabelCreated.Location = New System.Drawing.Point(136, 44)
        Me.LabelCreated.Name = "LabelCreated"
        Me.LabelCreated.Size = New System.Drawing.Size(272, 13)
        Me.LabelCreated.TabIndex = 6
        Me.LabelCreated.Text = "Created in VB.net using Visual Studio 2005 Professional."
        '
        'LinkUpdateCheck
        '
        Me.LinkUpdateCheck.AutoSize = True
        Me.LinkUpdateCheck.Location = New System.Drawing.Point(136, 64)
        Me.LinkUpdateCheck.Name = "LinkUpdateCheck"
        Me.LinkUpdateCheck.Size = New System.Drawing.Size(94, 13)
        Me.LinkUpdateCheck.TabIndex = 7
        Me.LinkUpdateCheck.TabStop = True
        Me.LinkUpdateCheck.Text = "Check for updates"
        '
        'LabelBrinolor
        '
        Me.LabelBrinolor.AutoSize = True
        Me.LabelBrinolor.Location = New System.Drawing.Point(12, 157)
        Me.LabelBrinolor.Name = "LabelBrinolor"
        Me.LabelBrinolor.Size = New System.Drawing.Size(363, 13)
        Me.LabelBrinolor.TabIndex = 10
        Me.LabelBrinolor.Text = "Thanks to Brinolor for providing detailed and accurate server network settings."
        '
        'LabelBralenia
        '
        Me.LabelBralenia.AutoSize = True
        Me.LabelBralenia.Location = New System.Drawing.Point(12, 215)
        Me.LabelBralenia.Name = "LabelBralenia"
        Me.LabelBralenia.Size = New System.Drawing.Size(414, 13)
        Me.LabelBralenia.TabIndex = 11
        Me.LabelBralenia.Text = "Thanks to bralenia for his Valve Icon pack (""dedicated server"" used for this applica" & _
            "tion)."
        '
        'LinkBrinolorProfile
        '
        Me.LinkBrinolorProfile.AutoSize = True
        Me.LinkBrinolorProfile.Location = New System.Drawing.Point(12, 179)
        Me.LinkBrinolorProfile.Name = "LinkBrinolorProfile"
        Me.LinkBrinolorProfile.Size = New System.Drawing.Size(36, 13)
        Me.LinkBrinolorProfile.TabIndex = 12
        Me.LinkBrinolorProfile.TabStop = True
        Me.LinkBrinolorProfile.Text = "Profile"
        '
        'LinkBrinolorThread
        '
        Me.LinkBrinolorThread.AutoSize = True
        Me.LinkBrinolorThread.Location = New System.Drawing.Point(54, 179)
        Me.LinkBrinolorThread.Name = "LinkBrinolorThread"
        Me.LinkBrinolorThread.Size = New System.Drawing.Size(208, 13)
        Me.LinkBrinolorThread.TabIndex = 13
        Me.LinkBrinolorThread.TabStop = True
        Me.LinkBrinolorThread.Text = "Steam Forums: Running a Lag Free Server"
        '
        'LinkBraleniaHomepage
        '
        Me.LinkBraleniaHomepage.AutoSize = True
        Me.LinkBraleniaHomepage.Location = New System.Drawing.Point(12, 237)
        Me.LinkBraleniaHomepage.Name = "LinkBraleniaHomepage"
        Me.LinkBraleniaHomepage.Size = New System.Drawing.Size(59, 13)
        Me.LinkBraleniaHomepage.TabIndex = 14
        Me.LinkBraleniaHomepage.TabStop = True
        Me.LinkBraleniaHomepage.Text = "Homepage"
        '
        'LinkBraleniaEmail
        '
        Me.LinkBraleniaEmail.AutoSize = True
        Me.LinkBraleniaEmail.Location = New System.Drawing.Point(77, 237)
        Me.LinkBraleniaEmail.Name = "LinkBraleniaEmail"
        Me.LinkBraleniaEmail.Size = New System.Drawing.Size(32, 13)
        Me.LinkBraleniaEmail.TabIndex = 15
        Me.LinkBraleniaEmail.TabStop = True
        Me.LinkBraleniaEmail.Text = "Email"
        '
        'HLine1
        '
        Me.HLine1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HLine1.Location = New System.Drawing.Point(9, 144)
        Me.HLine1.Margin = New System.Windows.Forms.Padding(0)
        Me.HLine1.Name = "HLine1"
        Me.HLine1.Size = New System.Drawing.Size(432, 4)
        Me.HLine1.TabIndex = 16
        Me.HLine1.TabStop = False
        '
        'HLine2
        '
        Me.HLine2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HLine2.Location = New System.Drawing.Point(9, 202)
        Me.HLine2.Margin = New System.Windows.Forms.Padding(0)
        Me.HLine2.Name = "HLine2"
        Me.HLine2.Size = New System.Drawing.Size(432, 4)
        Me.HLine2.TabIndex = 17
        Me.HLine2.TabStop = False
        '
        'FormAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 261)
        Me.Controls.Add(Me.HLine2)
        Me.Controls.Add(Me.HLine1)
        Me.Controls.Add(Me.LinkBraleniaEmail)
        Me.Controls.Add(Me.LinkBraleniaHomepage)
        Me.Controls.Add(Me.LinkBrinolorThread)
        Me.Controls.Add(Me.LinkBrinolorProfile)
        Me.Controls.Add(Me.LabelBralenia)
        Me.Controls.Add(Me.LabelBrinolor)
        Me.Controls.Add(Me.LinkUpdateCheck)
        Me.Controls.Add(Me.LabelCreated)
        Me.Controls.Add(Me.LabelVersion2)
        Me.Controls.Add(Me.LabelApplication2)
        Me.Controls.Add(Me.LinkZalnenexHome)
        Me.Controls.Add(Me.LabelVisit)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.LabelApplication)
        Me.Controls.Add(Me.PictureLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        CType(Me.PictureLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLine1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLine2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureLogo As System.Windows.Forms.PictureBox
    Friend WithEvents LabelApplication As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelVisit As System.Windows.Forms.Label
    Friend WithEvents LinkZalnenexHome As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelApplication2 As System.Windows.Forms.Label
    Friend WithEvents LabelVersion2 As System.Windows.Forms.Label
    Friend WithEvents LabelCreated As System.Windows.Forms.Label
    Friend WithEvents LinkUpdateCheck As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelBrinolor As System.Windows.Forms.Label
    Friend WithEvents LabelBralenia As System.Windows.Forms.Label
    Friend WithEvents LinkBrinolorProfile As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkBrinolorThread As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkBraleniaHomepage As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkBraleniaEmail As System.Windows.Forms.LinkLabel
    Friend WithEvents HLine1 As System.Windows.Forms.PictureBox
    Friend WithEvents HLine2 As System.Windows.Forms.PictureBox
End Class
