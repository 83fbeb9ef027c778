<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainFORM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainFORM))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.tbID = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.tbWINS = New System.Windows.Forms.TextBox
        Me.tbSpeed = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbStatus = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.tbDNS = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.AdapterRefresh = New System.Windows.Forms.Button
        Me.tbMask = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbIP = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tbMAC = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbAdapter = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.donate = New System.Windows.Forms.PictureBox
        Me.AboutBox = New System.Windows.Forms.ListBox
        Me.lbVersion = New System.Windows.Forms.Label
        Me.lbName1 = New System.Windows.Forms.Label
        Me.linkHome = New System.Windows.Forms.LinkLabel
        Me.lbOwner = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.None
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.Location = New System.Drawing.Point(0, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 265)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.tbID)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.tbWINS)
        Me.TabPage1.Controls.Add(Me.tbSpeed)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.tbStatus)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.tbDNS)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.AdapterRefresh)
        Me.TabPage1.Controls.Add(Me.tbMask)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.tbIP)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.tbMAC)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.cbAdapter)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 242)
        Me.TabPage1.Text = "Network"
        '
        'tbID
        '
        Me.tbID.Location = New System.Drawing.Point(165, 207)
        Me.tbID.Name = "tbID"
        Me.tbID.Size = New System.Drawing.Size(58, 21)
        Me.tbID.TabIndex = 40
        Me.tbID.WordWrap = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.Location = New System.Drawing.Point(132, 210)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 21)
        Me.Label10.Text = "ID"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.Location = New System.Drawing.Point(3, 183)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 21)
        Me.Label9.Text = "WINS"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbWINS
        '
        Me.tbWINS.Location = New System.Drawing.Point(57, 180)
        Me.tbWINS.Name = "tbWINS"
        Me.tbWINS.Size = New System.Drawing.Size(166, 21)
        Me.tbWINS.TabIndex = 7
        Me.tbWINS.WordWrap = False
        '
        'tbSpeed
        '
        Me.tbSpeed.Location = New System.Drawing.Point(57, 207)
        Me.tbSpeed.Name = "tbSpeed"
        Me.tbSpeed.Size = New System.Drawing.Size(71, 21)
        Me.tbSpeed.TabIndex = 8
        Me.tbSpeed.WordWrap = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.Location = New System.Drawing.Point(1, 210)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 21)
        Me.Label8.Text = "Speed"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbStatus
        '
        Me.tbStatus.Location = New System.Drawing.Point(57, 45)
        Me.tbStatus.Name = "tbStatus"
        Me.tbStatus.Size = New System.Drawing.Size(166, 21)
        Me.tbStatus.TabIndex = 2
        Me.tbStatus.WordWrap = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.Location = New System.Drawing.Point(1, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 21)
        Me.Label7.Text = "Status"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbDNS
        '
        Me.tbDNS.Location = New System.Drawing.Point(57, 153)
        Me.tbDNS.Name = "tbDNS"
        Me.tbDNS.Size = New System.Drawing.Size(166, 21)
        Me.tbDNS.TabIndex = 6
        Me.tbDNS.WordWrap = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(1, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 21)
        Me.Label6.Text = "DNS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AdapterRefresh
        '
        Me.AdapterRefresh.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.AdapterRefresh.Location = New System.Drawing.Point(201, 7)
        Me.AdapterRefresh.Name = "AdapterRefresh"
        Me.AdapterRefresh.Size = New System.Drawing.Size(22, 22)
        Me.AdapterRefresh.TabIndex = 1
        Me.AdapterRefresh.Text = "<"
        '
        'tbMask
        '
        Me.tbMask.Location = New System.Drawing.Point(57, 126)
        Me.tbMask.Name = "tbMask"
        Me.tbMask.Size = New System.Drawing.Size(166, 21)
        Me.tbMask.TabIndex = 5
        Me.tbMask.WordWrap = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(1, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 21)
        Me.Label5.Text = "Mask"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbIP
        '
        Me.tbIP.Location = New System.Drawing.Point(57, 99)
        Me.tbIP.Name = "tbIP"
        Me.tbIP.Size = New System.Drawing.Size(166, 21)
        Me.tbIP.TabIndex = 4
        Me.tbIP.WordWrap = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(1, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 21)
        Me.Label4.Text = "IP"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbMAC
        '
        Me.tbMAC.Location = New System.Drawing.Point(57, 72)
        Me.tbMAC.Name = "tbMAC"
        Me.tbMAC.Size = New System.Drawing.Size(166, 21)
        Me.tbMAC.TabIndex = 3
        Me.tbMAC.WordWrap = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(1, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 21)
        Me.Label3.Text = "MAC"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cbAdapter
        '
        Me.cbAdapter.BackColor = System.Drawing.SystemColors.Info
        Me.cbAdapter.Location = New System.Drawing.Point(58, 7)
        Me.cbAdapter.Name = "cbAdapter"
        Me.cbAdapter.Size = New System.Drawing.Size(137, 22)
        Me.cbAdapter.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(1, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 18)
        Me.Label2.Text = "Adapters"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.donate)
        Me.TabPage4.Controls.Add(Me.AboutBox)
        Me.TabPage4.Controls.Add(Me.lbVersion)
        Me.TabPage4.Controls.Add(Me.lbName1)
        Me.TabPage4.Controls.Add(Me.linkHome)
        Me.TabPage4.Controls.Add(Me.lbOwner)
        Me.TabPage4.Location = New System.Drawing.Point(0, 0)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(240, 242)
        Me.TabPage4.Text = "About"
        '
        'donate
        '
        Me.donate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.donate.Image = CType(resources.GetObject("donate.Image"), System.Drawing.Image)
        Me.donate.Location = New System.Drawing.Point(9, 199)
        Me.donate.Name = "donate"
        Me.donate.Size = New System.Drawing.Size(98, 36)
        Me.donate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'AboutBox
        '
        Me.AboutBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AboutBox.BackColor = System.Drawing.SystemColors.Info
        Me.AboutBox.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.AboutBox.Items.Add("    - Status/Type of selected adapter")
        Me.AboutBox.Items.Add("    - MAC address")
        Me.AboutBox.Items.Add("    - IP address")
        Me.AboutBox.Items.Add("    - Network mask")
        Me.AboutBox.Items.Add("    - Primary DNS")
        Me.AboutBox.Items.Add("    - Primary WINS")
        Me.AboutBox.Items.Add("    - Speed limit")
        Me.AboutBox.Items.Add("    - ID of the adapter")
        Me.AboutBox.Items.Add("")
        Me.AboutBox.Items.Add("   Feel free to donate if you find it useful.")
        Me.AboutBox.Location = New System.Drawing.Point(9, 58)
        Me.AboutBox.Name = "AboutBox"
        Me.AboutBox.Size = New System.Drawing.Size(224, 132)
        Me.AboutBox.TabIndex = 4
        '
        'lbVersion
        '
        Me.lbVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbVersion.ForeColor = System.Drawing.Color.Maroon
        Me.lbVersion.Location = New System.Drawing.Point(175, 8)
        Me.lbVersion.Name = "lbVersion"
        Me.lbVersion.Size = New System.Drawing.Size(47, 17)
        Me.lbVersion.Text = "version"
        '
        'lbName1
        '
        Me.lbName1.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lbName1.ForeColor = System.Drawing.Color.DarkSlateBlue
        Me.lbName1.Location = New System.Drawing.Point(9, 8)
        Me.lbName1.Name = "lbName1"
        Me.lbName1.Size = New System.Drawing.Size(170, 35)
        Me.lbName1.Text = "NetInfoBox"
        '
        'linkHome
        '
        Me.linkHome.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.linkHome.Location = New System.Drawing.Point(125, 215)
        Me.linkHome.Name = "linkHome"
        Me.linkHome.Size = New System.Drawing.Size(108, 20)
        Me.linkHome.TabIndex = 6
        Me.linkHome.Text = "www.netinfo-home.example"
        Me.linkHome.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbOwner
        '
        Me.lbOwner.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbOwner.Location = New System.Drawing.Point(9, 43)
        Me.lbOwner.Name = "lbOwner"
        Me.lbOwner.Size = New System.Drawing.Size(224, 20)
        Me.lbOwner.Text = "author: Example Author"
        Me.lbOwner.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mainFORM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.MinimizeBox = False
        Me.Name = "mainFORM"
        Me.Text = "NetInfoBox"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents tbID As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbWINS As System.Windows.Forms.TextBox
    Friend WithEvents tbSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tbDNS As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AdapterRefresh As System.Windows.Forms.Button
    Friend WithEvents tbMask As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbIP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbMAC As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbAdapter As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents donate As System.Windows.Forms.PictureBox
    Friend WithEvents AboutBox As System.Windows.Forms.ListBox
    Friend WithEvents lbVersion As System.Windows.Forms.Label
    Friend WithEvents lbName1 As System.Windows.Forms.Label
    Friend WithEvents linkHome As System.Windows.Forms.LinkLabel
    Friend WithEvents lbOwner As System.Windows.Forms.Label


End Class
