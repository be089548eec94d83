Partial Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Label28
        '
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(74, 15)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "Radio Policy"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(107, 119)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(276, 45)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "[WPA2][Auth(802.1x)]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Modifications done under security tab will appea" & _
    "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "after applying the changes)"
        '
        'chkwlanstatus
        '
        Me.chkwlanstatus.AutoSize = True
        Me.chkwlanstatus.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkwlanstatus.Location = New System.Drawing.Point(110, 91)
        Me.chkwlanstatus.Name = "chkwlanstatus"
        Me.chkwlanstatus.Size = New System.Drawing.Size(69, 19)
        Me.chkwlanstatus.TabIndex = 26
        Me.chkwlanstatus.Text = "Enabled"
        Me.chkwlanstatus.UseVisualStyleBackColor = True
        '
        'lblssid
        '
        Me.lblssid.AutoSize = True
        Me.lblssid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblssid.Location = New System.Drawing.Point(107, 67)
        Me.lblssid.Name = "lblssid"
        Me.lblssid.Size = New System.Drawing.Size(74, 15)
        Me.lblssid.TabIndex = 25
        Me.lblssid.Text = "Profile Name"
        '
        'lblwlantype1
        '
        Me.lblwlantype1.AutoSize = True
        Me.lblwlantype1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlantype1.Location = New System.Drawing.Point(107, 38)
        Me.lblwlantype1.Name = "lblwlantype1"
        Me.lblwlantype1.Size = New System.Drawing.Size(74, 15)
        Me.lblwlantype1.TabIndex = 24
        Me.lblwlantype1.Text = "Profile Name"
        '
        'lblwlanprofname
        '
        Me.lblwlanprofname.AutoSize = True
        Me.lblwlanprofname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlanprofname.Location = New System.Drawing.Point(105, 13)
        Me.lblwlanprofname.Name = "lblwlanprofname"
        Me.lblwlanprofname.Size = New System.Drawing.Size(74, 15)
        Me.lblwlanprofname.TabIndex = 23
        Me.lblwlanprofname.Text = "Profile Name"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 119)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 15)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Security Policies"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 92)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 15)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "Status"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 67)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 15)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "SSID"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 38)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 15)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Type"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 13)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 15)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Profile Name"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.tabwlansecurity)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(297, 216)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Security"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'tabwlansecurity
        '
        Me.tabwlansecurity.Controls.Add(Me.TabPage5)
        Me.tabwlansecurity.Controls.Add(Me.TabPage6)
        Me.tabwlansecurity.Controls.Add(Me.TabPage7)
        Me.tabwlansecurity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabwlansecurity.Location = New System.Drawing.Point(3, 3)
        Me.tabwlansecurity.Name = "tabwlansecurity"
        Me.tabwlansecurity.SelectedIndex = 0
        Me.tabwlansecurity.Size = New System.Drawing.Size(291, 210)
        Me.tabwlansecurity.TabIndex = 14
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.txtpskformat)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.cbopskformat)
        Me.TabPage5.Controls.Add(Me.cbolayer2security)
        Me.TabPage5.Controls.Add(Me.lblpskformat)
        Me.TabPage5.Controls.Add(Me.chkmacfiltering)
        Me.TabPage5.Controls.Add(Me.cboauthkeymgmt)
        Me.TabPage5.Controls.Add(Me.lblwpaparameters)
        Me.TabPage5.Controls.Add(Me.lblauthkeymgmt)
        Me.TabPage5.Controls.Add(Me.chkwpatkip)
        Me.TabPage5.Controls.Add(Me.lblwpapolicy)
        Me.TabPage5.Controls.Add(Me.chkwpaaes)
        Me.TabPage5.Controls.Add(Me.chkwpapolicy)
        Me.TabPage5.Controls.Add(Me.chkwpa2policy)
        Me.TabPage5.Controls.Add(Me.lblwpa2encryption)
        Me.TabPage5.Controls.Add(Me.lblwpa2policy)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(283, 181)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Layer 2"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'txtpskformat
        '
        Me.txtpskformat.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpskformat.Location = New System.Drawing.Point(170, 253)
        Me.txtpskformat.Name = "txtpskformat"
        Me.txtpskformat.Size = New System.Drawing.Size(196, 22)
        Me.txtpskformat.TabIndex = 34
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(28, 21)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(93, 15)
        Me.Label24.TabIndex = 19
        Me.Label24.Text = "Layer 2 Security"
        '
        'cbopskformat
        '
        Me.cbopskformat.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbopskformat.FormattingEnabled = True
        Me.cbopskformat.Items.AddRange(New Object() {"ASCII", "HEX"})
        Me.cbopskformat.Location = New System.Drawing.Point(170, 226)
        Me.cbopskformat.Name = "cbopskformat"
        Me.cbopskformat.Size = New System.Drawing.Size(77, 23)
        Me.cbopskformat.TabIndex = 33
        '
        'cbolayer2security
        '
        Me.cbolayer2security.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbolayer2security.FormattingEnabled = True
        Me.cbolayer2security.Items.AddRange(New Object() {"None", "WPA+WPA2", "802.1X", "Static WEP", "Static-WEP+802.1x", "CKIP"})
        Me.cbolayer2security.Location = New System.Drawing.Point(127, 15)
        Me.cbolayer2security.Name = "cbolayer2security"
        Me.cbolayer2security.Size = New System.Drawing.Size(158, 23)
        Me.cbolayer2security.TabIndex = 20
        '
        'lblpskformat
        '
        Me.lblpskformat.AutoSize = True
        Me.lblpskformat.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpskformat.Location = New System.Drawing.Point(78, 219)
        Me.lblpskformat.Name = "lblpskformat"
        Me.lblpskformat.Size = New System.Drawing.Size(70, 15)
        Me.lblpskformat.TabIndex = 32
        Me.lblpskformat.Text = "PSK Format"
        '
        'chkmacfiltering
        '
        Me.chkmacfiltering.AutoSize = True
        Me.chkmacfiltering.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkmacfiltering.Location = New System.Drawing.Point(127, 54)
        Me.chkmacfiltering.Name = "chkmacfiltering"
        Me.chkmacfiltering.Size = New System.Drawing.Size(103, 19)
        Me.chkmacfiltering.TabIndex = 21
        Me.chkmacfiltering.Text = "MAC Filtering"
        Me.chkmacfiltering.UseVisualStyleBackColor = True
        '
        'cboauthkeymgmt
        '
        Me.cboauthkeymgmt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboauthkeymgmt.FormattingEnabled = True
        Me.cboauthkeymgmt.Items.AddRange(New Object() {"802.1x", "CCKM", "PSK", "802.1x+CCKM"})
        Me.cboauthkeymgmt.Location = New System.Drawing.Point(170, 197)
        Me.cboauthkeymgmt.Name = "cboauthkeymgmt"
        Me.cboauthkeymgmt.Size = New System.Drawing.Size(158, 23)
        Me.cboauthkeymgmt.TabIndex = 31
        '
        'lblwpaparameters
        '
        Me.lblwpaparameters.AutoSize = True
        Me.lblwpaparameters.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwpaparameters.Location = New System.Drawing.Point(32, 86)
        Me.lblwpaparameters.Name = "lblwpaparameters"
        Me.lblwpaparameters.Size = New System.Drawing.Size(146, 15)
        Me.lblwpaparameters.TabIndex = 22
        Me.lblwpaparameters.Text = "WPA+WPA2 Parameters"
        '
        'lblauthkeymgmt
        '
        Me.lblauthkeymgmt.AutoSize = True
        Me.lblauthkeymgmt.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblauthkeymgmt.Location = New System.Drawing.Point(45, 192)
        Me.lblauthkeymgmt.Name = "lblauthkeymgmt"
        Me.lblauthkeymgmt.Size = New System.Drawing.Size(92, 15)
        Me.lblauthkeymgmt.TabIndex = 26
        Me.lblauthkeymgmt.Text = "Auth key Mgmt"
        '
        'chkwpatkip
        '
        Me.chkwpatkip.AutoSize = True
        Me.chkwpatkip.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkwpatkip.Location = New System.Drawing.Point(231, 170)
        Me.chkwpatkip.Name = "chkwpatkip"
        Me.chkwpatkip.Size = New System.Drawing.Size(54, 19)
        Me.chkwpatkip.TabIndex = 30
        Me.chkwpatkip.Text = "TKIP"
        Me.chkwpatkip.UseVisualStyleBackColor = True
        '
        'lblwpapolicy
        '
        Me.lblwpapolicy.AutoSize = True
        Me.lblwpapolicy.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwpapolicy.Location = New System.Drawing.Point(44, 114)
        Me.lblwpapolicy.Name = "lblwpapolicy"
        Me.lblwpapolicy.Size = New System.Drawing.Size(71, 15)
        Me.lblwpapolicy.TabIndex = 23
        Me.lblwpapolicy.Text = "WPA Policy"
        '
        'chkwpaaes
        '
        Me.chkwpaaes.AutoSize = True
        Me.chkwpaaes.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkwpaaes.Location = New System.Drawing.Point(170, 170)
        Me.chkwpaaes.Name = "chkwpaaes"
        Me.chkwpaaes.Size = New System.Drawing.Size(50, 19)
        Me.chkwpaaes.TabIndex = 29
        Me.chkwpaaes.Text = "AES"
        Me.chkwpaaes.UseVisualStyleBackColor = True
        '
        'chkwpapolicy
        '
        Me.chkwpapolicy.AutoSize = True
        Me.chkwpapolicy.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkwpapolicy.Location = New System.Drawing.Point(170, 119)
        Me.chkwpapolicy.Name = "chkwpapolicy"
        Me.chkwpapolicy.Size = New System.Drawing.Size(15, 14)
        Me.chkwpapolicy.TabIndex = 27
        Me.chkwpapolicy.UseVisualStyleBackColor = True
        '
        'chkwpa2policy
        '
        Me.chkwpa2policy.AutoSize = True
        Me.chkwpa2policy.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkwpa2policy.Location = New System.Drawing.Point(170, 144)
        Me.chkwpa2policy.Name = "chkwpa2policy"
        Me.chkwpa2policy.Size = New System.Drawing.Size(15, 14)
        Me.chkwpa2policy.TabIndex = 28
        Me.chkwpa2policy.UseVisualStyleBackColor = True
        '
        'lblwpa2encryption
        '
        Me.lblwpa2encryption.AutoSize = True
        Me.lblwpa2encryption.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwpa2encryption.Location = New System.Drawing.Point(44, 170)
        Me.lblwpa2encryption.Name = "lblwpa2encryption"
        Me.lblwpa2encryption.Size = New System.Drawing.Size(104, 15)
        Me.lblwpa2encryption.TabIndex = 25
        Me.lblwpa2encryption.Text = "WPA2 Encryption"
        '
        'lblwpa2policy
        '
        Me.lblwpa2policy.AutoSize = True
        Me.lblwpa2policy.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwpa2policy.Location = New System.Drawing.Point(44, 143)
        Me.lblwpa2policy.Name = "lblwpa2policy"
        Me.lblwpa2policy.Size = New System.Drawing.Size(78, 15)
        Me.lblwpa2policy.TabIndex = 24
        Me.lblwpa2policy.Text = "WPA2 Policy"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.chkoverrideglobalconfig)
        Me.TabPage6.Controls.Add(Me.lbloverrideglobalconfig)
        Me.TabPage6.Controls.Add(Me.cbopreauthacl)
        Me.TabPage6.Controls.Add(Me.lblpreauthacl)
        Me.TabPage6.Controls.Add(Me.rdosplashwebreq)
        Me.TabPage6.Controls.Add(Me.rdoconditionalwebreq)
        Me.TabPage6.Controls.Add(Me.rdolayer3passthrough)
        Me.TabPage6.Controls.Add(Me.rdolayer3authentication)
        Me.TabPage6.Controls.Add(Me.chkwebpolicy)
        Me.TabPage6.Controls.Add(Me.cbolayer3sec)
        Me.TabPage6.Controls.Add(Me.lbllayer3sec)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(283, 181)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Layer 3"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'chkoverrideglobalconfig
        '
        Me.chkoverrideglobalconfig.AutoSize = True
        Me.chkoverrideglobalconfig.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkoverrideglobalconfig.Location = New System.Drawing.Point(187, 247)
        Me.chkoverrideglobalconfig.Name = "chkoverrideglobalconfig"
        Me.chkoverrideglobalconfig.Size = New System.Drawing.Size(62, 19)
        Me.chkoverrideglobalconfig.TabIndex = 37
        Me.chkoverrideglobalconfig.Text = "Enable"
        Me.chkoverrideglobalconfig.UseVisualStyleBackColor = True
        '
        'lbloverrideglobalconfig
        '
        Me.lbloverrideglobalconfig.AutoSize = True
        Me.lbloverrideglobalconfig.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbloverrideglobalconfig.Location = New System.Drawing.Point(46, 247)
        Me.lbloverrideglobalconfig.Name = "lbloverrideglobalconfig"
        Me.lbloverrideglobalconfig.Size = New System.Drawing.Size(133, 15)
        Me.lbloverrideglobalconfig.TabIndex = 36
        Me.lbloverrideglobalconfig.Text = "Over-ride Global Config"
        '
        'cbopreauthacl
        '
        Me.cbopreauthacl.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbopreauthacl.FormattingEnabled = True
        Me.cbopreauthacl.Items.AddRange(New Object() {"None"})
        Me.cbopreauthacl.Location = New System.Drawing.Point(182, 216)
        Me.cbopreauthacl.Name = "cbopreauthacl"
        Me.cbopreauthacl.Size = New System.Drawing.Size(158, 23)
        Me.cbopreauthacl.TabIndex = 35
        '
        'lblpreauthacl
        '
        Me.lblpreauthacl.AutoSize = True
        Me.lblpreauthacl.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpreauthacl.Location = New System.Drawing.Point(45, 219)
        Me.lblpreauthacl.Name = "lblpreauthacl"
        Me.lblpreauthacl.Size = New System.Drawing.Size(128, 15)
        Me.lblpreauthacl.TabIndex = 34
        Me.lblpreauthacl.Text = "Preauthentication ACL"
        '
        'rdosplashwebreq
        '
        Me.rdosplashwebreq.AutoSize = True
        Me.rdosplashwebreq.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdosplashwebreq.Location = New System.Drawing.Point(44, 181)
        Me.rdosplashwebreq.Name = "rdosplashwebreq"
        Me.rdosplashwebreq.Size = New System.Drawing.Size(136, 19)
        Me.rdosplashwebreq.TabIndex = 33
        Me.rdosplashwebreq.TabStop = True
        Me.rdosplashwebreq.Text = "Splash Web Redirect"
        Me.rdosplashwebreq.UseVisualStyleBackColor = True
        '
        'rdoconditionalwebreq
        '
        Me.rdoconditionalwebreq.AutoSize = True
        Me.rdoconditionalwebreq.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoconditionalwebreq.Location = New System.Drawing.Point(43, 147)
        Me.rdoconditionalwebreq.Name = "rdoconditionalwebreq"
        Me.rdoconditionalwebreq.Size = New System.Drawing.Size(162, 19)
        Me.rdoconditionalwebreq.TabIndex = 32
        Me.rdoconditionalwebreq.TabStop = True
        Me.rdoconditionalwebreq.Text = "Conditional Web Redirect"
        Me.rdoconditionalwebreq.UseVisualStyleBackColor = True
        '
        'rdolayer3passthrough
        '
        Me.rdolayer3passthrough.AutoSize = True
        Me.rdolayer3passthrough.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdolayer3passthrough.Location = New System.Drawing.Point(43, 113)
        Me.rdolayer3passthrough.Name = "rdolayer3passthrough"
        Me.rdolayer3passthrough.Size = New System.Drawing.Size(93, 19)
        Me.rdolayer3passthrough.TabIndex = 31
        Me.rdolayer3passthrough.TabStop = True
        Me.rdolayer3passthrough.Text = "Passthrough"
        Me.rdolayer3passthrough.UseVisualStyleBackColor = True
        '
        'rdolayer3authentication
        '
        Me.rdolayer3authentication.AutoSize = True
        Me.rdolayer3authentication.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdolayer3authentication.Location = New System.Drawing.Point(43, 81)
        Me.rdolayer3authentication.Name = "rdolayer3authentication"
        Me.rdolayer3authentication.Size = New System.Drawing.Size(106, 19)
        Me.rdolayer3authentication.TabIndex = 30
        Me.rdolayer3authentication.TabStop = True
        Me.rdolayer3authentication.Text = "Authentication"
        Me.rdolayer3authentication.UseVisualStyleBackColor = True
        '
        'chkwebpolicy
        '
        Me.chkwebpolicy.AutoSize = True
        Me.chkwebpolicy.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkwebpolicy.Location = New System.Drawing.Point(43, 50)
        Me.chkwebpolicy.Name = "chkwebpolicy"
        Me.chkwebpolicy.Size = New System.Drawing.Size(87, 19)
        Me.chkwebpolicy.TabIndex = 29
        Me.chkwebpolicy.Text = "Web Policy"
        Me.chkwebpolicy.UseVisualStyleBackColor = True
        '
        'cbolayer3sec
        '
        Me.cbolayer3sec.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbolayer3sec.FormattingEnabled = True
        Me.cbolayer3sec.Items.AddRange(New Object() {"None"})
        Me.cbolayer3sec.Location = New System.Drawing.Point(139, 18)
        Me.cbolayer3sec.Name = "cbolayer3sec"
        Me.cbolayer3sec.Size = New System.Drawing.Size(158, 23)
        Me.cbolayer3sec.TabIndex = 22
        '
        'lbllayer3sec
        '
        Me.lbllayer3sec.AutoSize = True
        Me.lbllayer3sec.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllayer3sec.Location = New System.Drawing.Point(40, 21)
        Me.lbllayer3sec.Name = "lbllayer3sec"
        Me.lbllayer3sec.Size = New System.Drawing.Size(93, 15)
        Me.lbllayer3sec.TabIndex = 21
        Me.lbllayer3sec.Text = "Layer 3 Security"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.cboeapprofname)
        Me.TabPage7.Controls.Add(Me.lblwlaneapprofname)
        Me.TabPage7.Controls.Add(Me.lbllocaleap2)
        Me.TabPage7.Controls.Add(Me.chkradiusaccserver)
        Me.TabPage7.Controls.Add(Me.chkradiusauthserver)
        Me.TabPage7.Controls.Add(Me.cboldapserv3)
        Me.TabPage7.Controls.Add(Me.cboldapserv2)
        Me.TabPage7.Controls.Add(Me.cboldapserv1)
        Me.TabPage7.Controls.Add(Me.lblldapserver)
        Me.TabPage7.Controls.Add(Me.chklocaleap)
        Me.TabPage7.Controls.Add(Me.lbllocaleap1)
        Me.TabPage7.Controls.Add(Me.cboradiusaccserv3)
        Me.TabPage7.Controls.Add(Me.cboradiusauthserv3)
        Me.TabPage7.Controls.Add(Me.cboradiusaccserv2)
        Me.TabPage7.Controls.Add(Me.cboradiusauthserv2)
        Me.TabPage7.Controls.Add(Me.cboradiusaccserv1)
        Me.TabPage7.Controls.Add(Me.cboradiusauthserv1)
        Me.TabPage7.Controls.Add(Me.lblradiusservr3)
        Me.TabPage7.Controls.Add(Me.lblradiusservr2)
        Me.TabPage7.Controls.Add(Me.lblradiusservr1)
        Me.TabPage7.Controls.Add(Me.lblaccountserver)
        Me.TabPage7.Controls.Add(Me.lblauthserver)
        Me.TabPage7.Controls.Add(Me.chkradiusserverinterface)
        Me.TabPage7.Controls.Add(Me.lblradiusserverinterface)
        Me.TabPage7.Controls.Add(Me.lblradiusserver)
        Me.TabPage7.Controls.Add(Me.lblsecaaaserver)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(283, 181)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "AAA Servers"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'cboeapprofname
        '
        Me.cboeapprofname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboeapprofname.FormattingEnabled = True
        Me.cboeapprofname.Location = New System.Drawing.Point(184, 274)
        Me.cboeapprofname.Name = "cboeapprofname"
        Me.cboeapprofname.Size = New System.Drawing.Size(178, 23)
        Me.cboeapprofname.TabIndex = 50
        '
        'lblwlaneapprofname
        '
        Me.lblwlaneapprofname.AutoSize = True
        Me.lblwlaneapprofname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlaneapprofname.Location = New System.Drawing.Point(34, 275)
        Me.lblwlaneapprofname.Name = "lblwlaneapprofname"
        Me.lblwlaneapprofname.Size = New System.Drawing.Size(101, 15)
        Me.lblwlaneapprofname.TabIndex = 49
        Me.lblwlaneapprofname.Text = "EAP Profile Name"
        '
        'lbllocaleap2
        '
        Me.lbllocaleap2.AutoSize = True
        Me.lbllocaleap2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleap2.Location = New System.Drawing.Point(29, 252)
        Me.lbllocaleap2.Name = "lbllocaleap2"
        Me.lbllocaleap2.Size = New System.Drawing.Size(146, 15)
        Me.lbllocaleap2.TabIndex = 48
        Me.lbllocaleap2.Text = "Local EAP Authentication"
        '
        'chkradiusaccserver
        '
        Me.chkradiusaccserver.AutoSize = True
        Me.chkradiusaccserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkradiusaccserver.Location = New System.Drawing.Point(247, 111)
        Me.chkradiusaccserver.Name = "chkradiusaccserver"
        Me.chkradiusaccserver.Size = New System.Drawing.Size(69, 19)
        Me.chkradiusaccserver.TabIndex = 47
        Me.chkradiusaccserver.Text = "Enabled"
        Me.chkradiusaccserver.UseVisualStyleBackColor = True
        '
        'chkradiusauthserver
        '
        Me.chkradiusauthserver.AutoSize = True
        Me.chkradiusauthserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkradiusauthserver.Location = New System.Drawing.Point(94, 110)
        Me.chkradiusauthserver.Name = "chkradiusauthserver"
        Me.chkradiusauthserver.Size = New System.Drawing.Size(69, 19)
        Me.chkradiusauthserver.TabIndex = 46
        Me.chkradiusauthserver.Text = "Enabled"
        Me.chkradiusauthserver.UseVisualStyleBackColor = True
        '
        'cboldapserv3
        '
        Me.cboldapserv3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboldapserv3.FormattingEnabled = True
        Me.cboldapserv3.Items.AddRange(New Object() {"None"})
        Me.cboldapserv3.Location = New System.Drawing.Point(387, 139)
        Me.cboldapserv3.Name = "cboldapserv3"
        Me.cboldapserv3.Size = New System.Drawing.Size(108, 23)
        Me.cboldapserv3.TabIndex = 45
        '
        'cboldapserv2
        '
        Me.cboldapserv2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboldapserv2.FormattingEnabled = True
        Me.cboldapserv2.Items.AddRange(New Object() {"None"})
        Me.cboldapserv2.Location = New System.Drawing.Point(387, 109)
        Me.cboldapserv2.Name = "cboldapserv2"
        Me.cboldapserv2.Size = New System.Drawing.Size(108, 23)
        Me.cboldapserv2.TabIndex = 44
        '
        'cboldapserv1
        '
        Me.cboldapserv1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboldapserv1.FormattingEnabled = True
        Me.cboldapserv1.Items.AddRange(New Object() {"None"})
        Me.cboldapserv1.Location = New System.Drawing.Point(387, 81)
        Me.cboldapserv1.Name = "cboldapserv1"
        Me.cboldapserv1.Size = New System.Drawing.Size(108, 23)
        Me.cboldapserv1.TabIndex = 43
        '
        'lblldapserver
        '
        Me.lblldapserver.AutoSize = True
        Me.lblldapserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblldapserver.Location = New System.Drawing.Point(384, 58)
        Me.lblldapserver.Name = "lblldapserver"
        Me.lblldapserver.Size = New System.Drawing.Size(83, 15)
        Me.lblldapserver.TabIndex = 42
        Me.lblldapserver.Text = "LDAP Servers"
        '
        'chklocaleap
        '
        Me.chklocaleap.AutoSize = True
        Me.chklocaleap.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chklocaleap.Location = New System.Drawing.Point(186, 252)
        Me.chklocaleap.Name = "chklocaleap"
        Me.chklocaleap.Size = New System.Drawing.Size(69, 19)
        Me.chklocaleap.TabIndex = 41
        Me.chklocaleap.Text = "Enabled"
        Me.chklocaleap.UseVisualStyleBackColor = True
        '
        'lbllocaleap1
        '
        Me.lbllocaleap1.AutoSize = True
        Me.lbllocaleap1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleap1.Location = New System.Drawing.Point(15, 230)
        Me.lbllocaleap1.Name = "lbllocaleap1"
        Me.lbllocaleap1.Size = New System.Drawing.Size(146, 15)
        Me.lbllocaleap1.TabIndex = 40
        Me.lbllocaleap1.Text = "Local EAP Authentication"
        '
        'cboradiusaccserv3
        '
        Me.cboradiusaccserv3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboradiusaccserv3.FormattingEnabled = True
        Me.cboradiusaccserv3.Items.AddRange(New Object() {"None"})
        Me.cboradiusaccserv3.Location = New System.Drawing.Point(247, 195)
        Me.cboradiusaccserv3.Name = "cboradiusaccserv3"
        Me.cboradiusaccserv3.Size = New System.Drawing.Size(108, 23)
        Me.cboradiusaccserv3.TabIndex = 39
        '
        'cboradiusauthserv3
        '
        Me.cboradiusauthserv3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboradiusauthserv3.FormattingEnabled = True
        Me.cboradiusauthserv3.Items.AddRange(New Object() {"None"})
        Me.cboradiusauthserv3.Location = New System.Drawing.Point(94, 193)
        Me.cboradiusauthserv3.Name = "cboradiusauthserv3"
        Me.cboradiusauthserv3.Size = New System.Drawing.Size(108, 23)
        Me.cboradiusauthserv3.TabIndex = 38
        '
        'cboradiusaccserv2
        '
        Me.cboradiusaccserv2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboradiusaccserv2.FormattingEnabled = True
        Me.cboradiusaccserv2.Items.AddRange(New Object() {"None"})
        Me.cboradiusaccserv2.Location = New System.Drawing.Point(247, 166)
        Me.cboradiusaccserv2.Name = "cboradiusaccserv2"
        Me.cboradiusaccserv2.Size = New System.Drawing.Size(108, 23)
        Me.cboradiusaccserv2.TabIndex = 37
        '
        'cboradiusauthserv2
        '
        Me.cboradiusauthserv2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboradiusauthserv2.FormattingEnabled = True
        Me.cboradiusauthserv2.Items.AddRange(New Object() {"None"})
        Me.cboradiusauthserv2.Location = New System.Drawing.Point(94, 164)
        Me.cboradiusauthserv2.Name = "cboradiusauthserv2"
        Me.cboradiusauthserv2.Size = New System.Drawing.Size(108, 23)
        Me.cboradiusauthserv2.TabIndex = 36
        '
        'cboradiusaccserv1
        '
        Me.cboradiusaccserv1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboradiusaccserv1.FormattingEnabled = True
        Me.cboradiusaccserv1.Items.AddRange(New Object() {"None"})
        Me.cboradiusaccserv1.Location = New System.Drawing.Point(247, 135)
        Me.cboradiusaccserv1.Name = "cboradiusaccserv1"
        Me.cboradiusaccserv1.Size = New System.Drawing.Size(108, 23)
        Me.cboradiusaccserv1.TabIndex = 35
        '
        'cboradiusauthserv1
        '
        Me.cboradiusauthserv1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboradiusauthserv1.FormattingEnabled = True
        Me.cboradiusauthserv1.Items.AddRange(New Object() {"None"})
        Me.cboradiusauthserv1.Location = New System.Drawing.Point(94, 135)
        Me.cboradiusauthserv1.Name = "cboradiusauthserv1"
        Me.cboradiusauthserv1.Size = New System.Drawing.Size(108, 23)
        Me.cboradiusauthserv1.TabIndex = 34
        '
        'lblradiusservr3
        '
        Me.lblradiusservr3.AutoSize = True
        Me.lblradiusservr3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblradiusservr3.Location = New System.Drawing.Point(15, 193)
        Me.lblradiusservr3.Name = "lblradiusservr3"
        Me.lblradiusservr3.Size = New System.Drawing.Size(50, 15)
        Me.lblradiusservr3.TabIndex = 28
        Me.lblradiusservr3.Text = "Server 3"
        '
        'lblradiusservr2
        '
        Me.lblradiusservr2.AutoSize = True
        Me.lblradiusservr2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblradiusservr2.Location = New System.Drawing.Point(15, 166)
        Me.lblradiusservr2.Name = "lblradiusservr2"
        Me.lblradiusservr2.Size = New System.Drawing.Size(50, 15)
        Me.lblradiusservr2.TabIndex = 27
        Me.lblradiusservr2.Text = "Server 2"
        '
        'lblradiusservr1
        '
        Me.lblradiusservr1.AutoSize = True
        Me.lblradiusservr1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblradiusservr1.Location = New System.Drawing.Point(15, 142)
        Me.lblradiusservr1.Name = "lblradiusservr1"
        Me.lblradiusservr1.Size = New System.Drawing.Size(50, 15)
        Me.lblradiusservr1.TabIndex = 26
        Me.lblradiusservr1.Text = "Server 1"
        '
        'lblaccountserver
        '
        Me.lblaccountserver.AutoSize = True
        Me.lblaccountserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaccountserver.Location = New System.Drawing.Point(244, 89)
        Me.lblaccountserver.Name = "lblaccountserver"
        Me.lblaccountserver.Size = New System.Drawing.Size(114, 15)
        Me.lblaccountserver.TabIndex = 25
        Me.lblaccountserver.Text = "Accounting Servers"
        '
        'lblauthserver
        '
        Me.lblauthserver.AutoSize = True
        Me.lblauthserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblauthserver.Location = New System.Drawing.Point(91, 89)
        Me.lblauthserver.Name = "lblauthserver"
        Me.lblauthserver.Size = New System.Drawing.Size(131, 15)
        Me.lblauthserver.TabIndex = 24
        Me.lblauthserver.Text = "Authentication Servers"
        '
        'chkradiusserverinterface
        '
        Me.chkradiusserverinterface.AutoSize = True
        Me.chkradiusserverinterface.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkradiusserverinterface.Location = New System.Drawing.Point(231, 61)
        Me.chkradiusserverinterface.Name = "chkradiusserverinterface"
        Me.chkradiusserverinterface.Size = New System.Drawing.Size(69, 19)
        Me.chkradiusserverinterface.TabIndex = 23
        Me.chkradiusserverinterface.Text = "Enabled"
        Me.chkradiusserverinterface.UseVisualStyleBackColor = True
        '
        'lblradiusserverinterface
        '
        Me.lblradiusserverinterface.AutoSize = True
        Me.lblradiusserverinterface.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblradiusserverinterface.Location = New System.Drawing.Point(37, 61)
        Me.lblradiusserverinterface.Name = "lblradiusserverinterface"
        Me.lblradiusserverinterface.Size = New System.Drawing.Size(185, 15)
        Me.lblradiusserverinterface.TabIndex = 22
        Me.lblradiusserverinterface.Text = "Radius Server Overwrite interface"
        '
        'lblradiusserver
        '
        Me.lblradiusserver.AutoSize = True
        Me.lblradiusserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblradiusserver.Location = New System.Drawing.Point(15, 39)
        Me.lblradiusserver.Name = "lblradiusserver"
        Me.lblradiusserver.Size = New System.Drawing.Size(91, 15)
        Me.lblradiusserver.TabIndex = 21
        Me.lblradiusserver.Text = "Radius Servers"
        '
        'lblsecaaaserver
        '
        Me.lblsecaaaserver.AutoSize = True
        Me.lblsecaaaserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecaaaserver.Location = New System.Drawing.Point(6, 13)
        Me.lblsecaaaserver.Name = "lblsecaaaserver"
        Me.lblsecaaaserver.Size = New System.Drawing.Size(408, 15)
        Me.lblsecaaaserver.TabIndex = 20
        Me.lblsecaaaserver.Text = "Select AAA servers below to override use of default servers on this WLAN"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.chkapcac)
        Me.TabPage3.Controls.Add(Me.chkclientcac)
        Me.TabPage3.Controls.Add(Me.lblclientcac)
        Me.TabPage3.Controls.Add(Me.lblapcac)
        Me.TabPage3.Controls.Add(Me.cbowmmpolicy)
        Me.TabPage3.Controls.Add(Me.lblwmmpolicy)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.cboqos)
        Me.TabPage3.Controls.Add(Me.lblqos)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(297, 216)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "QoS"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'chkapcac
        '
        Me.chkapcac.AutoSize = True
        Me.chkapcac.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkapcac.Location = New System.Drawing.Point(155, 129)
        Me.chkapcac.Name = "chkapcac"
        Me.chkapcac.Size = New System.Drawing.Size(69, 19)
        Me.chkapcac.TabIndex = 31
        Me.chkapcac.Text = "Enabled"
        Me.chkapcac.UseVisualStyleBackColor = True
        '
        'chkclientcac
        '
        Me.chkclientcac.AutoSize = True
        Me.chkclientcac.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkclientcac.Location = New System.Drawing.Point(155, 165)
        Me.chkclientcac.Name = "chkclientcac"
        Me.chkclientcac.Size = New System.Drawing.Size(69, 19)
        Me.chkclientcac.TabIndex = 30
        Me.chkclientcac.Text = "Enabled"
        Me.chkclientcac.UseVisualStyleBackColor = True
        '
        'lblclientcac
        '
        Me.lblclientcac.AutoSize = True
        Me.lblclientcac.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblclientcac.Location = New System.Drawing.Point(14, 166)
        Me.lblclientcac.Name = "lblclientcac"
        Me.lblclientcac.Size = New System.Drawing.Size(94, 15)
        Me.lblclientcac.TabIndex = 26
        Me.lblclientcac.Text = "7920 Client CAC"
        '
        'lblapcac
        '
        Me.lblapcac.AutoSize = True
        Me.lblapcac.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblapcac.Location = New System.Drawing.Point(14, 130)
        Me.lblapcac.Name = "lblapcac"
        Me.lblapcac.Size = New System.Drawing.Size(79, 15)
        Me.lblapcac.TabIndex = 25
        Me.lblapcac.Text = "7920 AP CAC"
        '
        'cbowmmpolicy
        '
        Me.cbowmmpolicy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbowmmpolicy.FormattingEnabled = True
        Me.cbowmmpolicy.Items.AddRange(New Object() {"Allowed", "Disabled", "Required"})
        Me.cbowmmpolicy.Location = New System.Drawing.Point(156, 90)
        Me.cbowmmpolicy.Name = "cbowmmpolicy"
        Me.cbowmmpolicy.Size = New System.Drawing.Size(158, 24)
        Me.cbowmmpolicy.TabIndex = 24
        '
        'lblwmmpolicy
        '
        Me.lblwmmpolicy.AutoSize = True
        Me.lblwmmpolicy.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwmmpolicy.Location = New System.Drawing.Point(14, 94)
        Me.lblwmmpolicy.Name = "lblwmmpolicy"
        Me.lblwmmpolicy.Size = New System.Drawing.Size(80, 15)
        Me.lblwmmpolicy.TabIndex = 23
        Me.lblwmmpolicy.Text = "WMM Policy"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(14, 61)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(42, 15)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = "WMM"
        '
        'cboqos
        '
        Me.cboqos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboqos.FormattingEnabled = True
        Me.cboqos.Items.AddRange(New Object() {"Silver (best effort)", "Platinum (voice)", "Gold (video)", "Bronze(background)"})
        Me.cboqos.Location = New System.Drawing.Point(155, 18)
        Me.cboqos.Name = "cboqos"
        Me.cboqos.Size = New System.Drawing.Size(158, 24)
        Me.cboqos.TabIndex = 21
        '
        'lblqos
        '
        Me.lblqos.AutoSize = True
        Me.lblqos.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqos.Location = New System.Drawing.Point(14, 22)
        Me.lblqos.Name = "lblqos"
        Me.lblqos.Size = New System.Drawing.Size(135, 15)
        Me.lblqos.TabIndex = 20
        Me.lblqos.Text = "Quality of service (QoS)"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.panelwlansadvanced)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(297, 216)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Advanced"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'panelwlansadvanced
        '
        Me.panelwlansadvanced.AutoScroll = True
        Me.panelwlansadvanced.Controls.Add(Me.Label36)
        Me.panelwlansadvanced.Controls.Add(Me.CheckBox8)
        Me.panelwlansadvanced.Controls.Add(Me.CheckBox1)
        Me.panelwlansadvanced.Controls.Add(Me.Label37)
        Me.panelwlansadvanced.Controls.Add(Me.Label38)
        Me.panelwlansadvanced.Controls.Add(Me.txtwlanmaxallowedclients)
        Me.panelwlansadvanced.Controls.Add(Me.CheckBox2)
        Me.panelwlansadvanced.Controls.Add(Me.Label39)
        Me.panelwlansadvanced.Controls.Add(Me.lblwlanensessiontimeout)
        Me.panelwlansadvanced.Controls.Add(Me.Label41)
        Me.panelwlansadvanced.Controls.Add(Me.txtwlanensessiontimeout)
        Me.panelwlansadvanced.Controls.Add(Me.TextBox8)
        Me.panelwlansadvanced.Controls.Add(Me.chkwlanensessiontimeout)
        Me.panelwlansadvanced.Controls.Add(Me.CheckBox7)
        Me.panelwlansadvanced.Controls.Add(Me.lblwlanensessiontimeoutsec)
        Me.panelwlansadvanced.Controls.Add(Me.Label43)
        Me.panelwlansadvanced.Controls.Add(Me.CheckBox4)
        Me.panelwlansadvanced.Controls.Add(Me.ComboBox2)
        Me.panelwlansadvanced.Controls.Add(Me.Label44)
        Me.panelwlansadvanced.Controls.Add(Me.Label45)
        Me.panelwlansadvanced.Controls.Add(Me.Label46)
        Me.panelwlansadvanced.Controls.Add(Me.ComboBox1)
        Me.panelwlansadvanced.Controls.Add(Me.CheckBox5)
        Me.panelwlansadvanced.Controls.Add(Me.Label47)
        Me.panelwlansadvanced.Controls.Add(Me.CheckBox6)
        Me.panelwlansadvanced.Controls.Add(Me.Label48)
        Me.panelwlansadvanced.Location = New System.Drawing.Point(6, 4)
        Me.panelwlansadvanced.Name = "panelwlansadvanced"
        Me.panelwlansadvanced.Size = New System.Drawing.Size(297, 221)
        Me.panelwlansadvanced.TabIndex = 28
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(14, 12)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(117, 15)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Allow AAA override"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox8.Location = New System.Drawing.Point(186, 394)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(69, 19)
        Me.CheckBox8.TabIndex = 25
        Me.CheckBox8.Text = "Enabled"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(186, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(69, 19)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Enabled"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(14, 395)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(109, 15)
        Me.Label37.TabIndex = 24
        Me.Label37.Text = "Static IP Tunneling"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(14, 48)
        Me.Label38.Name = "Label38"
    End Sub

End Class
