Partial Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Label38.Size = New System.Drawing.Size(132, 15)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Maximum Allowed Clients"
        '
        'txtwlanmaxallowedclients
        '
        Me.txtwlanmaxallowedclients.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtwlanmaxallowedclients.Location = New System.Drawing.Point(186, 45)
        Me.txtwlanmaxallowedclients.Name = "txtwlanmaxallowedclients"
        Me.txtwlanmaxallowedclients.Size = New System.Drawing.Size(60, 22)
        Me.txtwlanmaxallowedclients.TabIndex = 3
        Me.txtwlanmaxallowedclients.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(14, 84)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(132, 15)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "Coverage Hole Detection"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(186, 83)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(63, 19)
        Me.CheckBox2.TabIndex = 5
        Me.CheckBox2.Text = "Enabled"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'lblwlanensessiontimeout
        '
        Me.lblwlanensessiontimeout.AutoSize = True
        Me.lblwlanensessiontimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlanensessiontimeout.Location = New System.Drawing.Point(14, 120)
        Me.lblwlanensessiontimeout.Name = "lblwlanensessiontimeout"
        Me.lblwlanensessiontimeout.Size = New System.Drawing.Size(127, 15)
        Me.lblwlanensessiontimeout.TabIndex = 6
        Me.lblwlanensessiontimeout.Text = "Enable Session Timeout"
        '
        'chkwlanensessiontimeout
        '
        Me.chkwlanensessiontimeout.AutoSize = True
        Me.chkwlanensessiontimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkwlanensessiontimeout.Location = New System.Drawing.Point(186, 122)
        Me.chkwlanensessiontimeout.Name = "chkwlanensessiontimeout"
        Me.chkwlanensessiontimeout.Size = New System.Drawing.Size(15, 14)
        Me.chkwlanensessiontimeout.TabIndex = 7
        Me.chkwlanensessiontimeout.UseVisualStyleBackColor = True
        '
        'txtwlanensessiontimeout
        '
        Me.txtwlanensessiontimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtwlanensessiontimeout.Location = New System.Drawing.Point(207, 117)
        Me.txtwlanensessiontimeout.Name = "txtwlanensessiontimeout"
        Me.txtwlanensessiontimeout.Size = New System.Drawing.Size(50, 22)
        Me.txtwlanensessiontimeout.TabIndex = 8
        Me.txtwlanensessiontimeout.Text = "0"
        Me.txtwlanensessiontimeout.Visible = False
        '
        'lblwlanensessiontimeoutsec
        '
        Me.lblwlanensessiontimeoutsec.AutoSize = True
        Me.lblwlanensessiontimeoutsec.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlanensessiontimeoutsec.Location = New System.Drawing.Point(262, 120)
        Me.lblwlanensessiontimeoutsec.Name = "lblwlanensessiontimeoutsec"
        Me.lblwlanensessiontimeoutsec.Size = New System.Drawing.Size(127, 15)
        Me.lblwlanensessiontimeoutsec.TabIndex = 9
        Me.lblwlanensessiontimeoutsec.Text = "Session Timeout (secs)"
        Me.lblwlanensessiontimeoutsec.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(14, 156)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 15)
        Me.Label41.TabIndex = 10
        Me.Label41.Text = "Aironet IE"
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox7.Location = New System.Drawing.Point(186, 155)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(63, 19)
        Me.CheckBox7.TabIndex = 11
        Me.CheckBox7.Text = "Enabled"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(14, 192)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(104, 15)
        Me.Label43.TabIndex = 12
        Me.Label43.Text = "Diagnostic Channel"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(186, 191)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(63, 19)
        Me.CheckBox4.TabIndex = 13
        Me.CheckBox4.Text = "Enabled"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(14, 228)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(127, 15)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "Override Interface ACL"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"None"})
        Me.ComboBox2.Location = New System.Drawing.Point(186, 225)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(100, 23)
        Me.ComboBox2.TabIndex = 15
        Me.ComboBox2.Text = "None"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(14, 264)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(110, 15)
        Me.Label45.TabIndex = 16
        Me.Label45.Text = "P2P Blocking Action"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Disabled", "Drop", "Forward-UpStream"})
        Me.ComboBox1.Location = New System.Drawing.Point(186, 261)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 23)
        Me.ComboBox1.TabIndex = 17
        Me.ComboBox1.Text = "Disabled"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(14, 300)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(93, 15)
        Me.Label46.TabIndex = 18
        Me.Label46.Text = "Client Exclusion"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(186, 299)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(63, 19)
        Me.CheckBox5.TabIndex = 19
        Me.CheckBox5.Text = "Enabled"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(14, 330)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(116, 15)
        Me.Label48.TabIndex = 20
        Me.Label48.Text = "Timeout Value (secs)"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(186, 327)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(50, 22)
        Me.TextBox8.TabIndex = 21
        Me.TextBox8.Text = "60"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(14, 362)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(121, 15)
        Me.Label47.TabIndex = 22
        Me.Label47.Text = "HREAP Local Switching"
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(186, 361)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(63, 19)
        Me.CheckBox6.TabIndex = 23
        Me.CheckBox6.Text = "Enabled"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'cbowlanid
        '
        Me.cbowlanid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbowlanid.FormattingEnabled = True
        Me.cbowlanid.Location = New System.Drawing.Point(130, 155)
        Me.cbowlanid.Name = "cbowlanid"
        Me.cbowlanid.Size = New System.Drawing.Size(80, 23)
        Me.cbowlanid.TabIndex = 4
        '
        'lblwlanid
        '
        Me.lblwlanid.AutoSize = True
        Me.lblwlanid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlanid.Location = New System.Drawing.Point(14, 158)
        Me.lblwlanid.Name = "lblwlanid"
        Me.lblwlanid.Size = New System.Drawing.Size(15, 15)
        Me.lblwlanid.TabIndex = 11
        Me.lblwlanid.Text = "ID"
        '
        'txtwlanssid
        '
        Me.txtwlanssid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtwlanssid.Location = New System.Drawing.Point(130, 121)
        Me.txtwlanssid.Name = "txtwlanssid"
        Me.txtwlanssid.Size = New System.Drawing.Size(180, 22)
        Me.txtwlanssid.TabIndex = 3
        '
        'lblwlanssid
        '
        Me.lblwlanssid.AutoSize = True
        Me.lblwlanssid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlanssid.Location = New System.Drawing.Point(14, 124)
        Me.lblwlanssid.Name = "lblwlanssid"
        Me.lblwlanssid.Size = New System.Drawing.Size(26, 15)
        Me.lblwlanssid.TabIndex = 10
        Me.lblwlanssid.Text = "SSID"
        '
        'txtwlanprofname
        '
        Me.txtwlanprofname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtwlanprofname.Location = New System.Drawing.Point(130, 87)
        Me.txtwlanprofname.Name = "txtwlanprofname"
        Me.txtwlanprofname.Size = New System.Drawing.Size(180, 22)
        Me.txtwlanprofname.TabIndex = 2
        '
        'lblwlanprfname
        '
        Me.lblwlanprfname.AutoSize = True
        Me.lblwlanprfname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlanprfname.Location = New System.Drawing.Point(14, 90)
        Me.lblwlanprfname.Name = "lblwlanprfname"
        Me.lblwlanprfname.Size = New System.Drawing.Size(71, 15)
        Me.lblwlanprfname.TabIndex = 9
        Me.lblwlanprfname.Text = "Profile Name"
        '
        'cbowlantype
        '
        Me.cbowlantype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbowlantype.FormattingEnabled = True
        Me.cbowlantype.Items.AddRange(New Object() {"WLAN", "Guest LAN"})
        Me.cbowlantype.Location = New System.Drawing.Point(130, 53)
        Me.cbowlantype.Name = "cbowlantype"
        Me.cbowlantype.Size = New System.Drawing.Size(120, 23)
        Me.cbowlantype.TabIndex = 1
        Me.cbowlantype.Text = "WLAN"
        '
        'lblwlantype
        '
        Me.lblwlantype.AutoSize = True
        Me.lblwlantype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlantype.Location = New System.Drawing.Point(14, 56)
        Me.lblwlantype.Name = "lblwlantype"
        Me.lblwlantype.Size = New System.Drawing.Size(26, 15)
        Me.lblwlantype.TabIndex = 8
        Me.lblwlantype.Text = "Type"
        '
        'butwlansapply
        '
        Me.butwlansapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butwlansapply.Location = New System.Drawing.Point(400, 8)
        Me.butwlansapply.Name = "butwlansapply"
        Me.butwlansapply.Size = New System.Drawing.Size(80, 29)
        Me.butwlansapply.TabIndex = 6
        Me.butwlansapply.Text = "Apply"
        Me.butwlansapply.UseVisualStyleBackColor = True
        '
        'butwlansback
        '
        Me.butwlansback.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butwlansback.Location = New System.Drawing.Point(314, 8)
        Me.butwlansback.Name = "butwlansback"
        Me.butwlansback.Size = New System.Drawing.Size(80, 29)
        Me.butwlansback.TabIndex = 7
        Me.butwlansback.Text = "< Back"
        Me.butwlansback.UseVisualStyleBackColor = True
        '
        'lblwlannew
        '
        Me.lblwlannew.AutoSize = True
        Me.lblwlannew.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwlannew.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblwlannew.Location = New System.Drawing.Point(11, 11)
        Me.lblwlannew.Name = "lblwlannew"
        Me.lblwlannew.Size = New System.Drawing.Size(95, 19)
        Me.lblwlannew.TabIndex = 5
        Me.lblwlannew.Text = "WLANs > New"
        '
        'panelcontroller
        '
        Me.panelcontroller.BackColor = System.Drawing.Color.Snow
        Me.panelcontroller.Controls.Add(Me.butcontrollerapply)
        Me.panelcontroller.Controls.Add(Me.ButcontrollerBack)
        Me.panelcontroller.Controls.Add(Me.panelinterfaceedit)
        Me.panelcontroller.Controls.Add(Me.dgcontrollerinterface)
        Me.panelcontroller.Controls.Add(Me.lblcontrollergeneral)
        Me.panelcontroller.Controls.Add(Me.txtwebauthproxyredport)
        Me.panelcontroller.Controls.Add(Me.lblinttempalarm1)
        Me.panelcontroller.Controls.Add(Me.lblcommercial)
        Me.panelcontroller.Controls.Add(Me.txtarptimeout)
        Me.panelcontroller.Controls.Add(Me.txtuseridletimeout)
        Me.panelcontroller.Controls.Add(Me.txtrfgroupname)
        Me.panelcontroller.Controls.Add(Me.txtdefmobdomname)
        Me.panelcontroller.Controls.Add(Me.lblwebauthproxyredport)
        Me.panelcontroller.Controls.Add(Me.lblwebauthproxyredmode)
        Me.panelcontroller.Controls.Add(Me.lblinttempalarm)
        Me.panelcontroller.Controls.Add(Me.lblopenv)
        Me.panelcontroller.Controls.Add(Me.lblwebradiusauthentication)
        Me.panelcontroller.Controls.Add(Me.lblarptimeout)
        Me.panelcontroller.Controls.Add(Me.lbluserideltimeout)
        Me.panelcontroller.Controls.Add(Me.lblrfgroupname)
        Me.panelcontroller.Controls.Add(Me.lbldefmobilitydomname)
        Me.panelcontroller.Controls.Add(Me.lblfastssidchange)
        Me.panelcontroller.Controls.Add(Me.cbowebauthproxyredmode)
        Me.panelcontroller.Controls.Add(Me.cbowebradiusauth)
        Me.panelcontroller.Controls.Add(Me.cbofastssidchange)
        Me.panelcontroller.Controls.Add(Me.cboapfallback)
        Me.panelcontroller.Controls.Add(Me.lblapfallback)
        Me.panelcontroller.Controls.Add(Me.lblapmulticastgroupadd)
        Me.panelcontroller.Controls.Add(Me.txtapmulticastmode)
        Me.panelcontroller.Controls.Add(Me.cboapmulticastmode)
        Me.panelcontroller.Controls.Add(Me.lblmulticastmode)
        Me.panelcontroller.Controls.Add(Me.cbobroadcastforwarding)
        Me.panelcontroller.Controls.Add(Me.lblcontrollerbroadcast)
        Me.panelcontroller.Controls.Add(Me.cboflowcontrolmode)
        Me.panelcontroller.Controls.Add(Me.lblflowcontrolmode)
        Me.panelcontroller.Controls.Add(Me.txtcontrollernmae)
        Me.panelcontroller.Controls.Add(Me.lblcontrollername)
        Me.panelcontroller.Location = New System.Drawing.Point(703, 77)
        Me.panelcontroller.Name = "panelcontroller"
        Me.panelcontroller.Size = New System.Drawing.Size(139, 85)
        Me.panelcontroller.TabIndex = 13
        '
        'butcontrollerapply
        '
        Me.butcontrollerapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butcontrollerapply.Location = New System.Drawing.Point(606, 8)
        Me.butcontrollerapply.Name = "butcontrollerapply"
        Me.butcontrollerapply.Size = New System.Drawing.Size(80, 29)
        Me.butcontrollerapply.TabIndex = 1
        Me.butcontrollerapply.Text = "Apply"
        Me.butcontrollerapply.UseVisualStyleBackColor = True
        '
        'panelinterfaceedit
        '
        Me.panelinterfaceedit.BackColor = System.Drawing.Color.Snow
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditgeninfo)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditintname)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditiname)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditmacadd)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditmacaddr)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditconfiguration)
        Me.panelinterfaceedit.Controls.Add(Me.lblquarantine)
        Me.panelinterfaceedit.Controls.Add(Me.chkquarantine)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditquantinevlanid)
        Me.panelinterfaceedit.Controls.Add(Me.txtquarantinevlanid)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditphyinfo)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditportnum)
        Me.panelinterfaceedit.Controls.Add(Me.txtinteditportnum)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditintadd)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditvlanid)
        Me.panelinterfaceedit.Controls.Add(Me.txtinteditvlanid)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditipadd)
        Me.panelinterfaceedit.Controls.Add(Me.txtinteditipadd)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditnetmask)
        Me.panelinterfaceedit.Controls.Add(Me.txtinteditnetmask)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditgateway)
        Me.panelinterfaceedit.Controls.Add(Me.txtinteditgateway)
        Me.panelinterfaceedit.Controls.Add(Me.lbldhcpinfo)
        Me.panelinterfaceedit.Controls.Add(Me.lblprimarydhcpserver)
        Me.panelinterfaceedit.Controls.Add(Me.txtprimarydhcpserver)
        Me.panelinterfaceedit.Controls.Add(Me.lblsecdhcpserver)
        Me.panelinterfaceedit.Controls.Add(Me.txtsecdhcpserver)
        Me.panelinterfaceedit.Controls.Add(Me.lblacllist)
        Me.panelinterfaceedit.Controls.Add(Me.lblinteditaclname)
        Me.panelinterfaceedit.Controls.Add(Me.cbointeditaclname)
        Me.panelinterfaceedit.Location = New System.Drawing.Point(3, 42)
        Me.panelinterfaceedit.Name = "panelinterfaceedit"
        Me.panelinterfaceedit.Size = New System.Drawing.Size(690, 505)
        Me.panelinterfaceedit.TabIndex = 3
        '
        'lblinteditmacaddr
        '
        Me.lblinteditmacaddr.AutoSize = True
        Me.lblinteditmacaddr.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditmacaddr.Location = New System.Drawing.Point(220, 60)
        Me.lblinteditmacaddr.Name = "lblinteditmacaddr"
        Me.lblinteditmacaddr.Size = New System.Drawing.Size(99, 15)
        Me.lblinteditmacaddr.TabIndex = 4
        Me.lblinteditmacaddr.Text = "00:0b:85:40:c4:a7"
        '
        'lblinteditiname
        '
        Me.lblinteditiname.AutoSize = True
        Me.lblinteditiname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditiname.Location = New System.Drawing.Point(220, 35)
        Me.lblinteditiname.Name = "lblinteditiname"
        Me.lblinteditiname.Size = New System.Drawing.Size(4, 15)
        Me.lblinteditiname.TabIndex = 2
        Me.lblinteditiname.Text = ""
        '
        'txtsecdhcpserver
        '
        Me.txtsecdhcpserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsecdhcpserver.Location = New System.Drawing.Point(220, 414)
        Me.txtsecdhcpserver.Name = "txtsecdhcpserver"
        Me.txtsecdhcpserver.Size = New System.Drawing.Size(150, 22)
        Me.txtsecdhcpserver.TabIndex = 20
        Me.txtsecdhcpserver.Text = "0.0.0.0"
        '
        'txtprimarydhcpserver
        '
        Me.txtprimarydhcpserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtprimarydhcpserver.Location = New System.Drawing.Point(220, 386)
        Me.txtprimarydhcpserver.Name = "txtprimarydhcpserver"
        Me.txtprimarydhcpserver.Size = New System.Drawing.Size(150, 22)
        Me.txtprimarydhcpserver.TabIndex = 19
        Me.txtprimarydhcpserver.Text = "0.0.0.0"
        '
        'cbointeditaclname
        '
        Me.cbointeditaclname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbointeditaclname.FormattingEnabled = True
        Me.cbointeditaclname.Items.AddRange(New Object() {"none"})
        Me.cbointeditaclname.Location = New System.Drawing.Point(220, 469)
        Me.cbointeditaclname.Name = "cbointeditaclname"
        Me.cbointeditaclname.Size = New System.Drawing.Size(150, 23)
        Me.cbointeditaclname.TabIndex = 22
        Me.cbointeditaclname.Text = "none"
        '
        'lblinteditaclname
        '
        Me.lblinteditaclname.AutoSize = True
        Me.lblinteditaclname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditaclname.Location = New System.Drawing.Point(18, 472)
        Me.lblinteditaclname.Name = "lblinteditaclname"
        Me.lblinteditaclname.Size = New System.Drawing.Size(48, 15)
        Me.lblinteditaclname.TabIndex = 21
        Me.lblinteditaclname.Text = "ACL Name"
        '
        'lblsecdhcpserver
        '
        Me.lblsecdhcpserver.AutoSize = True
        Me.lblsecdhcpserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecdhcpserver.Location = New System.Drawing.Point(18, 417)
        Me.lblsecdhcpserver.Name = "lblsecdhcpserver"
        Me.lblsecdhcpserver.Size = New System.Drawing.Size(121, 15)
        Me.lblsecdhcpserver.TabIndex = 18
        Me.lblsecdhcpserver.Text = "Secondary DHCP Server"
        '
        'lblprimarydhcpserver
        '
        Me.lblprimarydhcpserver.AutoSize = True
        Me.lblprimarydhcpserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblprimarydhcpserver.Location = New System.Drawing.Point(18, 389)
        Me.lblprimarydhcpserver.Name = "lblprimarydhcpserver"
        Me.lblprimarydhcpserver.Size = New System.Drawing.Size(110, 15)
        Me.lblprimarydhcpserver.TabIndex = 17
        Me.lblprimarydhcpserver.Text = "Primary DHCP Server"
        '
        'txtinteditgateway
        '
        Me.txtinteditgateway.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinteditgateway.Location = New System.Drawing.Point(220, 331)
        Me.txtinteditgateway.Name = "txtinteditgateway"
        Me.txtinteditgateway.Size = New System.Drawing.Size(150, 22)
        Me.txtinteditgateway.TabIndex = 15
        '
        'txtinteditnetmask
        '
        Me.txtinteditnetmask.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinteditnetmask.Location = New System.Drawing.Point(220, 303)
        Me.txtinteditnetmask.Name = "txtinteditnetmask"
        Me.txtinteditnetmask.Size = New System.Drawing.Size(150, 22)
        Me.txtinteditnetmask.TabIndex = 14
        '
        'txtinteditipadd
        '
        Me.txtinteditipadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinteditipadd.Location = New System.Drawing.Point(220, 275)
        Me.txtinteditipadd.Name = "txtinteditipadd"
        Me.txtinteditipadd.Size = New System.Drawing.Size(150, 22)
        Me.txtinteditipadd.TabIndex = 13
        '
        'txtinteditvlanid
        '
        Me.txtinteditvlanid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinteditvlanid.Location = New System.Drawing.Point(220, 247)
        Me.txtinteditvlanid.Name = "txtinteditvlanid"
        Me.txtinteditvlanid.Size = New System.Drawing.Size(150, 22)
        Me.txtinteditvlanid.TabIndex = 12
        '
        'lblinteditgateway
        '
        Me.lblinteditgateway.AutoSize = True
        Me.lblinteditgateway.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditgateway.Location = New System.Drawing.Point(18, 334)
        Me.lblinteditgateway.Name = "lblinteditgateway"
        Me.lblinteditgateway.Size = New System.Drawing.Size(43, 15)
        Me.lblinteditgateway.TabIndex = 11
        Me.lblinteditgateway.Text = "Gateway"
        '
        'lblinteditnetmask
        '
        Me.lblinteditnetmask.AutoSize = True
        Me.lblinteditnetmask.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditnetmask.Location = New System.Drawing.Point(18, 306)
        Me.lblinteditnetmask.Name = "lblinteditnetmask"
        Me.lblinteditnetmask.Size = New System.Drawing.Size(43, 15)
        Me.lblinteditnetmask.TabIndex = 10
        Me.lblinteditnetmask.Text = "Netmask"
        '
        'lblinteditipadd
        '
        Me.lblinteditipadd.AutoSize = True
        Me.lblinteditipadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditipadd.Location = New System.Drawing.Point(18, 278)
        Me.lblinteditipadd.Name = "lblinteditipadd"
        Me.lblinteditipadd.Size = New System.Drawing.Size(60, 15)
        Me.lblinteditipadd.TabIndex = 9
        Me.lblinteditipadd.Text = "IP Address"
        '
        'lblinteditvlanid
        '
        Me.lblinteditvlanid.AutoSize = True
        Me.lblinteditvlanid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditvlanid.Location = New System.Drawing.Point(18, 250)
        Me.lblinteditvlanid.Name = "lblinteditvlanid"
        Me.lblinteditvlanid.Size = New System.Drawing.Size(88, 15)
        Me.lblinteditvlanid.TabIndex = 8
        Me.lblinteditvlanid.Text = "VLAN Identifier"
        '
        'txtinteditportnum
        '
        Me.txtinteditportnum.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinteditportnum.Location = New System.Drawing.Point(220, 192)
        Me.txtinteditportnum.Name = "txtinteditportnum"
        Me.txtinteditportnum.Size = New System.Drawing.Size(150, 22)
        Me.txtinteditportnum.TabIndex = 7
        Me.txtinteditportnum.Text = "1"
        '
        'lblinteditportnum
        '
        Me.lblinteditportnum.AutoSize = True
        Me.lblinteditportnum.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditportnum.Location = New System.Drawing.Point(18, 195)
        Me.lblinteditportnum.Name = "lblinteditportnum"
        Me.lblinteditportnum.Size = New System.Drawing.Size(65, 15)
        Me.lblinteditportnum.TabIndex = 6
        Me.lblinteditportnum.Text = "Port Number"
        '
        'txtquarantinevlanid
        '
        Me.txtquarantinevlanid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtquarantinevlanid.Location = New System.Drawing.Point(220, 137)
        Me.txtquarantinevlanid.Name = "txtquarantinevlanid"
        Me.txtquarantinevlanid.Size = New System.Drawing.Size(150, 22)
        Me.txtquarantinevlanid.TabIndex = 5
        Me.txtquarantinevlanid.Text = "0"
        '
        'lblinteditquantinevlanid
        '
        Me.lblinteditquantinevlanid.AutoSize = True
        Me.lblinteditquantinevlanid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditquantinevlanid.Location = New System.Drawing.Point(18, 140)
        Me.lblinteditquantinevlanid.Name = "lblinteditquantinevlanid"
        Me.lblinteditquantinevlanid.Size = New System.Drawing.Size(104, 15)
        Me.lblinteditquantinevlanid.TabIndex = 23
        Me.lblinteditquantinevlanid.Text = "Quarantine Vlan Id"
        '
        'chkquarantine
        '
        Me.chkquarantine.AutoSize = True
        Me.chkquarantine.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkquarantine.Location = New System.Drawing.Point(220, 116)
        Me.chkquarantine.Name = "chkquarantine"
        Me.chkquarantine.Size = New System.Drawing.Size(15, 14)
        Me.chkquarantine.TabIndex = 24
        Me.chkquarantine.UseVisualStyleBackColor = True
        '
        'lblquarantine
        '
        Me.lblquarantine.AutoSize = True
        Me.lblquarantine.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblquarantine.Location = New System.Drawing.Point(18, 115)
        Me.lblquarantine.Name = "lblquarantine"
        Me.lblquarantine.Size = New System.Drawing.Size(60, 15)
        Me.lblquarantine.TabIndex = 25
        Me.lblquarantine.Text = "Quarantine"
        '
        'lblinteditmacadd
        '
        Me.lblinteditmacadd.AutoSize = True
        Me.lblinteditmacadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditmacadd.Location = New System.Drawing.Point(18, 60)
        Me.lblinteditmacadd.Name = "lblinteditmacadd"
        Me.lblinteditmacadd.Size = New System.Drawing.Size(65, 15)
        Me.lblinteditmacadd.TabIndex = 3
        Me.lblinteditmacadd.Text = "MAC Address"
        '
        'lblinteditintname
        '
        Me.lblinteditintname.AutoSize = True
        Me.lblinteditintname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditintname.Location = New System.Drawing.Point(18, 35)
        Me.lblinteditintname.Name = "lblinteditintname"
        Me.lblinteditintname.Size = New System.Drawing.Size(82, 15)
        Me.lblinteditintname.TabIndex = 1
        Me.lblinteditintname.Text = "Interface Name"
        '
        'lblacllist
        '
        Me.lblacllist.AutoSize = True
        Me.lblacllist.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblacllist.Location = New System.Drawing.Point(18, 447)
        Me.lblacllist.Name = "lblacllist"
        Me.lblacllist.Size = New System.Drawing.Size(121, 15)
        Me.lblacllist.TabIndex = 26
        Me.lblacllist.Text = "Access Control List"
        '
        'lbldhcpinfo
        '
        Me.lbldhcpinfo.AutoSize = True
        Me.lbldhcpinfo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldhcpinfo.Location = New System.Drawing.Point(18, 364)
        Me.lbldhcpinfo.Name = "lbldhcpinfo"
        Me.lbldhcpinfo.Size = New System.Drawing.Size(102, 15)
        Me.lbldhcpinfo.TabIndex = 16
        Me.lbldhcpinfo.Text = "DHCP Information"
        '
        'lblinteditintadd
        '
        Me.lblinteditintadd.AutoSize = True
        Me.lblinteditintadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditintadd.Location = New System.Drawing.Point(18, 225)
        Me.lblinteditintadd.Name = "lblinteditintadd"
        Me.lblinteditintadd.Size = New System.Drawing.Size(108, 15)
        Me.lblinteditintadd.TabIndex = 27
        Me.lblinteditintadd.Text = "Interface Address"
        '
        'lblinteditphyinfo
        '
        Me.lblinteditphyinfo.AutoSize = True
        Me.lblinteditphyinfo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditphyinfo.Location = New System.Drawing.Point(18, 170)
        Me.lblinteditphyinfo.Name = "lblinteditphyinfo"
        Me.lblinteditphyinfo.Size = New System.Drawing.Size(127, 15)
        Me.lblinteditphyinfo.TabIndex = 28
        Me.lblinteditphyinfo.Text = "Physical Information"
        '
        'lblinteditconfiguration
        '
        Me.lblinteditconfiguration.AutoSize = True
        Me.lblinteditconfiguration.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditconfiguration.Location = New System.Drawing.Point(18, 90)
        Me.lblinteditconfiguration.Name = "lblinteditconfiguration"
        Me.lblinteditconfiguration.Size = New System.Drawing.Size(84, 15)
        Me.lblinteditconfiguration.TabIndex = 29
        Me.lblinteditconfiguration.Text = "Configuration"
        '
        'lblinteditgeninfo
        '
        Me.lblinteditgeninfo.AutoSize = True
        Me.lblinteditgeninfo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinteditgeninfo.Location = New System.Drawing.Point(18, 10)
        Me.lblinteditgeninfo.Name = "lblinteditgeninfo"
        Me.lblinteditgeninfo.Size = New System.Drawing.Size(121, 15)
        Me.lblinteditgeninfo.TabIndex = 0
        Me.lblinteditgeninfo.Text = "General Information"
        '
        'ButcontrollerBack
        '
        Me.ButcontrollerBack.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButcontrollerBack.Location = New System.Drawing.Point(520, 8)
        Me.ButcontrollerBack.Name = "ButcontrollerBack"
        Me.ButcontrollerBack.Size = New System.Drawing.Size(80, 29)
        Me.ButcontrollerBack.TabIndex = 2
        Me.ButcontrollerBack.Text = "Back"
        Me.ButcontrollerBack.UseVisualStyleBackColor = True
        '
        'dgcontrollerinterface
        '
        Me.dgcontrollerinterface.AllowUserToAddRows = False
        Me.dgcontrollerinterface.AllowUserToDeleteRows = False
        Me.dgcontrollerinterface.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgcontrollerinterface.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgcontrollerinterface.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.dgcontrollerinterface.Location = New System.Drawing.Point(14, 45)
        Me.dgcontrollerinterface.MultiSelect = False
        Me.dgcontrollerinterface.Name = "dgcontrollerinterface"
        Me.dgcontrollerinterface.ReadOnly = True
        Me.dgcontrollerinterface.RowHeadersVisible = False
        Me.dgcontrollerinterface.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgcontrollerinterface.Size = New System.Drawing.Size(600, 150)
        Me.dgcontrollerinterface.TabIndex = 4
        '
        'Column1
        '
        Me.Column1.HeaderText = "Interface Name"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 150
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "VLAN Identifier"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 110
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "IP Address"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 130
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Interface Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 110
        '
        'lblcontrollergeneral
        '
        Me.lblcontrollergeneral.AutoSize = True
        Me.lblcontrollergeneral.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcontrollergeneral.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblcontrollergeneral.Location = New System.Drawing.Point(11, 11)
        Me.lblcontrollergeneral.Name = "lblcontrollergeneral"
        Me.lblcontrollergeneral.Size = New System.Drawing.Size(62, 19)
        Me.lblcontrollergeneral.TabIndex = 5
        Me.lblcontrollergeneral.Text = "General"
        '
        'txtwebauthproxyredport
        '
        Me.txtwebauthproxyredport.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtwebauthproxyredport.Location = New System.Drawing.Point(260, 495)
        Me.txtwebauthproxyredport.Name = "txtwebauthproxyredport"
        Me.txtwebauthproxyredport.Size = New System.Drawing.Size(180, 22)
        Me.txtwebauthproxyredport.TabIndex = 35
        Me.txtwebauthproxyredport.Text = "0"
        '
        'lblinttempalarm1
        '
        Me.lblinttempalarm1.AutoSize = True
        Me.lblinttempalarm1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinttempalarm1.Location = New System.Drawing.Point(260, 434)
        Me.lblinttempalarm1.Name = "lblinttempalarm1"
        Me.lblinttempalarm1.Size = New System.Drawing.Size(54, 15)
        Me.lblinttempalarm1.TabIndex = 31
        Me.lblinttempalarm1.Text = "0 to 65 C"
        '
        'lblcommercial
        '
        Me.lblcommercial.AutoSize = True
        Me.lblcommercial.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommercial.Location = New System.Drawing.Point(260, 402)
        Me.lblcommercial.Name = "lblcommercial"
        Me.lblcommercial.Size = New System.Drawing.Size(127, 15)
        Me.lblcommercial.TabIndex = 29
        Me.lblcommercial.Text = "Commercial (0 to 40 C)"
        '
        'txtarptimeout
        '
        Me.txtarptimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtarptimeout.Location = New System.Drawing.Point(260, 335)
        Me.txtarptimeout.Name = "txtarptimeout"
        Me.txtarptimeout.Size = New System.Drawing.Size(180, 22)
        Me.txtarptimeout.TabIndex = 25
        Me.txtarptimeout.Text = "300"
        '
        'txtuseridletimeout
        '
        Me.txtuseridletimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuseridletimeout.Location = New System.Drawing.Point(260, 303)
        Me.txtuseridletimeout.Name = "txtuseridletimeout"
        Me.txtuseridletimeout.Size = New System.Drawing.Size(180, 22)
        Me.txtuseridletimeout.TabIndex = 23
        Me.txtuseridletimeout.Text = "300"
        '
        'txtrfgroupname
        '
        Me.txtrfgroupname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtrfgroupname.Location = New System.Drawing.Point(260, 271)
        Me.txtrfgroupname.Name = "txtrfgroupname"
        Me.txtrfgroupname.Size = New System.Drawing.Size(180, 22)
        Me.txtrfgroupname.TabIndex = 21
        Me.txtrfgroupname.Text = "mygrp"
        '
        'txtdefmobdomname
        '
        Me.txtdefmobdomname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdefmobdomname.Location = New System.Drawing.Point(260, 239)
        Me.txtdefmobdomname.Name = "txtdefmobdomname"
        Me.txtdefmobdomname.Size = New System.Drawing.Size(180, 22)
        Me.txtdefmobdomname.TabIndex = 19
        Me.txtdefmobdomname.Text = "mygrp"
        '
        'lblwebauthproxyredport
        '
        Me.lblwebauthproxyredport.AutoSize = True
        Me.lblwebauthproxyredport.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebauthproxyredport.Location = New System.Drawing.Point(18, 498)
        Me.lblwebauthproxyredport.Name = "lblwebauthproxyredport"
        Me.lblwebauthproxyredport.Size = New System.Drawing.Size(172, 15)
        Me.lblwebauthproxyredport.TabIndex = 34
        Me.lblwebauthproxyredport.Text = "WebAuth Proxy Redirection Port"
        '
        'lblwebauthproxyredmode
        '
        Me.lblwebauthproxyredmode.AutoSize = True
        Me.lblwebauthproxyredmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebauthproxyredmode.Location = New System.Drawing.Point(18, 466)
        Me.lblwebauthproxyredmode.Name = "lblwebauthproxyredmode"
        Me.lblwebauthproxyredmode.Size = New System.Drawing.Size(172, 15)
        Me.lblwebauthproxyredmode.TabIndex = 32
        Me.lblwebauthproxyredmode.Text = "WebAuth Proxy Redirection Mode"
        '
        'lblinttempalarm
        '
        Me.lblinttempalarm.AutoSize = True
        Me.lblinttempalarm.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinttempalarm.Location = New System.Drawing.Point(18, 434)
        Me.lblinttempalarm.Name = "lblinttempalarm"
        Me.lblinttempalarm.Size = New System.Drawing.Size(149, 15)
        Me.lblinttempalarm.TabIndex = 30
        Me.lblinttempalarm.Text = "Internal Temp Alarm Limits"
        '
        'lblopenv
        '
        Me.lblopenv.AutoSize = True
        Me.lblopenv.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblopenv.Location = New System.Drawing.Point(18, 402)
        Me.lblopenv.Name = "lblopenv"
        Me.lblopenv.Size = New System.Drawing.Size(121, 15)
        Me.lblopenv.TabIndex = 28
        Me.lblopenv.Text = "Operating Environment"
        '
        'lblwebradiusauthentication
        '
        Me.lblwebradiusauthentication.AutoSize = True
        Me.lblwebradiusauthentication.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebradiusauthentication.Location = New System.Drawing.Point(18, 370)
        Me.lblwebradiusauthentication.Name = "lblwebradiusauthentication"
        Me.lblwebradiusauthentication.Size = New System.Drawing.Size(144, 15)
        Me.lblwebradiusauthentication.TabIndex = 26
        Me.lblwebradiusauthentication.Text = "Web Radius Authentication"
        '
        'lblarptimeout
        '
        Me.lblarptimeout.AutoSize = True
        Me.lblarptimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblarptimeout.Location = New System.Drawing.Point(18, 338)
        Me.lblarptimeout.Name = "lblarptimeout"
        Me.lblarptimeout.Size = New System.Drawing.Size(121, 15)
        Me.lblarptimeout.TabIndex = 24
        Me.lblarptimeout.Text = "ARP Timeout (seconds)"
        '
        'lbluserideltimeout
        '
        Me.lbluserideltimeout.AutoSize = True
        Me.lbluserideltimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbluserideltimeout.Location = New System.Drawing.Point(18, 306)
        Me.lbluserideltimeout.Name = "lbluserideltimeout"
        Me.lbluserideltimeout.Size = New System.Drawing.Size(155, 15)
        Me.lbluserideltimeout.TabIndex = 22
        Me.lbluserideltimeout.Text = "User Idle Timeout (seconds)"
        '
        'lblrfgroupname
        '
        Me.lblrfgroupname.AutoSize = True
        Me.lblrfgroupname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblrfgroupname.Location = New System.Drawing.Point(18, 274)
        Me.lblrfgroupname.Name = "lblrfgroupname"
        Me.lblrfgroupname.Size = New System.Drawing.Size(88, 15)
        Me.lblrfgroupname.TabIndex = 20
        Me.lblrfgroupname.Text = "RF-Network Name"
        '
        'lbldefmobilitydomname
        '
        Me.lbldefmobilitydomname.AutoSize = True
        Me.lbldefmobilitydomname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldefmobilitydomname.Location = New System.Drawing.Point(18, 242)
        Me.lbldefmobilitydomname.Name = "lbldefmobilitydomname"
        Me.lbldefmobilitydomname.Size = New System.Drawing.Size(160, 15)
        Me.lbldefmobilitydomname.TabIndex = 18
        Me.lbldefmobilitydomname.Text = "Default Mobility Domain Name"
        '
        'lblfastssidchange
        '
        Me.lblfastssidchange.AutoSize = True
        Me.lblfastssidchange.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfastssidchange.Location = New System.Drawing.Point(18, 210)
        Me.lblfastssidchange.Name = "lblfastssidchange"
        Me.lblfastssidchange.Size = New System.Drawing.Size(93, 15)
        Me.lblfastssidchange.TabIndex = 16
        Me.lblfastssidchange.Text = "Fast SSID change"
        '
        'cbowebauthproxyredmode
        '
        Me.cbowebauthproxyredmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbowebauthproxyredmode.FormattingEnabled = True
        Me.cbowebauthproxyredmode.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.cbowebauthproxyredmode.Location = New System.Drawing.Point(260, 463)
        Me.cbowebauthproxyredmode.Name = "cbowebauthproxyredmode"
        Me.cbowebauthproxyredmode.Size = New System.Drawing.Size(180, 23)
        Me.cbowebauthproxyredmode.TabIndex = 33
        Me.cbowebauthproxyredmode.Text = "Disabled"
        '
        'cbowebradiusauth
        '
        Me.cbowebradiusauth.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbowebradiusauth.FormattingEnabled = True
        Me.cbowebradiusauth.Items.AddRange(New Object() {"PAP", "CHAP", "MD5-CHAP"})
        Me.cbowebradiusauth.Location = New System.Drawing.Point(260, 367)
        Me.cbowebradiusauth.Name = "cbowebradiusauth"
        Me.cbowebradiusauth.Size = New System.Drawing.Size(180, 23)
        Me.cbowebradiusauth.TabIndex = 27
        Me.cbowebradiusauth.Text = "PAP"
        '
        'cbofastssidchange
        '
        Me.cbofastssidchange.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbofastssidchange.FormattingEnabled = True
        Me.cbofastssidchange.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.cbofastssidchange.Location = New System.Drawing.Point(260, 207)
        Me.cbofastssidchange.Name = "cbofastssidchange"
        Me.cbofastssidchange.Size = New System.Drawing.Size(180, 23)
        Me.cbofastssidchange.TabIndex = 17
        Me.cbofastssidchange.Text = "Disabled"
        '
        'cboapfallback
        '
        Me.cboapfallback.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboapfallback.FormattingEnabled = True
        Me.cboapfallback.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.cboapfallback.Location = New System.Drawing.Point(260, 175)
        Me.cboapfallback.Name = "cboapfallback"
        Me.cboapfallback.Size = New System.Drawing.Size(180, 23)
        Me.cboapfallback.TabIndex = 15
        Me.cboapfallback.Text = "Enabled"
        '
        'lblapfallback
        '
        Me.lblapfallback.AutoSize = True
        Me.lblapfallback.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblapfallback.Location = New System.Drawing.Point(18, 178)
        Me.lblapfallback.Name = "lblapfallback"
        Me.lblapfallback.Size = New System.Drawing.Size(65, 15)
        Me.lblapfallback.TabIndex = 14
        Me.lblapfallback.Text = "AP Fallback"
        '
        'lblapmulticastgroupadd
        '
        Me.lblapmulticastgroupadd.AutoSize = True
        Me.lblapmulticastgroupadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblapmulticastgroupadd.Location = New System.Drawing.Point(450, 146)
        Me.lblapmulticastgroupadd.Name = "lblapmulticastgroupadd"
        Me.lblapmulticastgroupadd.Size = New System.Drawing.Size(132, 15)
        Me.lblapmulticastgroupadd.TabIndex = 40
        Me.lblapmulticastgroupadd.Text = "Multicast Group Address"
        '
        'txtapmulticastmode
        '
        Me.txtapmulticastmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtapmulticastmode.Location = New System.Drawing.Point(600, 143)
        Me.txtapmulticastmode.Name = "txtapmulticastmode"
        Me.txtapmulticastmode.Size = New System.Drawing.Size(100, 22)
        Me.txtapmulticastmode.TabIndex = 41
        Me.txtapmulticastmode.Text = "0.0.0.0"
        '
        'cboapmulticastmode
        '
        Me.cboapmulticastmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboapmulticastmode.FormattingEnabled = True
        Me.cboapmulticastmode.Items.AddRange(New Object() {"Unicast", "Multicast"})
        Me.cboapmulticastmode.Location = New System.Drawing.Point(260, 143)
        Me.cboapmulticastmode.Name = "cboapmulticastmode"
        Me.cboapmulticastmode.Size = New System.Drawing.Size(180, 23)
        Me.cboapmulticastmode.TabIndex = 13
        Me.cboapmulticastmode.Text = "Unicast"
        '
        'lblmulticastmode
        '
        Me.lblmulticastmode.AutoSize = True
        Me.lblmulticastmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmulticastmode.Location = New System.Drawing.Point(18, 146)
        Me.lblmulticastmode.Name = "lblmulticastmode"
        Me.lblmulticastmode.Size = New System.Drawing.Size(99, 15)
        Me.lblmulticastmode.TabIndex = 12
        Me.lblmulticastmode.Text = "AP Multicast Mode"
        '
        'cbobroadcastforwarding
        '
        Me.cbobroadcastforwarding.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbobroadcastforwarding.FormattingEnabled = True
        Me.cbobroadcastforwarding.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.cbobroadcastforwarding.Location = New System.Drawing.Point(260, 111)
        Me.cbobroadcastforwarding.Name = "cbobroadcastforwarding"
        Me.cbobroadcastforwarding.Size = New System.Drawing.Size(180, 23)
        Me.cbobroadcastforwarding.TabIndex = 11
        Me.cbobroadcastforwarding.Text = "Disabled"
        '
        'lblcontrollerbroadcast
        '
        Me.lblcontrollerbroadcast.AutoSize = True
        Me.lblcontrollerbroadcast.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcontrollerbroadcast.Location = New System.Drawing.Point(18, 114)
        Me.lblcontrollerbroadcast.Name = "lblcontrollerbroadcast"
        Me.lblcontrollerbroadcast.Size = New System.Drawing.Size(116, 15)
        Me.lblcontrollerbroadcast.TabIndex = 10
        Me.lblcontrollerbroadcast.Text = "Broadcast Forwarding"
        '
        'cboflowcontrolmode
        '
        Me.cboflowcontrolmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboflowcontrolmode.FormattingEnabled = True
        Me.cboflowcontrolmode.Items.AddRange(New Object() {"Disabled", "Enabled"})
        Me.cboflowcontrolmode.Location = New System.Drawing.Point(260, 79)
        Me.cboflowcontrolmode.Name = "cboflowcontrolmode"
        Me.cboflowcontrolmode.Size = New System.Drawing.Size(180, 23)
        Me.cboflowcontrolmode.TabIndex = 9
        Me.cboflowcontrolmode.Text = "Disabled"
        '
        'lblflowcontrolmode
        '
        Me.lblflowcontrolmode.AutoSize = True
        Me.lblflowcontrolmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblflowcontrolmode.Location = New System.Drawing.Point(18, 82)
        Me.lblflowcontrolmode.Name = "lblflowcontrolmode"
        Me.lblflowcontrolmode.Size = New System.Drawing.Size(138, 15)
        Me.lblflowcontrolmode.TabIndex = 8
        Me.lblflowcontrolmode.Text = "802.3x Flow Control Mode"
        '
        'txtcontrollernmae
        '
        Me.txtcontrollernmae.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcontrollernmae.Location = New System.Drawing.Point(260, 47)
        Me.txtcontrollernmae.Name = "txtcontrollernmae"
        Me.txtcontrollernmae.Size = New System.Drawing.Size(180, 22)
        Me.txtcontrollernmae.TabIndex = 7
        Me.txtcontrollernmae.Text = "Cisco_37"
        '
        'lblcontrollername
        '
        Me.lblcontrollername.AutoSize = True
        Me.lblcontrollername.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcontrollername.Location = New System.Drawing.Point(18, 50)
        Me.lblcontrollername.Name = "lblcontrollername"
        Me.lblcontrollername.Size = New System.Drawing.Size(26, 15)
        Me.lblcontrollername.TabIndex = 6
        Me.lblcontrollername.Text = "Name"
    End Sub

End Class
