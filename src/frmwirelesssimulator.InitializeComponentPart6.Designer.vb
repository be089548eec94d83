Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.panelradiusauthentication.Controls.Add(Me.chknetworkuser)
        Me.panelradiusauthentication.Controls.Add(Me.lblipsec)
        Me.panelradiusauthentication.Controls.Add(Me.lblradiusmanagement)
        Me.panelradiusauthentication.Controls.Add(Me.lblnetworkuser)
        Me.panelradiusauthentication.Controls.Add(Me.lblservertimeout)
        Me.panelradiusauthentication.Controls.Add(Me.lblsupportedrfc)
        Me.panelradiusauthentication.Controls.Add(Me.lblradiusserverstatus)
        Me.panelradiusauthentication.Controls.Add(Me.txtportnum)
        Me.panelradiusauthentication.Controls.Add(Me.lblportnum)
        Me.panelradiusauthentication.Controls.Add(Me.lblkeywrap2)
        Me.panelradiusauthentication.Controls.Add(Me.chkkeywrap1)
        Me.panelradiusauthentication.Controls.Add(Me.lblkeywrap1)
        Me.panelradiusauthentication.Controls.Add(Me.txtconfirmsharedsecret)
        Me.panelradiusauthentication.Controls.Add(Me.lblconfirmsharedsecret)
        Me.panelradiusauthentication.Controls.Add(Me.txtsharedsecret)
        Me.panelradiusauthentication.Controls.Add(Me.cbosharedsecretformat)
        Me.panelradiusauthentication.Controls.Add(Me.lblsharedsecret)
        Me.panelradiusauthentication.Controls.Add(Me.lblsharedsecretformat)
        Me.panelradiusauthentication.Controls.Add(Me.txtserveripadd)
        Me.panelradiusauthentication.Controls.Add(Me.lblserveripadd)
        Me.panelradiusauthentication.Controls.Add(Me.cboserverindex)
        Me.panelradiusauthentication.Controls.Add(Me.lblserverindex)
        Me.panelradiusauthentication.Location = New System.Drawing.Point(22, 272)
        Me.panelradiusauthentication.Name = "panelradiusauthentication"
        Me.panelradiusauthentication.Size = New System.Drawing.Size(246, 81)
        Me.panelradiusauthentication.TabIndex = 2
        'txtuserobjecttype
        Me.txtuserobjecttype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuserobjecttype.Location = New System.Drawing.Point(160, 399)
        Me.txtuserobjecttype.MaxLength = 10
        Me.txtuserobjecttype.Name = "txtuserobjecttype"
        Me.txtuserobjecttype.Size = New System.Drawing.Size(212, 22)
        Me.txtuserobjecttype.TabIndex = 50
        'lbluserobjecttype
        Me.lbluserobjecttype.AutoSize = True
        Me.lbluserobjecttype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbluserobjecttype.Location = New System.Drawing.Point(19, 402)
        Me.lbluserobjecttype.Name = "lbluserobjecttype"
        Me.lbluserobjecttype.Size = New System.Drawing.Size(100, 15)
        Me.lbluserobjecttype.TabIndex = 49
        Me.lbluserobjecttype.Text = "User Object Type"
        'lblserverind
        Me.lblserverind.AutoSize = True
        Me.lblserverind.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblserverind.Location = New System.Drawing.Point(157, 15)
        Me.lblserverind.Name = "lblserverind"
        Me.lblserverind.Size = New System.Drawing.Size(47, 15)
        Me.lblserverind.TabIndex = 47
        Me.lblserverind.Text = "servind"
        'lblservertimeoutseconds
        Me.lblservertimeoutseconds.AutoSize = True
        Me.lblservertimeoutseconds.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblservertimeoutseconds.Location = New System.Drawing.Point(243, 300)
        Me.lblservertimeoutseconds.Name = "lblservertimeoutseconds"
        Me.lblservertimeoutseconds.Size = New System.Drawing.Size(53, 15)
        Me.lblservertimeoutseconds.TabIndex = 46
        Me.lblservertimeoutseconds.Text = "Seconds"
        'txtservertimeout
        Me.txtservertimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtservertimeout.Location = New System.Drawing.Point(160, 293)
        Me.txtservertimeout.Name = "txtservertimeout"
        Me.txtservertimeout.Size = New System.Drawing.Size(77, 22)
        Me.txtservertimeout.TabIndex = 45
        'cboserverrfcsupport
        Me.cboserverrfcsupport.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboserverrfcsupport.FormattingEnabled = True
        Me.cboserverrfcsupport.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.cboserverrfcsupport.Location = New System.Drawing.Point(160, 264)
        Me.cboserverrfcsupport.Name = "cboserverrfcsupport"
        Me.cboserverrfcsupport.Size = New System.Drawing.Size(77, 23)
        Me.cboserverrfcsupport.TabIndex = 44
        'cboserverstatus
        Me.cboserverstatus.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboserverstatus.FormattingEnabled = True
        Me.cboserverstatus.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.cboserverstatus.Location = New System.Drawing.Point(160, 233)
        Me.cboserverstatus.Name = "cboserverstatus"
        Me.cboserverstatus.Size = New System.Drawing.Size(77, 23)
        Me.cboserverstatus.TabIndex = 43
        'chkipsec
        Me.chkipsec.AutoSize = True
        Me.chkipsec.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkipsec.Location = New System.Drawing.Point(160, 371)
        Me.chkipsec.Name = "chkipsec"
        Me.chkipsec.Size = New System.Drawing.Size(62, 19)
        Me.chkipsec.TabIndex = 42
        Me.chkipsec.Text = "Enable"
        Me.chkipsec.UseVisualStyleBackColor = True
        'chkmanagement
        Me.chkmanagement.AutoSize = True
        Me.chkmanagement.Checked = True
        Me.chkmanagement.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkmanagement.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkmanagement.Location = New System.Drawing.Point(160, 346)
        Me.chkmanagement.Name = "chkmanagement"
        Me.chkmanagement.Size = New System.Drawing.Size(62, 19)
        Me.chkmanagement.TabIndex = 41
        Me.chkmanagement.Text = "Enable"
        Me.chkmanagement.UseVisualStyleBackColor = True
        'chknetworkuser
        Me.chknetworkuser.AutoSize = True
        Me.chknetworkuser.Checked = True
        Me.chknetworkuser.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chknetworkuser.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chknetworkuser.Location = New System.Drawing.Point(160, 321)
        Me.chknetworkuser.Name = "chknetworkuser"
        Me.chknetworkuser.Size = New System.Drawing.Size(62, 19)
        Me.chknetworkuser.TabIndex = 40
        Me.chknetworkuser.Text = "Enable"
        Me.chknetworkuser.UseVisualStyleBackColor = True
        'lblipsec
        Me.lblipsec.AutoSize = True
        Me.lblipsec.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblipsec.Location = New System.Drawing.Point(16, 375)
        Me.lblipsec.Name = "lblipsec"
        Me.lblipsec.Size = New System.Drawing.Size(37, 15)
        Me.lblipsec.TabIndex = 39
        Me.lblipsec.Text = "IPSec"
        'lblradiusmanagement
        Me.lblradiusmanagement.AutoSize = True
        Me.lblradiusmanagement.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblradiusmanagement.Location = New System.Drawing.Point(16, 347)
        Me.lblradiusmanagement.Name = "lblradiusmanagement"
        Me.lblradiusmanagement.Size = New System.Drawing.Size(77, 15)
        Me.lblradiusmanagement.TabIndex = 38
        Me.lblradiusmanagement.Text = "Management"
        'lblnetworkuser
        Me.lblnetworkuser.AutoSize = True
        Me.lblnetworkuser.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnetworkuser.Location = New System.Drawing.Point(16, 322)
        Me.lblnetworkuser.Name = "lblnetworkuser"
        Me.lblnetworkuser.Size = New System.Drawing.Size(80, 15)
        Me.lblnetworkuser.TabIndex = 37
        Me.lblnetworkuser.Text = "Network User"
        'lblservertimeout
        Me.lblservertimeout.AutoSize = True
        Me.lblservertimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblservertimeout.Location = New System.Drawing.Point(16, 300)
        Me.lblservertimeout.Name = "lblservertimeout"
        Me.lblservertimeout.Size = New System.Drawing.Size(88, 15)
        Me.lblservertimeout.TabIndex = 36
        Me.lblservertimeout.Text = "Server Timeout"
        'lblsupportedrfc
        Me.lblsupportedrfc.AutoSize = True
        Me.lblsupportedrfc.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsupportedrfc.Location = New System.Drawing.Point(16, 272)
        Me.lblsupportedrfc.Name = "lblsupportedrfc"
        Me.lblsupportedrfc.Size = New System.Drawing.Size(121, 15)
        Me.lblsupportedrfc.TabIndex = 35
        Me.lblsupportedrfc.Text = "Support for RFC 3576"
        'lblradiusserverstatus
        Me.lblradiusserverstatus.AutoSize = True
        Me.lblradiusserverstatus.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblradiusserverstatus.Location = New System.Drawing.Point(14, 241)
        Me.lblradiusserverstatus.Name = "lblradiusserverstatus"
        Me.lblradiusserverstatus.Size = New System.Drawing.Size(78, 15)
        Me.lblradiusserverstatus.TabIndex = 34
        Me.lblradiusserverstatus.Text = "Server Status"
        'txtportnum
        Me.txtportnum.BackColor = System.Drawing.SystemColors.Window
        Me.txtportnum.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtportnum.Location = New System.Drawing.Point(160, 205)
        Me.txtportnum.Name = "txtportnum"
        Me.txtportnum.ReadOnly = True
        Me.txtportnum.Size = New System.Drawing.Size(164, 22)
        Me.txtportnum.TabIndex = 33
        Me.txtportnum.Text = "1812"
        'lblportnum
        Me.lblportnum.AutoSize = True
        Me.lblportnum.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblportnum.Location = New System.Drawing.Point(12, 212)
        Me.lblportnum.Name = "lblportnum"
        Me.lblportnum.Size = New System.Drawing.Size(74, 15)
        Me.lblportnum.TabIndex = 32
        Me.lblportnum.Text = "Port Number"
        'lblkeywrap2
        Me.lblkeywrap2.AutoSize = True
        Me.lblkeywrap2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkeywrap2.Location = New System.Drawing.Point(181, 160)
        Me.lblkeywrap2.Name = "lblkeywrap2"
        Me.lblkeywrap2.Size = New System.Drawing.Size(235, 30)
        Me.lblkeywrap2.TabIndex = 31
        Me.lblkeywrap2.Text = "(Designed for FIPS customers and requires" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a key wrap compliant RADIUS server)"
        'chkkeywrap1
        Me.chkkeywrap1.AutoSize = True
        Me.chkkeywrap1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkkeywrap1.Location = New System.Drawing.Point(160, 165)
        Me.chkkeywrap1.Name = "chkkeywrap1"
        Me.chkkeywrap1.Size = New System.Drawing.Size(15, 14)
        Me.chkkeywrap1.TabIndex = 30
        Me.chkkeywrap1.UseVisualStyleBackColor = True
        'lblkeywrap1
        Me.lblkeywrap1.AutoSize = True
        Me.lblkeywrap1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblkeywrap1.Location = New System.Drawing.Point(12, 160)
        Me.lblkeywrap1.Name = "lblkeywrap1"
        Me.lblkeywrap1.Size = New System.Drawing.Size(61, 15)
        Me.lblkeywrap1.TabIndex = 29
        Me.lblkeywrap1.Text = "Key Wrap"
        'txtconfirmsharedsecret
        Me.txtconfirmsharedsecret.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtconfirmsharedsecret.Location = New System.Drawing.Point(160, 128)
        Me.txtconfirmsharedsecret.MaxLength = 10
        Me.txtconfirmsharedsecret.Name = "txtconfirmsharedsecret"
        Me.txtconfirmsharedsecret.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtconfirmsharedsecret.Size = New System.Drawing.Size(212, 22)
        Me.txtconfirmsharedsecret.TabIndex = 28
        'lblconfirmsharedsecret
        Me.lblconfirmsharedsecret.AutoSize = True
        Me.lblconfirmsharedsecret.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblconfirmsharedsecret.Location = New System.Drawing.Point(12, 128)
        Me.lblconfirmsharedsecret.Name = "lblconfirmsharedsecret"
        Me.lblconfirmsharedsecret.Size = New System.Drawing.Size(125, 15)
        Me.lblconfirmsharedsecret.TabIndex = 27
        Me.lblconfirmsharedsecret.Text = "Confirm Shared Secret"
        'txtsharedsecret
        Me.txtsharedsecret.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsharedsecret.Location = New System.Drawing.Point(160, 100)
        Me.txtsharedsecret.MaxLength = 10
        Me.txtsharedsecret.Name = "txtsharedsecret"
        Me.txtsharedsecret.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtsharedsecret.Size = New System.Drawing.Size(212, 22)
        Me.txtsharedsecret.TabIndex = 26
        'cbosharedsecretformat
        Me.cbosharedsecretformat.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosharedsecretformat.FormattingEnabled = True
        Me.cbosharedsecretformat.Items.AddRange(New Object() {"ASCII", "Hex"})
        Me.cbosharedsecretformat.Location = New System.Drawing.Point(160, 71)
        Me.cbosharedsecretformat.Name = "cbosharedsecretformat"
        Me.cbosharedsecretformat.Size = New System.Drawing.Size(77, 23)
        Me.cbosharedsecretformat.TabIndex = 25
        'lblsharedsecret
        Me.lblsharedsecret.AutoSize = True
        Me.lblsharedsecret.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsharedsecret.Location = New System.Drawing.Point(12, 97)
        Me.lblsharedsecret.Name = "lblsharedsecret"
        Me.lblsharedsecret.Size = New System.Drawing.Size(80, 15)
        Me.lblsharedsecret.TabIndex = 24
        Me.lblsharedsecret.Text = "Shared Secret"
        'lblsharedsecretformat
        Me.lblsharedsecretformat.AutoSize = True
        Me.lblsharedsecretformat.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsharedsecretformat.Location = New System.Drawing.Point(12, 68)
        Me.lblsharedsecretformat.Name = "lblsharedsecretformat"
        Me.lblsharedsecretformat.Size = New System.Drawing.Size(120, 15)
        Me.lblsharedsecretformat.TabIndex = 23
        Me.lblsharedsecretformat.Text = "Shared Secret Format"
        'txtserveripadd
        Me.txtserveripadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtserveripadd.Location = New System.Drawing.Point(158, 41)
        Me.txtserveripadd.Name = "txtserveripadd"
        Me.txtserveripadd.Size = New System.Drawing.Size(212, 22)
        Me.txtserveripadd.TabIndex = 22
        'lblserveripadd
        Me.lblserveripadd.AutoSize = True
        Me.lblserveripadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblserveripadd.Location = New System.Drawing.Point(12, 41)
        Me.lblserveripadd.Name = "lblserveripadd"
        Me.lblserveripadd.Size = New System.Drawing.Size(103, 15)
        Me.lblserveripadd.TabIndex = 21
        Me.lblserveripadd.Text = "Server IP Address"
        'cboserverindex
        Me.cboserverindex.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboserverindex.FormattingEnabled = True
        Me.cboserverindex.Location = New System.Drawing.Point(158, 12)
        Me.cboserverindex.Name = "cboserverindex"
        Me.cboserverindex.Size = New System.Drawing.Size(46, 23)
        Me.cboserverindex.TabIndex = 20
        'lblserverindex
        Me.lblserverindex.AutoSize = True
        Me.lblserverindex.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblserverindex.Location = New System.Drawing.Point(9, 12)
        Me.lblserverindex.Name = "lblserverindex"
        Me.lblserverindex.Size = New System.Drawing.Size(123, 15)
        Me.lblserverindex.TabIndex = 19
        Me.lblserverindex.Text = "Server Index (Priority)"
        'butradiusapply
        Me.butradiusapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butradiusapply.Location = New System.Drawing.Point(546, 7)
        Me.butradiusapply.Name = "butradiusapply"
        Me.butradiusapply.Size = New System.Drawing.Size(86, 29)
        Me.butradiusapply.TabIndex = 27
        Me.butradiusapply.Text = "Apply"
        Me.butradiusapply.UseVisualStyleBackColor = True
        'butradiusnew
        Me.butradiusnew.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butradiusnew.Location = New System.Drawing.Point(638, 7)
        Me.butradiusnew.Name = "butradiusnew"
        Me.butradiusnew.Size = New System.Drawing.Size(86, 29)
        Me.butradiusnew.TabIndex = 26
        Me.butradiusnew.Text = "New"
        Me.butradiusnew.UseVisualStyleBackColor = True
        'butradiusback
        Me.butradiusback.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butradiusback.Location = New System.Drawing.Point(454, 7)
        Me.butradiusback.Name = "butradiusback"
        Me.butradiusback.Size = New System.Drawing.Size(86, 29)
        Me.butradiusback.TabIndex = 25
        Me.butradiusback.Text = "Back"
        Me.butradiusback.UseVisualStyleBackColor = True
        'lblstationidtype1
        Me.lblstationidtype1.AutoSize = True
        Me.lblstationidtype1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstationidtype1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.lblstationidtype1.Location = New System.Drawing.Point(16, 410)
        Me.lblstationidtype1.Name = "lblstationidtype1"
        Me.lblstationidtype1.Size = New System.Drawing.Size(442, 15)
        Me.lblstationidtype1.TabIndex = 1
        Me.lblstationidtype1.Text = "Call Station ID Type will be applicable only for non 802.1x authentication only."
        'cbomacdelimeter
        Me.cbomacdelimeter.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbomacdelimeter.FormattingEnabled = True
        Me.cbomacdelimeter.Items.AddRange(New Object() {"Colon", "Hyphen", "Single Hyphen", "No Delimiter"})
        Me.cbomacdelimeter.Location = New System.Drawing.Point(155, 156)
        Me.cbomacdelimeter.Name = "cbomacdelimeter"
        Me.cbomacdelimeter.Size = New System.Drawing.Size(179, 23)
        Me.cbomacdelimeter.TabIndex = 24
        'lblmacdelimeter
        Me.lblmacdelimeter.AutoSize = True
        Me.lblmacdelimeter.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmacdelimeter.Location = New System.Drawing.Point(26, 161)
        Me.lblmacdelimeter.Name = "lblmacdelimeter"
        Me.lblmacdelimeter.Size = New System.Drawing.Size(87, 15)
        Me.lblmacdelimeter.TabIndex = 23
        Me.lblmacdelimeter.Text = "MAC Delimiter"
        'lblaeskeywrap1
        Me.lblaeskeywrap1.AutoSize = True
        Me.lblaeskeywrap1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaeskeywrap1.Location = New System.Drawing.Point(176, 110)
        Me.lblaeskeywrap1.Name = "lblaeskeywrap1"
        Me.lblaeskeywrap1.Size = New System.Drawing.Size(440, 15)
        Me.lblaeskeywrap1.TabIndex = 22
        Me.lblaeskeywrap1.Text = "(Designed for FIPS customers and requires a key wrap compliant RADIUS server)"
        'chkaeskeywrap
        Me.chkaeskeywrap.AutoSize = True
        Me.chkaeskeywrap.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkaeskeywrap.Location = New System.Drawing.Point(155, 110)
        Me.chkaeskeywrap.Name = "chkaeskeywrap"
        Me.chkaeskeywrap.Size = New System.Drawing.Size(15, 14)
        Me.chkaeskeywrap.TabIndex = 21
        Me.chkaeskeywrap.UseVisualStyleBackColor = True
        'lblaeskeywrap
        Me.lblaeskeywrap.AutoSize = True
        Me.lblaeskeywrap.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblaeskeywrap.Location = New System.Drawing.Point(26, 109)
        Me.lblaeskeywrap.Name = "lblaeskeywrap"
        Me.lblaeskeywrap.Size = New System.Drawing.Size(111, 15)
        Me.lblaeskeywrap.TabIndex = 20
        Me.lblaeskeywrap.Text = "Use AES Key Wrap"
        'cbostationidtype
        Me.cbostationidtype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbostationidtype.FormattingEnabled = True
        Me.cbostationidtype.Items.AddRange(New Object() {"IP Address", "System MAC Address", "AP MAC Address"})
        Me.cbostationidtype.Location = New System.Drawing.Point(155, 68)
        Me.cbostationidtype.Name = "cbostationidtype"
        Me.cbostationidtype.Size = New System.Drawing.Size(179, 23)
        Me.cbostationidtype.TabIndex = 19
        'lblstationidtype
        Me.lblstationidtype.AutoSize = True
        Me.lblstationidtype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblstationidtype.Location = New System.Drawing.Point(26, 71)
        Me.lblstationidtype.Name = "lblstationidtype"
        Me.lblstationidtype.Size = New System.Drawing.Size(114, 15)
        Me.lblstationidtype.TabIndex = 18
        Me.lblstationidtype.Text = "Call Station ID Type"
        'dgradiusserver
        Me.dgradiusserver.AllowUserToAddRows = False
        Me.dgradiusserver.AllowUserToDeleteRows = False
        Me.dgradiusserver.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgradiusserver.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgradiusserver.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgradiusserver.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgradiusserver.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewLinkColumn1, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgradiusserver.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgradiusserver.Location = New System.Drawing.Point(19, 191)
        Me.dgradiusserver.Name = "dgradiusserver"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgradiusserver.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgradiusserver.Size = New System.Drawing.Size(352, 75)
        Me.dgradiusserver.TabIndex = 4
        'DataGridViewCheckBoxColumn1
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Network User"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.Width = 50
        'DataGridViewCheckBoxColumn2
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Management"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        'DataGridViewLinkColumn1
        Me.DataGridViewLinkColumn1.HeaderText = "Server Index"
        Me.DataGridViewLinkColumn1.Name = "DataGridViewLinkColumn1"
        Me.DataGridViewLinkColumn1.ReadOnly = True
        Me.DataGridViewLinkColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewLinkColumn1.Width = 50
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.HeaderText = "Server Address"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.HeaderText = "Port"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn14.Width = 50
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.HeaderText = "IPSec"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn15.Width = 70
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.HeaderText = "Admin Status"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 50
        'lblradiusdescription
        Me.lblradiusdescription.AutoSize = True
        Me.lblradiusdescription.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblradiusdescription.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblradiusdescription.Location = New System.Drawing.Point(11, 11)
        Me.lblradiusdescription.Name = "lblradiusdescription"
        Me.lblradiusdescription.Size = New System.Drawing.Size(212, 19)
        Me.lblradiusdescription.TabIndex = 2
        Me.lblradiusdescription.Text = "Radius Authentication Servers"
        'panellocalnetusers
        Me.panellocalnetusers.BackColor = System.Drawing.Color.Snow
        Me.panellocalnetusers.Controls.Add(Me.panellocalnetusers1)
        Me.panellocalnetusers.Controls.Add(Me.butlocnetuserapply)
        Me.panellocalnetusers.Controls.Add(Me.butlocnetusernew)
        Me.panellocalnetusers.Controls.Add(Me.lbllocalnetusers)
        Me.panellocalnetusers.Controls.Add(Me.dglocalnetusers)
        Me.panellocalnetusers.Location = New System.Drawing.Point(443, 11)
        Me.panellocalnetusers.Name = "panellocalnetusers"
        Me.panellocalnetusers.Size = New System.Drawing.Size(94, 74)
        Me.panellocalnetusers.TabIndex = 50
        'panellocalnetusers1
        Me.panellocalnetusers1.BackColor = System.Drawing.Color.Snow
        Me.panellocalnetusers1.Controls.Add(Me.lblnetusername)
        Me.panellocalnetusers1.Controls.Add(Me.lblnetpassword)
        Me.panellocalnetusers1.Controls.Add(Me.lblnetguestuser)
        Me.panellocalnetusers1.Controls.Add(Me.txtnetdescription)
        Me.panellocalnetusers1.Controls.Add(Me.lblnetconfirmpassword)
        Me.panellocalnetusers1.Controls.Add(Me.txtnetconfirmpassword)
        Me.panellocalnetusers1.Controls.Add(Me.lblnetdescription)
        Me.panellocalnetusers1.Controls.Add(Me.txtnetusername)
        Me.panellocalnetusers1.Controls.Add(Me.lblnetwlanprofile)
        Me.panellocalnetusers1.Controls.Add(Me.txtnetpassword)
        Me.panellocalnetusers1.Controls.Add(Me.chknetguestuser)
        Me.panellocalnetusers1.Controls.Add(Me.cbonetwanprofile)
        Me.panellocalnetusers1.Location = New System.Drawing.Point(20, 148)
        Me.panellocalnetusers1.Name = "panellocalnetusers1"
        Me.panellocalnetusers1.Size = New System.Drawing.Size(316, 228)
        Me.panellocalnetusers1.TabIndex = 2
        'lblnetusername
        Me.lblnetusername.AutoSize = True
        Me.lblnetusername.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnetusername.Location = New System.Drawing.Point(12, 18)
        Me.lblnetusername.Name = "lblnetusername"
        Me.lblnetusername.Size = New System.Drawing.Size(65, 15)
        Me.lblnetusername.TabIndex = 11
        Me.lblnetusername.Text = "User Name"
        'lblnetpassword
        Me.lblnetpassword.AutoSize = True
        Me.lblnetpassword.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnetpassword.Location = New System.Drawing.Point(12, 52)
        Me.lblnetpassword.Name = "lblnetpassword"
        Me.lblnetpassword.Size = New System.Drawing.Size(59, 15)
        Me.lblnetpassword.TabIndex = 12
        Me.lblnetpassword.Text = "Password"
        'lblnetguestuser
        Me.lblnetguestuser.AutoSize = True
        Me.lblnetguestuser.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnetguestuser.Location = New System.Drawing.Point(12, 120)
        Me.lblnetguestuser.Name = "lblnetguestuser"
        Me.lblnetguestuser.Size = New System.Drawing.Size(66, 15)
        Me.lblnetguestuser.TabIndex = 14
        Me.lblnetguestuser.Text = "Guest User"
        'txtnetdescription
        Me.txtnetdescription.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnetdescription.Location = New System.Drawing.Point(146, 194)
        Me.txtnetdescription.Name = "txtnetdescription"
        Me.txtnetdescription.Size = New System.Drawing.Size(154, 22)
        Me.txtnetdescription.TabIndex = 6
        'lblnetconfirmpassword
        Me.lblnetconfirmpassword.AutoSize = True
        Me.lblnetconfirmpassword.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnetconfirmpassword.Location = New System.Drawing.Point(12, 88)
        Me.lblnetconfirmpassword.Name = "lblnetconfirmpassword"
        Me.lblnetconfirmpassword.Size = New System.Drawing.Size(104, 15)
        Me.lblnetconfirmpassword.TabIndex = 13
        Me.lblnetconfirmpassword.Text = "Confirm Password"
        'txtnetconfirmpassword
        Me.txtnetconfirmpassword.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnetconfirmpassword.Location = New System.Drawing.Point(146, 85)
        Me.txtnetconfirmpassword.Name = "txtnetconfirmpassword"
        Me.txtnetconfirmpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtnetconfirmpassword.Size = New System.Drawing.Size(154, 22)
        Me.txtnetconfirmpassword.TabIndex = 3
        'lblnetdescription
        Me.lblnetdescription.AutoSize = True
        Me.lblnetdescription.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnetdescription.Location = New System.Drawing.Point(12, 196)
        Me.lblnetdescription.Name = "lblnetdescription"
        Me.lblnetdescription.Size = New System.Drawing.Size(69, 15)
        Me.lblnetdescription.TabIndex = 16
        Me.lblnetdescription.Text = "Description"
        'txtnetusername
        Me.txtnetusername.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnetusername.Location = New System.Drawing.Point(146, 18)
        Me.txtnetusername.Name = "txtnetusername"
        Me.txtnetusername.Size = New System.Drawing.Size(154, 22)
        Me.txtnetusername.TabIndex = 1
        'lblnetwlanprofile
        Me.lblnetwlanprofile.AutoSize = True
        Me.lblnetwlanprofile.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnetwlanprofile.Location = New System.Drawing.Point(12, 161)
        Me.lblnetwlanprofile.Name = "lblnetwlanprofile"
        Me.lblnetwlanprofile.Size = New System.Drawing.Size(83, 15)
        Me.lblnetwlanprofile.TabIndex = 15
        Me.lblnetwlanprofile.Text = "WLAN Profile"
        'txtnetpassword
        Me.txtnetpassword.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnetpassword.Location = New System.Drawing.Point(146, 50)
        Me.txtnetpassword.Name = "txtnetpassword"
        Me.txtnetpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtnetpassword.Size = New System.Drawing.Size(154, 22)
        Me.txtnetpassword.TabIndex = 2
        'chknetguestuser
        Me.chknetguestuser.AutoSize = True
        Me.chknetguestuser.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chknetguestuser.Location = New System.Drawing.Point(146, 123)
        Me.chknetguestuser.Name = "chknetguestuser"
        Me.chknetguestuser.Size = New System.Drawing.Size(15, 14)
        Me.chknetguestuser.TabIndex = 4
        Me.chknetguestuser.UseVisualStyleBackColor = True
        'cbonetwanprofile
        Me.cbonetwanprofile.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbonetwanprofile.FormattingEnabled = True
        Me.cbonetwanprofile.Location = New System.Drawing.Point(146, 161)
        Me.cbonetwanprofile.Name = "cbonetwanprofile"
        Me.cbonetwanprofile.Size = New System.Drawing.Size(101, 23)
        Me.cbonetwanprofile.TabIndex = 5
        'butlocnetuserapply
        Me.butlocnetuserapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butlocnetuserapply.Location = New System.Drawing.Point(362, 17)
        Me.butlocnetuserapply.Name = "butlocnetuserapply"
        Me.butlocnetuserapply.Size = New System.Drawing.Size(95, 24)
        Me.butlocnetuserapply.TabIndex = 8
        Me.butlocnetuserapply.Text = "Apply"
        Me.butlocnetuserapply.UseVisualStyleBackColor = True
        'butlocnetusernew
        Me.butlocnetusernew.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butlocnetusernew.Location = New System.Drawing.Point(261, 17)
        Me.butlocnetusernew.Name = "butlocnetusernew"
        Me.butlocnetusernew.Size = New System.Drawing.Size(95, 24)
        Me.butlocnetusernew.TabIndex = 7
        Me.butlocnetusernew.Text = "New"
        Me.butlocnetusernew.UseVisualStyleBackColor = True
        'lbllocalnetusers
        Me.lbllocalnetusers.AutoSize = True
        Me.lbllocalnetusers.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocalnetusers.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lbllocalnetusers.Location = New System.Drawing.Point(27, 22)
        Me.lbllocalnetusers.Name = "lbllocalnetusers"
        Me.lbllocalnetusers.Size = New System.Drawing.Size(118, 19)
        Me.lbllocalnetusers.TabIndex = 10
        Me.lbllocalnetusers.Text = "Local Net Users"
        'dglocalnetusers
        Me.dglocalnetusers.AllowUserToAddRows = False
        Me.dglocalnetusers.AllowUserToDeleteRows = False
        Me.dglocalnetusers.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dglocalnetusers.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dglocalnetusers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dglocalnetusers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewLinkColumn3, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dglocalnetusers.DefaultCellStyle = DataGridViewCellStyle5
        Me.dglocalnetusers.Location = New System.Drawing.Point(20, 62)
        Me.dglocalnetusers.Name = "dglocalnetusers"
        Me.dglocalnetusers.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dglocalnetusers.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dglocalnetusers.Size = New System.Drawing.Size(444, 78)
        Me.dglocalnetusers.TabIndex = 9
        'DataGridViewLinkColumn3
        Me.DataGridViewLinkColumn3.HeaderText = "User Name"
        Me.DataGridViewLinkColumn3.Name = "DataGridViewLinkColumn3"
        Me.DataGridViewLinkColumn3.ReadOnly = True
        Me.DataGridViewLinkColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewLinkColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.HeaderText = "WLAN Profile"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn18
        Me.DataGridViewTextBoxColumn18.HeaderText = "Guest User"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'panelwlannew
        Me.panelwlannew.AutoScroll = True
        Me.panelwlannew.Controls.Add(Me.tabwlan)
        Me.panelwlannew.Controls.Add(Me.cbowlanid)
        Me.panelwlannew.Controls.Add(Me.lblwlanid)
        Me.panelwlannew.Controls.Add(Me.txtwlanssid)
        Me.panelwlannew.Controls.Add(Me.lblwlanssid)
        Me.panelwlannew.Controls.Add(Me.txtwlanprofname)
        Me.panelwlannew.Controls.Add(Me.lblwlanprfname)
        Me.panelwlannew.Controls.Add(Me.cbowlantype)
        Me.panelwlannew.Controls.Add(Me.lblwlantype)
        Me.panelwlannew.Controls.Add(Me.butwlansapply)
        Me.panelwlannew.Controls.Add(Me.butwlansback)
        Me.panelwlannew.Controls.Add(Me.lblwlannew)
        Me.panelwlannew.Location = New System.Drawing.Point(557, 77)
        Me.panelwlannew.Name = "panelwlannew"
        Me.panelwlannew.Size = New System.Drawing.Size(139, 85)
        Me.panelwlannew.TabIndex = 10
        'tabwlan
        Me.tabwlan.Controls.Add(Me.TabPage1)
        Me.tabwlan.Controls.Add(Me.TabPage2)
        Me.tabwlan.Controls.Add(Me.TabPage3)
        Me.tabwlan.Controls.Add(Me.TabPage4)
        Me.tabwlan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabwlan.Location = New System.Drawing.Point(14, 178)
        Me.tabwlan.Name = "tabwlan"
        Me.tabwlan.SelectedIndex = 0
        Me.tabwlan.Size = New System.Drawing.Size(305, 245)
        Me.tabwlan.TabIndex = 26
        'TabPage1
        Me.TabPage1.Controls.Add(Me.chkvlanfeature)
        Me.TabPage1.Controls.Add(Me.chkbroadcastssid)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.cbointerfacegroup)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.cboradiopolicy)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.chkwlanstatus)
        Me.TabPage1.Controls.Add(Me.lblssid)
        Me.TabPage1.Controls.Add(Me.lblwlantype1)
        Me.TabPage1.Controls.Add(Me.lblwlanprofname)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(297, 216)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        'chkvlanfeature
        Me.chkvlanfeature.AutoSize = True
        Me.chkvlanfeature.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkvlanfeature.Location = New System.Drawing.Point(180, 235)
        Me.chkvlanfeature.Name = "chkvlanfeature"
        Me.chkvlanfeature.Size = New System.Drawing.Size(69, 19)
        Me.chkvlanfeature.TabIndex = 35
        Me.chkvlanfeature.Text = "Enabled"
        Me.chkvlanfeature.UseVisualStyleBackColor = True
        'chkbroadcastssid
        Me.chkbroadcastssid.AutoSize = True
        Me.chkbroadcastssid.Checked = True
        Me.chkbroadcastssid.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbroadcastssid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbroadcastssid.Location = New System.Drawing.Point(180, 263)
        Me.chkbroadcastssid.Name = "chkbroadcastssid"
        Me.chkbroadcastssid.Size = New System.Drawing.Size(69, 19)
        Me.chkbroadcastssid.TabIndex = 34
        Me.chkbroadcastssid.Text = "Enabled"
        Me.chkbroadcastssid.UseVisualStyleBackColor = True
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 267)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(91, 15)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = "Broadcast SSID"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 239)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(138, 15)
        Me.Label30.TabIndex = 32
        Me.Label30.Text = "Multicast VLAN Feature"
        'cbointerfacegroup
        Me.cbointerfacegroup.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbointerfacegroup.FormattingEnabled = True
        Me.cbointerfacegroup.Items.AddRange(New Object() {"Management"})
        Me.cbointerfacegroup.Location = New System.Drawing.Point(169, 202)
        Me.cbointerfacegroup.Name = "cbointerfacegroup"
        Me.cbointerfacegroup.Size = New System.Drawing.Size(142, 23)
        Me.cbointerfacegroup.TabIndex = 31
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 209)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(157, 15)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "Interface/Interface Group(G)"
        'cboradiopolicy
        Me.cboradiopolicy.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboradiopolicy.FormattingEnabled = True
        Me.cboradiopolicy.Items.AddRange(New Object() {"All", "802.11a only", "802.11a/g only", "802.11g only", "802.11b/g only"})
        Me.cboradiopolicy.Location = New System.Drawing.Point(169, 169)
        Me.cboradiopolicy.Name = "cboradiopolicy"
        Me.cboradiopolicy.Size = New System.Drawing.Size(142, 23)
        Me.cboradiopolicy.TabIndex = 29
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 177)
    End Sub

End Class
