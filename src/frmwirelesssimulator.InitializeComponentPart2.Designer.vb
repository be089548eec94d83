Partial Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmwirelesssimulator))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.butwireless.UseVisualStyleBackColor = True
        Me.butcontroller.FlatAppearance.BorderSize = 0
        Me.butcontroller.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butcontroller.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butcontroller.Location = New System.Drawing.Point(150, 32)
        Me.butcontroller.Name = "butcontroller"
        Me.butcontroller.Size = New System.Drawing.Size(75, 27)
        Me.butcontroller.TabIndex = 3
        Me.butcontroller.Text = "Controller"
        Me.butcontroller.UseVisualStyleBackColor = True
        Me.butwlans.FlatAppearance.BorderSize = 0
        Me.butwlans.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butwlans.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butwlans.Location = New System.Drawing.Point(80, 32)
        Me.butwlans.Name = "butwlans"
        Me.butwlans.Size = New System.Drawing.Size(64, 27)
        Me.butwlans.TabIndex = 3
        Me.butwlans.Text = "WLANs"
        Me.butwlans.UseVisualStyleBackColor = True
        Me.butmonitor.FlatAppearance.BorderSize = 0
        Me.butmonitor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.butmonitor.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butmonitor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.butmonitor.Location = New System.Drawing.Point(8, 32)
        Me.butmonitor.Name = "butmonitor"
        Me.butmonitor.Size = New System.Drawing.Size(66, 27)
        Me.butmonitor.TabIndex = 0
        Me.butmonitor.Text = "Monitor"
        Me.butmonitor.UseVisualStyleBackColor = True
        Me.piclogo.BackColor = System.Drawing.SystemColors.Window
        Me.piclogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblmain.SetColumnSpan(Me.piclogo, 2)
        Me.piclogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.piclogo.Image = CType(resources.GetObject("piclogo.Image"), System.Drawing.Image)
        Me.piclogo.Location = New System.Drawing.Point(3, 3)
        Me.piclogo.Name = "piclogo"
        Me.piclogo.Size = New System.Drawing.Size(892, 104)
        Me.piclogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.piclogo.TabIndex = 1
        Me.piclogo.TabStop = False
        Me.panelnav5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelnav5.Controls.Add(Me.panelmonitormain)
        Me.panelnav5.Controls.Add(Me.panelwlannew)
        Me.panelnav5.Controls.Add(Me.panelwireless)
        Me.panelnav5.Controls.Add(Me.panelappolicies)
        Me.panelnav5.Controls.Add(Me.paneleapgeneral)
        Me.panelnav5.Controls.Add(Me.panellocaleap)
        Me.panelnav5.Controls.Add(Me.panelpriorityorder)
        Me.panelnav5.Controls.Add(Me.panelmediastream)
        Me.panelnav5.Controls.Add(Me.panelsnmpsyssummary)
        Me.panelnav5.Controls.Add(Me.panelsyslog)
        Me.panelnav5.Controls.Add(Me.panelmgmtserialport)
        Me.panelnav5.Controls.Add(Me.panelcommsettime)
        Me.panelnav5.Controls.Add(Me.panelmanagment)
        Me.panelnav5.Controls.Add(Me.panelcommands)
        Me.panelnav5.Controls.Add(Me.panelmonitor)
        Me.panelnav5.Controls.Add(Me.panelsecuritymacfilter)
        Me.panelnav5.Controls.Add(Me.paneltacacs)
        Me.panelnav5.Controls.Add(Me.panelwebauth)
        Me.panelnav5.Controls.Add(Me.panelradius)
        Me.panelnav5.Controls.Add(Me.panellocalnetusers)
        Me.panelnav5.Controls.Add(Me.panelcontroller)
        Me.panelnav5.Controls.Add(Me.tblwlans)
        Me.panelnav5.Controls.Add(Me.panelqosprofiles)
        Me.panelnav5.Controls.Add(Me.panelsecurity)
        Me.panelnav5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelnav5.Location = New System.Drawing.Point(167, 213)
        Me.panelnav5.Name = "panelnav5"
        Me.panelnav5.Size = New System.Drawing.Size(728, 398)
        Me.panelnav5.TabIndex = 9
        Me.panelmonitormain.AutoScroll = True
        Me.panelmonitormain.Controls.Add(Me.tblcontent)
        Me.panelmonitormain.Location = New System.Drawing.Point(18, 13)
        Me.panelmonitormain.Name = "panelmonitormain"
        Me.panelmonitormain.Size = New System.Drawing.Size(118, 83)
        Me.panelmonitormain.TabIndex = 72
        Me.tblcontent.ColumnCount = 1
        Me.tblcontent.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblcontent.Controls.Add(Me.panelnav4, 0, 1)
        Me.tblcontent.Controls.Add(Me.piccontroller, 0, 0)
        Me.tblcontent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblcontent.Location = New System.Drawing.Point(0, 0)
        Me.tblcontent.Name = "tblcontent"
        Me.tblcontent.RowCount = 2
        Me.tblcontent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblcontent.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblcontent.Size = New System.Drawing.Size(118, 83)
        Me.tblcontent.TabIndex = 44
        Me.panelnav4.AutoScroll = True
        Me.panelnav4.BackColor = System.Drawing.SystemColors.Window
        Me.panelnav4.Controls.Add(Me.Label1)
        Me.panelnav4.Controls.Add(Me.Label3)
        Me.panelnav4.Controls.Add(Me.lblcontrollersummary)
        Me.panelnav4.Controls.Add(Me.TextBox6)
        Me.panelnav4.Controls.Add(Me.TextBox5)
        Me.panelnav4.Controls.Add(Me.TextBox4)
        Me.panelnav4.Controls.Add(Me.TextBox3)
        Me.panelnav4.Controls.Add(Me.TextBox2)
        Me.panelnav4.Controls.Add(Me.Label7)
        Me.panelnav4.Controls.Add(Me.Label6)
        Me.panelnav4.Controls.Add(Me.Label5)
        Me.panelnav4.Controls.Add(Me.Label4)
        Me.panelnav4.Controls.Add(Me.Label26)
        Me.panelnav4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelnav4.Location = New System.Drawing.Point(3, 103)
        Me.panelnav4.Name = "panelnav4"
        Me.panelnav4.Size = New System.Drawing.Size(112, 1)
        Me.panelnav4.TabIndex = 6
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label1.Location = New System.Drawing.Point(335, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 16)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Rogue Summary"
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label3.Location = New System.Drawing.Point(25, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 16)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Controller Summary"
        Me.lblcontrollersummary.AutoSize = True
        Me.lblcontrollersummary.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcontrollersummary.Location = New System.Drawing.Point(25, 49)
        Me.lblcontrollersummary.Name = "lblcontrollersummary"
        Me.lblcontrollersummary.Size = New System.Drawing.Size(42, 15)
        Me.lblcontrollersummary.TabIndex = 16
        Me.lblcontrollersummary.Text = "Label2"
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(341, 285)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(183, 61)
        Me.TextBox6.TabIndex = 15
        Me.TextBox6.Text = "Current Clients                     0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Excluded Clients                   0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Disabled Clients                    0 "
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(338, 219)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(378, 25)
        Me.TextBox5.TabIndex = 14
        Me.TextBox5.Text = "Temperature sensor alarm condition is over. Current temperature is 36"
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(338, 155)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(305, 25)
        Me.TextBox4.TabIndex = 13
        Me.TextBox4.Text = "Profile Name                # of Clients"
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(338, 49)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(305, 72)
        Me.TextBox3.TabIndex = 12
        Me.TextBox3.Text = "Active Rogue APs                     0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Active Rogue Clients                0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Adhoc Rogues                           0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rogues on wired Network        0"
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(341, 379)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(141, 53)
        Me.TextBox2.TabIndex = 11
        Me.TextBox2.Text = "802.11a/n Radios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "802.11 b/g/n Radios" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All APs"
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label7.Location = New System.Drawing.Point(338, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Most Recent Traps"
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label6.Location = New System.Drawing.Point(335, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Top WLANs"
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label5.Location = New System.Drawing.Point(338, 257)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Client Summary"
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label4.Location = New System.Drawing.Point(338, 349)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(166, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Access Point Summary"
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Window
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label26.Location = New System.Drawing.Point(18017, 13579)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(122, 16)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "Rogue Summary"
        Me.piccontroller.BackColor = System.Drawing.SystemColors.Window
        Me.piccontroller.Dock = System.Windows.Forms.DockStyle.Fill
        Me.piccontroller.Image = CType(resources.GetObject("piccontroller.Image"), System.Drawing.Image)
        Me.piccontroller.Location = New System.Drawing.Point(3, 3)
        Me.piccontroller.Name = "piccontroller"
        Me.piccontroller.Size = New System.Drawing.Size(112, 94)
        Me.piccontroller.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.piccontroller.TabIndex = 1
        Me.piccontroller.TabStop = False
        Me.panelwireless.AutoScroll = True
        Me.panelwireless.Controls.Add(Me.lblwirelessglobalassignment)
        Me.panelwireless.Controls.Add(Me.lblwirelessgn)
        Me.panelwireless.Controls.Add(Me.lblwirelessan)
        Me.panelwireless.Controls.Add(Me.txtwirelesstimers)
        Me.panelwireless.Controls.Add(Me.lblwirelessentries)
        Me.panelwireless.Controls.Add(Me.dgwirelssallaps)
        Me.panelwireless.Controls.Add(Me.lblwirelessnumofaps)
        Me.panelwireless.Controls.Add(Me.lblwirelessclearfilter)
        Me.panelwireless.Controls.Add(Me.lblwirelesschangefilter)
        Me.panelwireless.Controls.Add(Me.lblwirelesscurfilter)
        Me.panelwireless.Controls.Add(Me.lblwirelessallaps)
        Me.panelwireless.Location = New System.Drawing.Point(7, 164)
        Me.panelwireless.Name = "panelwireless"
        Me.panelwireless.Size = New System.Drawing.Size(108, 76)
        Me.panelwireless.TabIndex = 71
        Me.lblwirelessglobalassignment.AutoSize = True
        Me.lblwirelessglobalassignment.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwirelessglobalassignment.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblwirelessglobalassignment.Location = New System.Drawing.Point(8, 299)
        Me.lblwirelessglobalassignment.Name = "lblwirelessglobalassignment"
        Me.lblwirelessglobalassignment.Size = New System.Drawing.Size(104, 15)
        Me.lblwirelessglobalassignment.TabIndex = 14
        Me.lblwirelessglobalassignment.Text = "* global Assignment"
        Me.lblwirelessgn.AutoSize = True
        Me.lblwirelessgn.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwirelessgn.Location = New System.Drawing.Point(8, 255)
        Me.lblwirelessgn.Name = "lblwirelessgn"
        Me.lblwirelessgn.Size = New System.Drawing.Size(871, 30)
        Me.lblwirelessgn.TabIndex = 13
        Me.lblwirelessgn.Text = resources.GetString("lblwirelessgn.Text")
        Me.lblwirelessan.AutoSize = True
        Me.lblwirelessan.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwirelessan.Location = New System.Drawing.Point(8, 216)
        Me.lblwirelessan.Name = "lblwirelessan"
        Me.lblwirelessan.Size = New System.Drawing.Size(1027, 30)
        Me.lblwirelessan.TabIndex = 12
        Me.lblwirelessan.Text = resources.GetString("lblwirelessan.Text")
        Me.txtwirelesstimers.Location = New System.Drawing.Point(173, 38)
        Me.txtwirelesstimers.Name = "txtwirelesstimers"
        Me.txtwirelesstimers.Size = New System.Drawing.Size(67, 20)
        Me.txtwirelesstimers.TabIndex = 9
        Me.lblwirelessentries.AutoSize = True
        Me.lblwirelessentries.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwirelessentries.Location = New System.Drawing.Point(638, 12)
        Me.lblwirelessentries.Name = "lblwirelessentries"
        Me.lblwirelessentries.Size = New System.Drawing.Size(86, 15)
        Me.lblwirelessentries.TabIndex = 8
        Me.lblwirelessentries.Text = "Entries  0 - of 0"
        Me.dgwirelssallaps.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgwirelssallaps.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgwirelssallaps.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwirelssallaps.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgwirelssallaps.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgwirelssallaps.Location = New System.Drawing.Point(11, 116)
        Me.dgwirelssallaps.Name = "dgwirelssallaps"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgwirelssallaps.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgwirelssallaps.Size = New System.Drawing.Size(835, 82)
        Me.dgwirelssallaps.TabIndex = 7
        Me.DataGridViewTextBoxColumn4.HeaderText = "AP name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        Me.DataGridViewTextBoxColumn5.HeaderText = "AP Model"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 50
        Me.DataGridViewTextBoxColumn6.HeaderText = "AP MAC"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        Me.DataGridViewTextBoxColumn7.HeaderText = "AP up Time"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 75
        Me.DataGridViewTextBoxColumn8.HeaderText = "Admin Status"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 75
        Me.DataGridViewTextBoxColumn9.HeaderText = "Operaional status"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 75
        Me.DataGridViewTextBoxColumn10.HeaderText = "Port AP Mode"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 50
        Me.Column8.HeaderText = "Certificate Type"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 75
        Me.Column9.HeaderText = "Office Extend AP"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 65
        Me.Column10.HeaderText = "Primary SW version"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 75
        Me.Column11.HeaderText = "Backup SW version"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 75
        Me.Column12.HeaderText = "AP Sub Mode"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 75
        Me.lblwirelessnumofaps.AutoSize = True
        Me.lblwirelessnumofaps.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwirelessnumofaps.Location = New System.Drawing.Point(15, 87)
        Me.lblwirelessnumofaps.Name = "lblwirelessnumofaps"
        Me.lblwirelessnumofaps.Size = New System.Drawing.Size(124, 15)
        Me.lblwirelessnumofaps.TabIndex = 5
        Me.lblwirelessnumofaps.Text = "Number of APs          0"
        Me.lblwirelessclearfilter.AutoSize = True
        Me.lblwirelessclearfilter.Location = New System.Drawing.Point(445, 18)
        Me.lblwirelessclearfilter.Name = "lblwirelessclearfilter"
        Me.lblwirelessclearfilter.Size = New System.Drawing.Size(62, 13)
        Me.lblwirelessclearfilter.TabIndex = 4
        Me.lblwirelessclearfilter.TabStop = True
        Me.lblwirelessclearfilter.Text = "[Clear Filter]"
        Me.lblwirelesschangefilter.AutoSize = True
        Me.lblwirelesschangefilter.Location = New System.Drawing.Point(355, 18)
        Me.lblwirelesschangefilter.Name = "lblwirelesschangefilter"
        Me.lblwirelesschangefilter.Size = New System.Drawing.Size(75, 13)
        Me.lblwirelesschangefilter.TabIndex = 3
        Me.lblwirelesschangefilter.TabStop = True
        Me.lblwirelesschangefilter.Text = "[Change Filter]"
        Me.lblwirelesscurfilter.AutoSize = True
        Me.lblwirelesscurfilter.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwirelesscurfilter.Location = New System.Drawing.Point(15, 54)
        Me.lblwirelesscurfilter.Name = "lblwirelesscurfilter"
        Me.lblwirelesscurfilter.Size = New System.Drawing.Size(148, 15)
        Me.lblwirelesscurfilter.TabIndex = 1
        Me.lblwirelesscurfilter.Text = "Current Filter              None"
        Me.lblwirelessallaps.AutoSize = True
        Me.lblwirelessallaps.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwirelessallaps.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblwirelessallaps.Location = New System.Drawing.Point(14, 12)
        Me.lblwirelessallaps.Name = "lblwirelessallaps"
        Me.lblwirelessallaps.Size = New System.Drawing.Size(55, 19)
        Me.lblwirelessallaps.TabIndex = 0
        Me.lblwirelessallaps.Text = "All APs"
        Me.panelappolicies.Controls.Add(Me.lblappolicies12)
        Me.panelappolicies.Controls.Add(Me.lblappolicies11)
        Me.panelappolicies.Controls.Add(Me.butappolicysearch)
        Me.panelappolicies.Controls.Add(Me.txtappolicy1)
        Me.panelappolicies.Controls.Add(Me.lblappolicies10)
        Me.panelappolicies.Controls.Add(Me.lblappolicies9)
        Me.panelappolicies.Controls.Add(Me.lblappolicies8)
        Me.panelappolicies.Controls.Add(Me.chkappolicies5)
        Me.panelappolicies.Controls.Add(Me.chkappolicies4)
        Me.panelappolicies.Controls.Add(Me.chkappolicies3)
        Me.panelappolicies.Controls.Add(Me.chkappolicies2)
        Me.panelappolicies.Controls.Add(Me.chkappolicies1)
        Me.panelappolicies.Controls.Add(Me.lblappolicies7)
        Me.panelappolicies.Controls.Add(Me.lblappolicies6)
        Me.panelappolicies.Controls.Add(Me.lblappolicies5)
        Me.panelappolicies.Controls.Add(Me.lblappolicies4)
        Me.panelappolicies.Controls.Add(Me.lblappolicies3)
        Me.panelappolicies.Controls.Add(Me.lblappolicies2)
        Me.panelappolicies.Controls.Add(Me.butappolicyadd)
        Me.panelappolicies.Controls.Add(Me.butappolicyapply)
        Me.panelappolicies.Controls.Add(Me.lblappolicies1)
        Me.panelappolicies.Location = New System.Drawing.Point(526, 314)
        Me.panelappolicies.Name = "panelappolicies"
        Me.panelappolicies.Size = New System.Drawing.Size(100, 77)
        Me.panelappolicies.TabIndex = 61
        Me.lblappolicies12.AutoSize = True
        Me.lblappolicies12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies12.Location = New System.Drawing.Point(37, 441)
        Me.lblappolicies12.Name = "lblappolicies12"
        Me.lblappolicies12.Size = New System.Drawing.Size(199, 15)
        Me.lblappolicies12.TabIndex = 35
        Me.lblappolicies12.Text = "Accept Self Signed Certificate (SSC)"
        Me.lblappolicies11.AutoSize = True
        Me.lblappolicies11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies11.Location = New System.Drawing.Point(32, 402)
        Me.lblappolicies11.Name = "lblappolicies11"
        Me.lblappolicies11.Size = New System.Drawing.Size(347, 30)
        Me.lblappolicies11.TabIndex = 34
        Me.lblappolicies11.Text = "MAC Address          Certificate Type          SHA1 Key Hash" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-------------------------------------------------------------------------------------"
        Me.butappolicysearch.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butappolicysearch.Location = New System.Drawing.Point(312, 354)
        Me.butappolicysearch.Name = "butappolicysearch"
        Me.butappolicysearch.Size = New System.Drawing.Size(86, 29)
        Me.butappolicysearch.TabIndex = 33
        Me.butappolicysearch.Text = "Search"
        Me.butappolicysearch.UseVisualStyleBackColor = True
        Me.txtappolicy1.Location = New System.Drawing.Point(150, 361)
        Me.txtappolicy1.Name = "txtappolicy1"
        Me.txtappolicy1.Size = New System.Drawing.Size(137, 20)
        Me.txtappolicy1.TabIndex = 32
        Me.lblappolicies10.AutoSize = True
        Me.lblappolicies10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies10.Location = New System.Drawing.Point(32, 361)
        Me.lblappolicies10.Name = "lblappolicies10"
        Me.lblappolicies10.Size = New System.Drawing.Size(93, 15)
        Me.lblappolicies10.TabIndex = 31
        Me.lblappolicies10.Text = "Search by MAC"
        Me.lblappolicies9.AutoSize = True
        Me.lblappolicies9.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies9.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblappolicies9.Location = New System.Drawing.Point(31, 313)
        Me.lblappolicies9.Name = "lblappolicies9"
        Me.lblappolicies9.Size = New System.Drawing.Size(414, 38)
        Me.lblappolicies9.TabIndex = 30
        Me.lblappolicies9.Text = "AP Authorization List" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---------------------------------------------------------------------------------"
        Me.lblappolicies8.AutoSize = True
        Me.lblappolicies8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies8.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblappolicies8.Location = New System.Drawing.Point(405, 272)
        Me.lblappolicies8.Name = "lblappolicies8"
        Me.lblappolicies8.Size = New System.Drawing.Size(97, 30)
        Me.lblappolicies8.TabIndex = 29
        Me.lblappolicies8.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entries 0 - 0 of 0"
        Me.chkappolicies5.AutoSize = True
        Me.chkappolicies5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkappolicies5.Location = New System.Drawing.Point(297, 248)
        Me.chkappolicies5.Name = "chkappolicies5"
        Me.chkappolicies5.Size = New System.Drawing.Size(15, 14)
        Me.chkappolicies5.TabIndex = 28
        Me.chkappolicies5.UseVisualStyleBackColor = True
        Me.chkappolicies4.AutoSize = True
        Me.chkappolicies4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkappolicies4.Location = New System.Drawing.Point(297, 213)
        Me.chkappolicies4.Name = "chkappolicies4"
        Me.chkappolicies4.Size = New System.Drawing.Size(15, 14)
        Me.chkappolicies4.TabIndex = 27
        Me.chkappolicies4.UseVisualStyleBackColor = True
        Me.chkappolicies3.AutoSize = True
        Me.chkappolicies3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkappolicies3.Location = New System.Drawing.Point(297, 179)
        Me.chkappolicies3.Name = "chkappolicies3"
        Me.chkappolicies3.Size = New System.Drawing.Size(15, 14)
        Me.chkappolicies3.TabIndex = 26
        Me.chkappolicies3.UseVisualStyleBackColor = True
        Me.chkappolicies2.AutoSize = True
        Me.chkappolicies2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkappolicies2.Location = New System.Drawing.Point(297, 142)
        Me.chkappolicies2.Name = "chkappolicies2"
        Me.chkappolicies2.Size = New System.Drawing.Size(15, 14)
        Me.chkappolicies2.TabIndex = 25
        Me.chkappolicies2.UseVisualStyleBackColor = True
        Me.chkappolicies1.AutoSize = True
        Me.chkappolicies1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkappolicies1.Location = New System.Drawing.Point(297, 108)
        Me.chkappolicies1.Name = "chkappolicies1"
        Me.chkappolicies1.Size = New System.Drawing.Size(15, 14)
        Me.chkappolicies1.TabIndex = 24
        Me.chkappolicies1.UseVisualStyleBackColor = True
        Me.lblappolicies7.AutoSize = True
        Me.lblappolicies7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies7.Location = New System.Drawing.Point(21, 248)
        Me.lblappolicies7.Name = "lblappolicies7"
        Me.lblappolicies7.Size = New System.Drawing.Size(199, 15)
        Me.lblappolicies7.TabIndex = 23
        Me.lblappolicies7.Text = "Accept Self Signed Certificate (SSC)"
        Me.lblappolicies6.AutoSize = True
        Me.lblappolicies6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies6.Location = New System.Drawing.Point(21, 213)
        Me.lblappolicies6.Name = "lblappolicies6"
        Me.lblappolicies6.Size = New System.Drawing.Size(199, 15)
        Me.lblappolicies6.TabIndex = 22
        Me.lblappolicies6.Text = "Accept Self Signed Certificate (SSC)"
        Me.lblappolicies5.AutoSize = True
        Me.lblappolicies5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies5.Location = New System.Drawing.Point(21, 179)
        Me.lblappolicies5.Name = "lblappolicies5"
        Me.lblappolicies5.Size = New System.Drawing.Size(199, 15)
        Me.lblappolicies5.TabIndex = 21
        Me.lblappolicies5.Text = "Accept Self Signed Certificate (SSC)"
        Me.lblappolicies4.AutoSize = True
        Me.lblappolicies4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies4.Location = New System.Drawing.Point(21, 142)
        Me.lblappolicies4.Name = "lblappolicies4"
        Me.lblappolicies4.Size = New System.Drawing.Size(199, 15)
        Me.lblappolicies4.TabIndex = 20
        Me.lblappolicies4.Text = "Accept Self Signed Certificate (SSC)"
        Me.lblappolicies3.AutoSize = True
        Me.lblappolicies3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies3.Location = New System.Drawing.Point(21, 108)
        Me.lblappolicies3.Name = "lblappolicies3"
        Me.lblappolicies3.Size = New System.Drawing.Size(199, 15)
        Me.lblappolicies3.TabIndex = 19
        Me.lblappolicies3.Text = "Accept Self Signed Certificate (SSC)"
        Me.lblappolicies2.AutoSize = True
        Me.lblappolicies2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies2.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblappolicies2.Location = New System.Drawing.Point(20, 55)
        Me.lblappolicies2.Name = "lblappolicies2"
        Me.lblappolicies2.Size = New System.Drawing.Size(414, 38)
        Me.lblappolicies2.TabIndex = 4
        Me.lblappolicies2.Text = "Policy Configuration" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---------------------------------------------------------------------------------"
        Me.butappolicyadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butappolicyadd.Location = New System.Drawing.Point(624, 12)
        Me.butappolicyadd.Name = "butappolicyadd"
        Me.butappolicyadd.Size = New System.Drawing.Size(86, 29)
        Me.butappolicyadd.TabIndex = 3
        Me.butappolicyadd.Text = "Add"
        Me.butappolicyadd.UseVisualStyleBackColor = True
        Me.butappolicyapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butappolicyapply.Location = New System.Drawing.Point(532, 12)
        Me.butappolicyapply.Name = "butappolicyapply"
        Me.butappolicyapply.Size = New System.Drawing.Size(86, 29)
        Me.butappolicyapply.TabIndex = 2
        Me.butappolicyapply.Text = "Apply"
        Me.butappolicyapply.UseVisualStyleBackColor = True
        Me.lblappolicies1.AutoSize = True
        Me.lblappolicies1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblappolicies1.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblappolicies1.Location = New System.Drawing.Point(20, 12)
        Me.lblappolicies1.Name = "lblappolicies1"
        Me.lblappolicies1.Size = New System.Drawing.Size(83, 19)
        Me.lblappolicies1.TabIndex = 1
        Me.lblappolicies1.Text = "AP Policies"
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral11)
        Me.paneleapgeneral.Controls.Add(Me.chkeapgeneral1)
        Me.paneleapgeneral.Controls.Add(Me.cboeapgeneral1)
        Me.paneleapgeneral.Controls.Add(Me.butlocaleapgeneral1)
        Me.paneleapgeneral.Controls.Add(Me.txteapgeneral9)
        Me.paneleapgeneral.Controls.Add(Me.txteapgeneral8)
        Me.paneleapgeneral.Controls.Add(Me.txteapgeneral6)
        Me.paneleapgeneral.Controls.Add(Me.txteapgeneral5)
        Me.paneleapgeneral.Controls.Add(Me.txteapgeneral4)
        Me.paneleapgeneral.Controls.Add(Me.txteapgeneral3)
        Me.paneleapgeneral.Controls.Add(Me.txteapgeneral2)
        Me.paneleapgeneral.Controls.Add(Me.txteapgeneral1)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral10)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral9)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral8)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral7)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral6)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral5)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral4)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral3)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral2)
        Me.paneleapgeneral.Controls.Add(Me.lbllocaleapgeneral1)
        Me.paneleapgeneral.Location = New System.Drawing.Point(259, 168)
        Me.paneleapgeneral.Name = "paneleapgeneral"
        Me.paneleapgeneral.Size = New System.Drawing.Size(119, 66)
        Me.paneleapgeneral.TabIndex = 60
        Me.lbllocaleapgeneral11.AutoSize = True
        Me.lbllocaleapgeneral11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral11.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lbllocaleapgeneral11.Location = New System.Drawing.Point(32, 374)
        Me.lbllocaleapgeneral11.Name = "lbllocaleapgeneral11"
        Me.lbllocaleapgeneral11.Size = New System.Drawing.Size(225, 15)
        Me.lbllocaleapgeneral11.TabIndex = 57
        Me.lbllocaleapgeneral11.Text = "* Band Select is configurable per WLAN"
        Me.chkeapgeneral1.AutoSize = True
        Me.chkeapgeneral1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkeapgeneral1.Location = New System.Drawing.Point(324, 234)
        Me.chkeapgeneral1.Name = "chkeapgeneral1"
        Me.chkeapgeneral1.Size = New System.Drawing.Size(69, 19)
        Me.chkeapgeneral1.TabIndex = 39
        Me.chkeapgeneral1.Text = "Enabled"
        Me.chkeapgeneral1.UseVisualStyleBackColor = True
        Me.cboeapgeneral1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboeapgeneral1.FormattingEnabled = True
        Me.cboeapgeneral1.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.cboeapgeneral1.Location = New System.Drawing.Point(324, 269)
        Me.cboeapgeneral1.Name = "cboeapgeneral1"
        Me.cboeapgeneral1.Size = New System.Drawing.Size(101, 23)
        Me.cboeapgeneral1.TabIndex = 38
        Me.butlocaleapgeneral1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butlocaleapgeneral1.Location = New System.Drawing.Point(578, 10)
        Me.butlocaleapgeneral1.Name = "butlocaleapgeneral1"
        Me.butlocaleapgeneral1.Size = New System.Drawing.Size(86, 29)
        Me.butlocaleapgeneral1.TabIndex = 37
        Me.butlocaleapgeneral1.Text = "Apply"
        Me.butlocaleapgeneral1.UseVisualStyleBackColor = True
        Me.txteapgeneral9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteapgeneral9.Location = New System.Drawing.Point(324, 334)
        Me.txteapgeneral9.Name = "txteapgeneral9"
        Me.txteapgeneral9.Size = New System.Drawing.Size(98, 22)
        Me.txteapgeneral9.TabIndex = 36
        Me.txteapgeneral8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteapgeneral8.Location = New System.Drawing.Point(324, 302)
        Me.txteapgeneral8.Name = "txteapgeneral8"
        Me.txteapgeneral8.Size = New System.Drawing.Size(98, 22)
        Me.txteapgeneral8.TabIndex = 35
        Me.txteapgeneral6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteapgeneral6.Location = New System.Drawing.Point(324, 231)
        Me.txteapgeneral6.Name = "txteapgeneral6"
        Me.txteapgeneral6.Size = New System.Drawing.Size(98, 22)
        Me.txteapgeneral6.TabIndex = 33
        Me.txteapgeneral5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteapgeneral5.Location = New System.Drawing.Point(324, 199)
        Me.txteapgeneral5.Name = "txteapgeneral5"
        Me.txteapgeneral5.Size = New System.Drawing.Size(98, 22)
        Me.txteapgeneral5.TabIndex = 32
        Me.txteapgeneral4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteapgeneral4.Location = New System.Drawing.Point(324, 160)
        Me.txteapgeneral4.Name = "txteapgeneral4"
        Me.txteapgeneral4.Size = New System.Drawing.Size(98, 22)
        Me.txteapgeneral4.TabIndex = 31
        Me.txteapgeneral3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteapgeneral3.Location = New System.Drawing.Point(324, 123)
        Me.txteapgeneral3.Name = "txteapgeneral3"
        Me.txteapgeneral3.Size = New System.Drawing.Size(98, 22)
        Me.txteapgeneral3.TabIndex = 30
        Me.txteapgeneral2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteapgeneral2.Location = New System.Drawing.Point(324, 93)
        Me.txteapgeneral2.Name = "txteapgeneral2"
        Me.txteapgeneral2.Size = New System.Drawing.Size(98, 22)
        Me.txteapgeneral2.TabIndex = 29
        Me.txteapgeneral1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteapgeneral1.Location = New System.Drawing.Point(324, 61)
        Me.txteapgeneral1.Name = "txteapgeneral1"
        Me.txteapgeneral1.Size = New System.Drawing.Size(98, 22)
        Me.txteapgeneral1.TabIndex = 28
        Me.lbllocaleapgeneral10.AutoSize = True
        Me.lbllocaleapgeneral10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral10.Location = New System.Drawing.Point(32, 337)
        Me.lbllocaleapgeneral10.Name = "lbllocaleapgeneral10"
        Me.lbllocaleapgeneral10.Size = New System.Drawing.Size(191, 15)
        Me.lbllocaleapgeneral10.TabIndex = 27
        Me.lbllocaleapgeneral10.Text = "Identity Request Timeout (in secs)"
        Me.lbllocaleapgeneral9.AutoSize = True
        Me.lbllocaleapgeneral9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral9.Location = New System.Drawing.Point(32, 305)
        Me.lbllocaleapgeneral9.Name = "lbllocaleapgeneral9"
        Me.lbllocaleapgeneral9.Size = New System.Drawing.Size(191, 15)
        Me.lbllocaleapgeneral9.TabIndex = 26
        Me.lbllocaleapgeneral9.Text = "Identity Request Timeout (in secs)"
        Me.lbllocaleapgeneral8.AutoSize = True
        Me.lbllocaleapgeneral8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral8.Location = New System.Drawing.Point(32, 269)
        Me.lbllocaleapgeneral8.Name = "lbllocaleapgeneral8"
        Me.lbllocaleapgeneral8.Size = New System.Drawing.Size(191, 15)
        Me.lbllocaleapgeneral8.TabIndex = 25
        Me.lbllocaleapgeneral8.Text = "Identity Request Timeout (in secs)"
        Me.lbllocaleapgeneral7.AutoSize = True
        Me.lbllocaleapgeneral7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral7.Location = New System.Drawing.Point(32, 234)
        Me.lbllocaleapgeneral7.Name = "lbllocaleapgeneral7"
        Me.lbllocaleapgeneral7.Size = New System.Drawing.Size(191, 15)
        Me.lbllocaleapgeneral7.TabIndex = 24
        Me.lbllocaleapgeneral7.Text = "Identity Request Timeout (in secs)"
        Me.lbllocaleapgeneral6.AutoSize = True
        Me.lbllocaleapgeneral6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral6.Location = New System.Drawing.Point(32, 202)
        Me.lbllocaleapgeneral6.Name = "lbllocaleapgeneral6"
        Me.lbllocaleapgeneral6.Size = New System.Drawing.Size(191, 15)
        Me.lbllocaleapgeneral6.TabIndex = 23
        Me.lbllocaleapgeneral6.Text = "Identity Request Timeout (in secs)"
        Me.lbllocaleapgeneral5.AutoSize = True
        Me.lbllocaleapgeneral5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral5.Location = New System.Drawing.Point(32, 167)
        Me.lbllocaleapgeneral5.Name = "lbllocaleapgeneral5"
        Me.lbllocaleapgeneral5.Size = New System.Drawing.Size(191, 15)
        Me.lbllocaleapgeneral5.TabIndex = 22
        Me.lbllocaleapgeneral5.Text = "Identity Request Timeout (in secs)"
        Me.lbllocaleapgeneral4.AutoSize = True
        Me.lbllocaleapgeneral4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral4.Location = New System.Drawing.Point(32, 130)
        Me.lbllocaleapgeneral4.Name = "lbllocaleapgeneral4"
        Me.lbllocaleapgeneral4.Size = New System.Drawing.Size(191, 15)
        Me.lbllocaleapgeneral4.TabIndex = 21
        Me.lbllocaleapgeneral4.Text = "Identity Request Timeout (in secs)"
        Me.lbllocaleapgeneral3.AutoSize = True
        Me.lbllocaleapgeneral3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral3.Location = New System.Drawing.Point(32, 97)
        Me.lbllocaleapgeneral3.Name = "lbllocaleapgeneral3"
        Me.lbllocaleapgeneral3.Size = New System.Drawing.Size(191, 15)
        Me.lbllocaleapgeneral3.TabIndex = 20
        Me.lbllocaleapgeneral3.Text = "Identity Request Timeout (in secs)"
        Me.lbllocaleapgeneral2.AutoSize = True
        Me.lbllocaleapgeneral2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral2.Location = New System.Drawing.Point(32, 64)
        Me.lbllocaleapgeneral2.Name = "lbllocaleapgeneral2"
        Me.lbllocaleapgeneral2.Size = New System.Drawing.Size(199, 15)
    End Sub

End Class
