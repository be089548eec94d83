Partial Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'tblwlans
        '
        Me.tblwlans.BackColor = System.Drawing.Color.Snow
        Me.tblwlans.ColumnCount = 1
        Me.tblwlans.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblwlans.Controls.Add(Me.dgwlans, 0, 2)
        Me.tblwlans.Controls.Add(Me.Label8, 0, 0)
        Me.tblwlans.Controls.Add(Me.Panel1, 0, 1)
        Me.tblwlans.Location = New System.Drawing.Point(849, 77)
        Me.tblwlans.Name = "tblwlans"
        Me.tblwlans.RowCount = 3
        Me.tblwlans.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tblwlans.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblwlans.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblwlans.Size = New System.Drawing.Size(139, 85)
        Me.tblwlans.TabIndex = 14
        '
        'dgwlans
        '
        Me.dgwlans.AllowUserToAddRows = False
        Me.dgwlans.AllowUserToDeleteRows = False
        Me.dgwlans.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgwlans.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwlans.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.dgwlans.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgwlans.Location = New System.Drawing.Point(3, 78)
        Me.dgwlans.MultiSelect = False
        Me.dgwlans.Name = "dgwlans"
        Me.dgwlans.ReadOnly = True
        Me.dgwlans.RowHeadersVisible = False
        Me.dgwlans.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgwlans.Size = New System.Drawing.Size(133, 4)
        Me.dgwlans.TabIndex = 2
        '
        'Column2
        '
        Me.Column2.HeaderText = "WLAN ID"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "Type"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 60
        '
        'Column4
        '
        Me.Column4.HeaderText = "Profile Name"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 120
        '
        'Column5
        '
        Me.Column5.HeaderText = "WLAN SSID"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 120
        '
        'Column6
        '
        Me.Column6.HeaderText = "Admin Status"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 90
        '
        'Column7
        '
        Me.Column7.HeaderText = "Security Policies"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 200
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label8.Location = New System.Drawing.Point(3, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 19)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "WLANs"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.butgo)
        Me.Panel1.Controls.Add(Me.cbowlans)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.lblcurfilter)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(133, 34)
        Me.Panel1.TabIndex = 1
        '
        'butgo
        '
        Me.butgo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butgo.Location = New System.Drawing.Point(520, 5)
        Me.butgo.Name = "butgo"
        Me.butgo.Size = New System.Drawing.Size(50, 25)
        Me.butgo.TabIndex = 5
        Me.butgo.Text = "Go"
        Me.butgo.UseVisualStyleBackColor = True
        '
        'cbowlans
        '
        Me.cbowlans.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbowlans.FormattingEnabled = True
        Me.cbowlans.Items.AddRange(New Object() {"Create New", "Remove Selected", "Enable Selected", "Disable Selected"})
        Me.cbowlans.Location = New System.Drawing.Point(370, 6)
        Me.cbowlans.Name = "cbowlans"
        Me.cbowlans.Size = New System.Drawing.Size(140, 23)
        Me.cbowlans.TabIndex = 4
        Me.cbowlans.Text = "Create New"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(320, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 15)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Action"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(220, 9)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(82, 15)
        Me.LinkLabel2.TabIndex = 2
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "[Clear Filter]"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(120, 9)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(88, 15)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "[Change Filter]"
        '
        'lblcurfilter
        '
        Me.lblcurfilter.AutoSize = True
        Me.lblcurfilter.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcurfilter.Location = New System.Drawing.Point(3, 9)
        Me.lblcurfilter.Name = "lblcurfilter"
        Me.lblcurfilter.Size = New System.Drawing.Size(116, 15)
        Me.lblcurfilter.TabIndex = 0
        Me.lblcurfilter.Text = "Current Filter: None"
        '
        'panelqosprofiles
        '
        Me.panelqosprofiles.BackColor = System.Drawing.Color.Snow
        Me.panelqosprofiles.Controls.Add(Me.butqosreset)
        Me.panelqosprofiles.Controls.Add(Me.butqosapply)
        Me.panelqosprofiles.Controls.Add(Me.butqosback)
        Me.panelqosprofiles.Controls.Add(Me.cboqosprotocol)
        Me.panelqosprofiles.Controls.Add(Me.txtqosprofdescription)
        Me.panelqosprofiles.Controls.Add(Me.lblqosprotocol)
        Me.panelqosprofiles.Controls.Add(Me.lblqosdescp)
        Me.panelqosprofiles.Controls.Add(Me.lblqosprofilename)
        Me.panelqosprofiles.Controls.Add(Me.lblqosprofname)
        Me.panelqosprofiles.Controls.Add(Me.lblqosprofileedit)
        Me.panelqosprofiles.Controls.Add(Me.dgqosprofile)
        Me.panelqosprofiles.Location = New System.Drawing.Point(849, 168)
        Me.panelqosprofiles.Name = "panelqosprofiles"
        Me.panelqosprofiles.Size = New System.Drawing.Size(139, 85)
        Me.panelqosprofiles.TabIndex = 15
        '
        'butqosreset
        '
        Me.butqosreset.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butqosreset.Location = New System.Drawing.Point(516, 8)
        Me.butqosreset.Name = "butqosreset"
        Me.butqosreset.Size = New System.Drawing.Size(120, 29)
        Me.butqosreset.TabIndex = 11
        Me.butqosreset.Text = "Reset to defaults"
        Me.butqosreset.UseVisualStyleBackColor = True
        '
        'butqosapply
        '
        Me.butqosapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butqosapply.Location = New System.Drawing.Point(430, 8)
        Me.butqosapply.Name = "butqosapply"
        Me.butqosapply.Size = New System.Drawing.Size(80, 29)
        Me.butqosapply.TabIndex = 10
        Me.butqosapply.Text = "Apply"
        Me.butqosapply.UseVisualStyleBackColor = True
        '
        'butqosback
        '
        Me.butqosback.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butqosback.Location = New System.Drawing.Point(344, 8)
        Me.butqosback.Name = "butqosback"
        Me.butqosback.Size = New System.Drawing.Size(80, 29)
        Me.butqosback.TabIndex = 9
        Me.butqosback.Text = "< Back"
        Me.butqosback.UseVisualStyleBackColor = True
        '
        'cboqosprotocol
        '
        Me.cboqosprotocol.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboqosprotocol.FormattingEnabled = True
        Me.cboqosprotocol.Items.AddRange(New Object() {"None", "802.1p"})
        Me.cboqosprotocol.Location = New System.Drawing.Point(200, 122)
        Me.cboqosprotocol.Name = "cboqosprotocol"
        Me.cboqosprotocol.Size = New System.Drawing.Size(150, 23)
        Me.cboqosprotocol.TabIndex = 8
        Me.cboqosprotocol.Text = "None"
        '
        'txtqosprofdescription
        '
        Me.txtqosprofdescription.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtqosprofdescription.Location = New System.Drawing.Point(200, 87)
        Me.txtqosprofdescription.Name = "txtqosprofdescription"
        Me.txtqosprofdescription.Size = New System.Drawing.Size(250, 22)
        Me.txtqosprofdescription.TabIndex = 7
        '
        'lblqosprotocol
        '
        Me.lblqosprotocol.AutoSize = True
        Me.lblqosprotocol.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqosprotocol.Location = New System.Drawing.Point(18, 125)
        Me.lblqosprotocol.Name = "lblqosprotocol"
        Me.lblqosprotocol.Size = New System.Drawing.Size(76, 15)
        Me.lblqosprotocol.TabIndex = 6
        Me.lblqosprotocol.Text = "Protocol Type"
        '
        'lblqosdescp
        '
        Me.lblqosdescp.AutoSize = True
        Me.lblqosdescp.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqosdescp.Location = New System.Drawing.Point(18, 90)
        Me.lblqosdescp.Name = "lblqosdescp"
        Me.lblqosdescp.Size = New System.Drawing.Size(65, 15)
        Me.lblqosdescp.TabIndex = 5
        Me.lblqosdescp.Text = "Description"
        '
        'lblqosprofilename
        '
        Me.lblqosprofilename.AutoSize = True
        Me.lblqosprofilename.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqosprofilename.Location = New System.Drawing.Point(200, 55)
        Me.lblqosprofilename.Name = "lblqosprofilename"
        Me.lblqosprofilename.Size = New System.Drawing.Size(4, 15)
        Me.lblqosprofilename.TabIndex = 4
        Me.lblqosprofilename.Text = ""
        '
        'lblqosprofname
        '
        Me.lblqosprofname.AutoSize = True
        Me.lblqosprofname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqosprofname.Location = New System.Drawing.Point(18, 55)
        Me.lblqosprofname.Name = "lblqosprofname"
        Me.lblqosprofname.Size = New System.Drawing.Size(93, 15)
        Me.lblqosprofname.TabIndex = 3
        Me.lblqosprofname.Text = "QoS Profile Name"
        '
        'lblqosprofileedit
        '
        Me.lblqosprofileedit.AutoSize = True
        Me.lblqosprofileedit.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblqosprofileedit.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblqosprofileedit.Location = New System.Drawing.Point(11, 11)
        Me.lblqosprofileedit.Name = "lblqosprofileedit"
        Me.lblqosprofileedit.Size = New System.Drawing.Size(104, 19)
        Me.lblqosprofileedit.TabIndex = 2
        Me.lblqosprofileedit.Text = "QoS Profiles"
        '
        'dgqosprofile
        '
        Me.dgqosprofile.AllowUserToAddRows = False
        Me.dgqosprofile.AllowUserToDeleteRows = False
        Me.dgqosprofile.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgqosprofile.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgqosprofile.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.dgqosprofile.Location = New System.Drawing.Point(14, 50)
        Me.dgqosprofile.MultiSelect = False
        Me.dgqosprofile.Name = "dgqosprofile"
        Me.dgqosprofile.ReadOnly = True
        Me.dgqosprofile.RowHeadersVisible = False
        Me.dgqosprofile.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgqosprofile.Size = New System.Drawing.Size(420, 160)
        Me.dgqosprofile.TabIndex = 1
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Profile Name"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 150
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 250
        '
        'panelsecurity
        '
        Me.panelsecurity.BackColor = System.Drawing.Color.Snow
        Me.panelsecurity.Controls.Add(Me.txtsecmaxdatabaseentries)
        Me.panelsecurity.Controls.Add(Me.lblnoofentries)
        Me.panelsecurity.Controls.Add(Me.lblseccurmax)
        Me.panelsecurity.Controls.Add(Me.lblnumofentries)
        Me.panelsecurity.Controls.Add(Me.lblsecmax)
        Me.panelsecurity.Controls.Add(Me.lblsecgeneral)
        Me.panelsecurity.Location = New System.Drawing.Point(849, 259)
        Me.panelsecurity.Name = "panelsecurity"
        Me.panelsecurity.Size = New System.Drawing.Size(139, 85)
        Me.panelsecurity.TabIndex = 16
        '
        'txtsecmaxdatabaseentries
        '
        Me.txtsecmaxdatabaseentries.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsecmaxdatabaseentries.Location = New System.Drawing.Point(330, 52)
        Me.txtsecmaxdatabaseentries.Name = "txtsecmaxdatabaseentries"
        Me.txtsecmaxdatabaseentries.Size = New System.Drawing.Size(80, 22)
        Me.txtsecmaxdatabaseentries.TabIndex = 5
        Me.txtsecmaxdatabaseentries.Text = "2048"
        '
        'lblnoofentries
        '
        Me.lblnoofentries.AutoSize = True
        Me.lblnoofentries.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnoofentries.Location = New System.Drawing.Point(330, 180)
        Me.lblnoofentries.Name = "lblnoofentries"
        Me.lblnoofentries.Size = New System.Drawing.Size(9, 15)
        Me.lblnoofentries.TabIndex = 4
        Me.lblnoofentries.Text = "0"
        '
        'lblseccurmax
        '
        Me.lblseccurmax.AutoSize = True
        Me.lblseccurmax.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblseccurmax.Location = New System.Drawing.Point(420, 55)
        Me.lblseccurmax.Name = "lblseccurmax"
        Me.lblseccurmax.Size = New System.Drawing.Size(144, 15)
        Me.lblseccurmax.TabIndex = 3
        Me.lblseccurmax.Text = "(Current Maximum is 2048)"
        '
        'lblnumofentries
        '
        Me.lblnumofentries.AutoSize = True
        Me.lblnumofentries.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnumofentries.Location = New System.Drawing.Point(18, 180)
        Me.lblnumofentries.Name = "lblnumofentries"
        Me.lblnumofentries.Size = New System.Drawing.Size(177, 15)
        Me.lblnumofentries.TabIndex = 2
        Me.lblnumofentries.Text = "Number of entries, already used"
        '
        'lblsecmax
        '
        Me.lblsecmax.AutoSize = True
        Me.lblsecmax.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecmax.Location = New System.Drawing.Point(18, 55)
        Me.lblsecmax.Name = "lblsecmax"
        Me.lblsecmax.Size = New System.Drawing.Size(267, 15)
        Me.lblsecmax.TabIndex = 1
        Me.lblsecmax.Text = "Maximum Local Database entries (on next reboot)"
        '
        'lblsecgeneral
        '
        Me.lblsecgeneral.AutoSize = True
        Me.lblsecgeneral.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecgeneral.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblsecgeneral.Location = New System.Drawing.Point(11, 11)
        Me.lblsecgeneral.Name = "lblsecgeneral"
        Me.lblsecgeneral.Size = New System.Drawing.Size(62, 19)
        Me.lblsecgeneral.TabIndex = 0
        Me.lblsecgeneral.Text = "General"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Panel5.Controls.Add(Me.butflashcard)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.butshowans)
        Me.Panel5.Controls.Add(Me.butsaveandexit)
        Me.Panel5.Controls.Add(Me.butcancelandexit)
        Me.tblmain.SetColumnSpan(Me.Panel5, 2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 617)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(892, 40)
        Me.Panel5.TabIndex = 6
        '
        'butflashcard
        '
        Me.butflashcard.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butflashcard.Location = New System.Drawing.Point(380, 6)
        Me.butflashcard.Name = "butflashcard"
        Me.butflashcard.Size = New System.Drawing.Size(100, 29)
        Me.butflashcard.TabIndex = 3
        Me.butflashcard.Text = "Flashcard"
        Me.butflashcard.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(207, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Wireless LAN Controller Simulator"
        '
        'butshowans
        '
        Me.butshowans.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butshowans.Location = New System.Drawing.Point(486, 6)
        Me.butshowans.Name = "butshowans"
        Me.butshowans.Size = New System.Drawing.Size(140, 29)
        Me.butshowans.TabIndex = 2
        Me.butshowans.Text = "Show Answer"
        Me.butshowans.UseVisualStyleBackColor = True
        '
        'butsaveandexit
        '
        Me.butsaveandexit.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butsaveandexit.Location = New System.Drawing.Point(632, 6)
        Me.butsaveandexit.Name = "butsaveandexit"
        Me.butsaveandexit.Size = New System.Drawing.Size(120, 29)
        Me.butsaveandexit.TabIndex = 0
        Me.butsaveandexit.Text = "Save && Exit"
        Me.butsaveandexit.UseVisualStyleBackColor = True
        '
        'butcancelandexit
        '
        Me.butcancelandexit.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butcancelandexit.Location = New System.Drawing.Point(758, 6)
        Me.butcancelandexit.Name = "butcancelandexit"
        Me.butcancelandexit.Size = New System.Drawing.Size(120, 29)
        Me.butcancelandexit.TabIndex = 1
        Me.butcancelandexit.Text = "Cancel && Exit"
        Me.butcancelandexit.UseVisualStyleBackColor = True
        '
        'frmwirelesssimulator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 660)
        Me.Controls.Add(Me.tblmain)
        Me.Name = "frmwirelesssimulator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wireless LAN Controller"
        Me.tblmain.ResumeLayout(False)
        Me.panelnav2.ResumeLayout(False)
        Me.panelnav3.ResumeLayout(False)
        Me.panelnav3.PerformLayout()
        Me.panelnav1.ResumeLayout(False)
        Me.panelnav1.PerformLayout()
        CType(Me.piclogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelnav5.ResumeLayout(False)
        Me.panelmonitormain.ResumeLayout(False)
        Me.tblcontent.ResumeLayout(False)
        Me.panelnav4.ResumeLayout(False)
        Me.panelnav4.PerformLayout()
        CType(Me.piccontroller, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelwireless.ResumeLayout(False)
        Me.panelwireless.PerformLayout()
        CType(Me.dgwirelssallaps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelappolicies.ResumeLayout(False)
        Me.panelappolicies.PerformLayout()
        Me.paneleapgeneral.ResumeLayout(False)
        Me.paneleapgeneral.PerformLayout()
        Me.panellocaleap.ResumeLayout(False)
        Me.panellocaleap.PerformLayout()
        Me.paneleap1.ResumeLayout(False)
        Me.paneleap1.PerformLayout()
        CType(Me.dglocaleap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelpriorityorder.ResumeLayout(False)
        Me.panelpriorityorder.PerformLayout()
        Me.panelmediastream.ResumeLayout(False)
        Me.panelmediastream.PerformLayout()
        Me.panelsnmpsyssummary.ResumeLayout(False)
        Me.panelsnmpsyssummary.PerformLayout()
        Me.panelsyslog.ResumeLayout(False)
        Me.panelsyslog.PerformLayout()
        Me.panelmgmtserialport.ResumeLayout(False)
        Me.panelmgmtserialport.PerformLayout()
        Me.panelcommsettime.ResumeLayout(False)
        Me.panelcommsettime.PerformLayout()
        Me.panelmanagment.ResumeLayout(False)
        Me.panelmanagment.PerformLayout()
        Me.panelcommands.ResumeLayout(False)
        Me.panelcommands.PerformLayout()
        Me.panelmonitor.ResumeLayout(False)
        Me.panelmonitor.PerformLayout()
        Me.panelsecuritymacfilter.ResumeLayout(False)
        Me.panelsecuritymacfilter.PerformLayout()
        CType(Me.dgsecmacfilter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.paneltacacs.ResumeLayout(False)
        Me.paneltacacs.PerformLayout()
        Me.paneltacacsnew.ResumeLayout(False)
        Me.paneltacacsnew.PerformLayout()
        CType(Me.dgtacacs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelwebauth.ResumeLayout(False)
        Me.panelwebauth.PerformLayout()
        Me.panelradius.ResumeLayout(False)
        Me.panelradius.PerformLayout()
        CType(Me.dgradiusacc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgldap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelradiusauthentication.ResumeLayout(False)
        Me.panelradiusauthentication.PerformLayout()
        CType(Me.dgradiusserver, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panellocalnetusers.ResumeLayout(False)
        Me.panellocalnetusers.PerformLayout()
        Me.panellocalnetusers1.ResumeLayout(False)
        Me.panellocalnetusers1.PerformLayout()
        CType(Me.dglocalnetusers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelwlannew.ResumeLayout(False)
        Me.panelwlannew.PerformLayout()
        Me.tabwlan.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.tabwlansecurity.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.panelwlansadvanced.ResumeLayout(False)
        Me.panelwlansadvanced.PerformLayout()
        Me.panelcontroller.ResumeLayout(False)
        Me.panelcontroller.PerformLayout()
        Me.panelinterfaceedit.ResumeLayout(False)
        Me.panelinterfaceedit.PerformLayout()
        CType(Me.dgcontrollerinterface, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblwlans.ResumeLayout(False)
        Me.tblwlans.PerformLayout()
        CType(Me.dgwlans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.panelqosprofiles.ResumeLayout(False)
        Me.panelqosprofiles.PerformLayout()
        CType(Me.dgqosprofile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelsecurity.ResumeLayout(False)
        Me.panelsecurity.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

End Class
