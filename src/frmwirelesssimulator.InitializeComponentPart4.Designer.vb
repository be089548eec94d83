Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lblsnmpsyssummary.TabIndex = 1
        Me.lblsnmpsyssummary.Text = "SNMP System Summary"
        '
        'panelsyslog
        '
        Me.panelsyslog.Controls.Add(Me.chksyslogtraceinfo)
        Me.panelsyslog.Controls.Add(Me.chksyslogfileinfo)
        Me.panelsyslog.Controls.Add(Me.lblsyslogtraceinfo)
        Me.panelsyslog.Controls.Add(Me.lblsyslogfileinfo)
        Me.panelsyslog.Controls.Add(Me.lblconsoleloglevel)
        Me.panelsyslog.Controls.Add(Me.lblmsgloginfo)
        Me.panelsyslog.Controls.Add(Me.cboconsoleloglevel)
        Me.panelsyslog.Controls.Add(Me.cbobufloglevel)
        Me.panelsyslog.Controls.Add(Me.cbosyslogfacility)
        Me.panelsyslog.Controls.Add(Me.cbosysloglevel)
        Me.panelsyslog.Controls.Add(Me.lblbufloglevel)
        Me.panelsyslog.Controls.Add(Me.lblsyslogfacility)
        Me.panelsyslog.Controls.Add(Me.lblsysloglevel)
        Me.panelsyslog.Controls.Add(Me.lblsyslogserver)
        Me.panelsyslog.Controls.Add(Me.butsyslogapply)
        Me.panelsyslog.Controls.Add(Me.butsyslogadd)
        Me.panelsyslog.Controls.Add(Me.txtsyslogserveripaddress)
        Me.panelsyslog.Controls.Add(Me.lblsyslogserveripaddress)
        Me.panelsyslog.Controls.Add(Me.lblsysloginfo)
        Me.panelsyslog.Location = New System.Drawing.Point(412, 212)
        Me.panelsyslog.Name = "panelsyslog"
        Me.panelsyslog.Size = New System.Drawing.Size(122, 56)
        Me.panelsyslog.TabIndex = 1
        '
        'chksyslogtraceinfo
        '
        Me.chksyslogtraceinfo.AutoSize = True
        Me.chksyslogtraceinfo.Location = New System.Drawing.Point(195, 333)
        Me.chksyslogtraceinfo.Name = "chksyslogtraceinfo"
        Me.chksyslogtraceinfo.Size = New System.Drawing.Size(15, 14)
        Me.chksyslogtraceinfo.TabIndex = 41
        Me.chksyslogtraceinfo.UseVisualStyleBackColor = True
        '
        'chksyslogfileinfo
        '
        Me.chksyslogfileinfo.AutoSize = True
        Me.chksyslogfileinfo.Location = New System.Drawing.Point(195, 307)
        Me.chksyslogfileinfo.Name = "chksyslogfileinfo"
        Me.chksyslogfileinfo.Size = New System.Drawing.Size(15, 14)
        Me.chksyslogfileinfo.TabIndex = 40
        Me.chksyslogfileinfo.UseVisualStyleBackColor = True
        '
        'lblsyslogtraceinfo
        '
        Me.lblsyslogtraceinfo.AutoSize = True
        Me.lblsyslogtraceinfo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsyslogtraceinfo.Location = New System.Drawing.Point(46, 332)
        Me.lblsyslogtraceinfo.Name = "lblsyslogtraceinfo"
        Me.lblsyslogtraceinfo.Size = New System.Drawing.Size(62, 15)
        Me.lblsyslogtraceinfo.TabIndex = 39
        Me.lblsyslogtraceinfo.Text = "Trace Info"
        '
        'lblsyslogfileinfo
        '
        Me.lblsyslogfileinfo.AutoSize = True
        Me.lblsyslogfileinfo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsyslogfileinfo.Location = New System.Drawing.Point(46, 307)
        Me.lblsyslogfileinfo.Name = "lblsyslogfileinfo"
        Me.lblsyslogfileinfo.Size = New System.Drawing.Size(51, 15)
        Me.lblsyslogfileinfo.TabIndex = 38
        Me.lblsyslogfileinfo.Text = "File Info"
        '
        'lblconsoleloglevel
        '
        Me.lblconsoleloglevel.AutoSize = True
        Me.lblconsoleloglevel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblconsoleloglevel.Location = New System.Drawing.Point(46, 275)
        Me.lblconsoleloglevel.Name = "lblconsoleloglevel"
        Me.lblconsoleloglevel.Size = New System.Drawing.Size(107, 15)
        Me.lblconsoleloglevel.TabIndex = 37
        Me.lblconsoleloglevel.Text = "Console Log Level"
        '
        'lblmsgloginfo
        '
        Me.lblmsgloginfo.AutoSize = True
        Me.lblmsgloginfo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmsgloginfo.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblmsgloginfo.Location = New System.Drawing.Point(21, 213)
        Me.lblmsgloginfo.Name = "lblmsgloginfo"
        Me.lblmsgloginfo.Size = New System.Drawing.Size(165, 19)
        Me.lblmsgloginfo.TabIndex = 36
        Me.lblmsgloginfo.Text = "Msg Log Configuration"
        '
        'cboconsoleloglevel
        '
        Me.cboconsoleloglevel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboconsoleloglevel.FormattingEnabled = True
        Me.cboconsoleloglevel.Location = New System.Drawing.Point(195, 270)
        Me.cboconsoleloglevel.Name = "cboconsoleloglevel"
        Me.cboconsoleloglevel.Size = New System.Drawing.Size(151, 23)
        Me.cboconsoleloglevel.TabIndex = 35
        '
        'cbobufloglevel
        '
        Me.cbobufloglevel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbobufloglevel.FormattingEnabled = True
        Me.cbobufloglevel.Location = New System.Drawing.Point(195, 241)
        Me.cbobufloglevel.Name = "cbobufloglevel"
        Me.cbobufloglevel.Size = New System.Drawing.Size(151, 23)
        Me.cbobufloglevel.TabIndex = 34
        '
        'cbosyslogfacility
        '
        Me.cbosyslogfacility.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosyslogfacility.FormattingEnabled = True
        Me.cbosyslogfacility.Location = New System.Drawing.Point(195, 162)
        Me.cbosyslogfacility.Name = "cbosyslogfacility"
        Me.cbosyslogfacility.Size = New System.Drawing.Size(151, 23)
        Me.cbosyslogfacility.TabIndex = 33
        '
        'cbosysloglevel
        '
        Me.cbosysloglevel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosysloglevel.FormattingEnabled = True
        Me.cbosysloglevel.Location = New System.Drawing.Point(195, 131)
        Me.cbosysloglevel.Name = "cbosysloglevel"
        Me.cbosysloglevel.Size = New System.Drawing.Size(151, 23)
        Me.cbosysloglevel.TabIndex = 32
        '
        'lblbufloglevel
        '
        Me.lblbufloglevel.AutoSize = True
        Me.lblbufloglevel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbufloglevel.Location = New System.Drawing.Point(46, 244)
        Me.lblbufloglevel.Name = "lblbufloglevel"
        Me.lblbufloglevel.Size = New System.Drawing.Size(109, 15)
        Me.lblbufloglevel.TabIndex = 31
        Me.lblbufloglevel.Text = "Buffered Log Level"
        '
        'lblsyslogfacility
        '
        Me.lblsyslogfacility.AutoSize = True
        Me.lblsyslogfacility.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsyslogfacility.Location = New System.Drawing.Point(46, 165)
        Me.lblsyslogfacility.Name = "lblsyslogfacility"
        Me.lblsyslogfacility.Size = New System.Drawing.Size(86, 15)
        Me.lblsyslogfacility.TabIndex = 30
        Me.lblsyslogfacility.Text = "Syslog Facility"
        '
        'lblsysloglevel
        '
        Me.lblsysloglevel.AutoSize = True
        Me.lblsysloglevel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsysloglevel.Location = New System.Drawing.Point(46, 133)
        Me.lblsysloglevel.Name = "lblsysloglevel"
        Me.lblsysloglevel.Size = New System.Drawing.Size(76, 15)
        Me.lblsysloglevel.TabIndex = 29
        Me.lblsysloglevel.Text = "Syslog Level"
        '
        'lblsyslogserver
        '
        Me.lblsyslogserver.AutoSize = True
        Me.lblsyslogserver.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsyslogserver.Location = New System.Drawing.Point(22, 97)
        Me.lblsyslogserver.Name = "lblsyslogserver"
        Me.lblsyslogserver.Size = New System.Drawing.Size(84, 15)
        Me.lblsyslogserver.TabIndex = 28
        Me.lblsyslogserver.Text = "Syslog Server"
        '
        'butsyslogapply
        '
        Me.butsyslogapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butsyslogapply.Location = New System.Drawing.Point(599, 10)
        Me.butsyslogapply.Name = "butsyslogapply"
        Me.butsyslogapply.Size = New System.Drawing.Size(86, 29)
        Me.butsyslogapply.TabIndex = 27
        Me.butsyslogapply.Text = "Apply"
        Me.butsyslogapply.UseVisualStyleBackColor = True
        '
        'butsyslogadd
        '
        Me.butsyslogadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butsyslogadd.Location = New System.Drawing.Point(350, 24)
        Me.butsyslogadd.Name = "butsyslogadd"
        Me.butsyslogadd.Size = New System.Drawing.Size(86, 29)
        Me.butsyslogadd.TabIndex = 26
        Me.butsyslogadd.Text = "Add"
        Me.butsyslogadd.UseVisualStyleBackColor = True
        '
        'txtsyslogserveripaddress
        '
        Me.txtsyslogserveripaddress.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsyslogserveripaddress.Location = New System.Drawing.Point(195, 56)
        Me.txtsyslogserveripaddress.Name = "txtsyslogserveripaddress"
        Me.txtsyslogserveripaddress.Size = New System.Drawing.Size(151, 22)
        Me.txtsyslogserveripaddress.TabIndex = 25
        '
        'lblsyslogserveripaddress
        '
        Me.lblsyslogserveripaddress.AutoSize = True
        Me.lblsyslogserveripaddress.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsyslogserveripaddress.Location = New System.Drawing.Point(46, 59)
        Me.lblsyslogserveripaddress.Name = "lblsyslogserveripaddress"
        Me.lblsyslogserveripaddress.Size = New System.Drawing.Size(143, 15)
        Me.lblsyslogserveripaddress.TabIndex = 24
        Me.lblsyslogserveripaddress.Text = "Syslog Server IP Address"
        '
        'lblsysloginfo
        '
        Me.lblsysloginfo.AutoSize = True
        Me.lblsysloginfo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsysloginfo.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblsysloginfo.Location = New System.Drawing.Point(21, 14)
        Me.lblsysloginfo.Name = "lblsysloginfo"
        Me.lblsysloginfo.Size = New System.Drawing.Size(148, 19)
        Me.lblsysloginfo.TabIndex = 23
        Me.lblsysloginfo.Text = "Syslog Configuration"
        '
        'panelmgmtserialport
        '
        Me.panelmgmtserialport.Controls.Add(Me.Button1)
        Me.panelmgmtserialport.Controls.Add(Me.lblmgmtparity)
        Me.panelmgmtserialport.Controls.Add(Me.lblmgmtstopbits)
        Me.panelmgmtserialport.Controls.Add(Me.lblflowcontrol)
        Me.panelmgmtserialport.Controls.Add(Me.lblcharactersize)
        Me.panelmgmtserialport.Controls.Add(Me.cbobaudrate)
        Me.panelmgmtserialport.Controls.Add(Me.lblbaudrate)
        Me.panelmgmtserialport.Controls.Add(Me.txtserportlogintimeout)
        Me.panelmgmtserialport.Controls.Add(Me.lblserportlogintimeout)
        Me.panelmgmtserialport.Controls.Add(Me.lblmgmtserialport)
        Me.panelmgmtserialport.Location = New System.Drawing.Point(552, 245)
        Me.panelmgmtserialport.Name = "panelmgmtserialport"
        Me.panelmgmtserialport.Size = New System.Drawing.Size(122, 61)
        Me.panelmgmtserialport.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(435, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 29)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Apply"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lblmgmtparity
        '
        Me.lblmgmtparity.AutoSize = True
        Me.lblmgmtparity.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmgmtparity.Location = New System.Drawing.Point(34, 231)
        Me.lblmgmtparity.Name = "lblmgmtparity"
        Me.lblmgmtparity.Size = New System.Drawing.Size(38, 15)
        Me.lblmgmtparity.TabIndex = 9
        Me.lblmgmtparity.Text = "Parity"
        '
        'lblmgmtstopbits
        '
        Me.lblmgmtstopbits.AutoSize = True
        Me.lblmgmtstopbits.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmgmtstopbits.Location = New System.Drawing.Point(34, 201)
        Me.lblmgmtstopbits.Name = "lblmgmtstopbits"
        Me.lblmgmtstopbits.Size = New System.Drawing.Size(56, 15)
        Me.lblmgmtstopbits.TabIndex = 8
        Me.lblmgmtstopbits.Text = "Stop Bits"
        '
        'lblflowcontrol
        '
        Me.lblflowcontrol.AutoSize = True
        Me.lblflowcontrol.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblflowcontrol.Location = New System.Drawing.Point(34, 166)
        Me.lblflowcontrol.Name = "lblflowcontrol"
        Me.lblflowcontrol.Size = New System.Drawing.Size(76, 15)
        Me.lblflowcontrol.TabIndex = 7
        Me.lblflowcontrol.Text = "Flow Control"
        '
        'lblcharactersize
        '
        Me.lblcharactersize.AutoSize = True
        Me.lblcharactersize.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcharactersize.Location = New System.Drawing.Point(34, 131)
        Me.lblcharactersize.Name = "lblcharactersize"
        Me.lblcharactersize.Size = New System.Drawing.Size(113, 15)
        Me.lblcharactersize.TabIndex = 6
        Me.lblcharactersize.Text = "Character Size (bits)"
        '
        'cbobaudrate
        '
        Me.cbobaudrate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbobaudrate.FormattingEnabled = True
        Me.cbobaudrate.Location = New System.Drawing.Point(253, 88)
        Me.cbobaudrate.Name = "cbobaudrate"
        Me.cbobaudrate.Size = New System.Drawing.Size(90, 23)
        Me.cbobaudrate.TabIndex = 5
        '
        'lblbaudrate
        '
        Me.lblbaudrate.AutoSize = True
        Me.lblbaudrate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbaudrate.Location = New System.Drawing.Point(34, 91)
        Me.lblbaudrate.Name = "lblbaudrate"
        Me.lblbaudrate.Size = New System.Drawing.Size(93, 15)
        Me.lblbaudrate.TabIndex = 4
        Me.lblbaudrate.Text = "Baud Rate (bps)"
        '
        'txtserportlogintimeout
        '
        Me.txtserportlogintimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtserportlogintimeout.Location = New System.Drawing.Point(253, 52)
        Me.txtserportlogintimeout.Name = "txtserportlogintimeout"
        Me.txtserportlogintimeout.Size = New System.Drawing.Size(90, 22)
        Me.txtserportlogintimeout.TabIndex = 3
        '
        'lblserportlogintimeout
        '
        Me.lblserportlogintimeout.AutoSize = True
        Me.lblserportlogintimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblserportlogintimeout.Location = New System.Drawing.Point(34, 55)
        Me.lblserportlogintimeout.Name = "lblserportlogintimeout"
        Me.lblserportlogintimeout.Size = New System.Drawing.Size(199, 15)
        Me.lblserportlogintimeout.TabIndex = 2
        Me.lblserportlogintimeout.Text = "Serial Port Login Timeout (Seconds)"
        '
        'lblmgmtserialport
        '
        Me.lblmgmtserialport.AutoSize = True
        Me.lblmgmtserialport.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmgmtserialport.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblmgmtserialport.Location = New System.Drawing.Point(16, 14)
        Me.lblmgmtserialport.Name = "lblmgmtserialport"
        Me.lblmgmtserialport.Size = New System.Drawing.Size(158, 19)
        Me.lblmgmtserialport.TabIndex = 1
        Me.lblmgmtserialport.Text = "Serial Port Configuration"
        '
        'panelcommsettime
        '
        Me.panelcommsettime.Controls.Add(Me.butcommsettimezone)
        Me.panelcommsettime.Controls.Add(Me.butcommsetdatetime)
        Me.panelcommsettime.Controls.Add(Me.lblcommsettime)
        Me.panelcommsettime.Controls.Add(Me.lblcommcurtime1)
        Me.panelcommsettime.Controls.Add(Me.lblcommdeltamins)
        Me.panelcommsettime.Controls.Add(Me.txtcommdeltamins)
        Me.panelcommsettime.Controls.Add(Me.txtcommdeltahours)
        Me.panelcommsettime.Controls.Add(Me.lblcommdeltahours)
        Me.panelcommsettime.Controls.Add(Me.txtcommseconds)
        Me.panelcommsettime.Controls.Add(Me.txtcommminutes)
        Me.panelcommsettime.Controls.Add(Me.cbocommhour)
        Me.panelcommsettime.Controls.Add(Me.txtcommyear)
        Me.panelcommsettime.Controls.Add(Me.cbocommday)
        Me.panelcommsettime.Controls.Add(Me.cbocommmonth)
        Me.panelcommsettime.Controls.Add(Me.lblcommdelta)
        Me.panelcommsettime.Controls.Add(Me.lblcommtimezone)
        Me.panelcommsettime.Controls.Add(Me.lblcommseconds)
        Me.panelcommsettime.Controls.Add(Me.lblcommminutes)
        Me.panelcommsettime.Controls.Add(Me.lblcommhour)
        Me.panelcommsettime.Controls.Add(Me.lblcommtime)
        Me.panelcommsettime.Controls.Add(Me.lblcommyear)
        Me.panelcommsettime.Controls.Add(Me.lblcommday)
        Me.panelcommsettime.Controls.Add(Me.lblcommmonth)
        Me.panelcommsettime.Controls.Add(Me.lblcommdate)
        Me.panelcommsettime.Controls.Add(Me.lblcommcurtime)
        Me.panelcommsettime.Location = New System.Drawing.Point(547, 9)
        Me.panelcommsettime.Name = "panelcommsettime"
        Me.panelcommsettime.Size = New System.Drawing.Size(124, 53)
        Me.panelcommsettime.TabIndex = 1
        '
        'butcommsettimezone
        '
        Me.butcommsettimezone.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butcommsettimezone.Location = New System.Drawing.Point(540, 15)
        Me.butcommsettimezone.Name = "butcommsettimezone"
        Me.butcommsettimezone.Size = New System.Drawing.Size(96, 29)
        Me.butcommsettimezone.TabIndex = 24
        Me.butcommsettimezone.Text = "Set Timezone"
        Me.butcommsettimezone.UseVisualStyleBackColor = True
        '
        'butcommsetdatetime
        '
        Me.butcommsetdatetime.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butcommsetdatetime.Location = New System.Drawing.Point(418, 15)
        Me.butcommsetdatetime.Name = "butcommsetdatetime"
        Me.butcommsetdatetime.Size = New System.Drawing.Size(116, 29)
        Me.butcommsetdatetime.TabIndex = 23
        Me.butcommsetdatetime.Text = "Set Date and Time"
        Me.butcommsetdatetime.UseVisualStyleBackColor = True
        '
        'lblcommsettime
        '
        Me.lblcommsettime.AutoSize = True
        Me.lblcommsettime.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommsettime.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblcommsettime.Location = New System.Drawing.Point(28, 10)
        Me.lblcommsettime.Name = "lblcommsettime"
        Me.lblcommsettime.Size = New System.Drawing.Size(69, 19)
        Me.lblcommsettime.TabIndex = 22
        Me.lblcommsettime.Text = "Set Time"
        '
        'lblcommcurtime1
        '
        Me.lblcommcurtime1.AutoSize = True
        Me.lblcommcurtime1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommcurtime1.Location = New System.Drawing.Point(176, 47)
        Me.lblcommcurtime1.Name = "lblcommcurtime1"
        Me.lblcommcurtime1.Size = New System.Drawing.Size(67, 15)
        Me.lblcommcurtime1.TabIndex = 21
        Me.lblcommcurtime1.Text = "currenttime"
        '
        'lblcommdeltamins
        '
        Me.lblcommdeltamins.AutoSize = True
        Me.lblcommdeltamins.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommdeltamins.Location = New System.Drawing.Point(294, 362)
        Me.lblcommdeltamins.Name = "lblcommdeltamins"
        Me.lblcommdeltamins.Size = New System.Drawing.Size(35, 15)
        Me.lblcommdeltamins.TabIndex = 20
        Me.lblcommdeltamins.Text = "Mins"
        '
        'txtcommdeltamins
        '
        Me.txtcommdeltamins.Location = New System.Drawing.Point(338, 360)
        Me.txtcommdeltamins.Name = "txtcommdeltamins"
        Me.txtcommdeltamins.ReadOnly = True
        Me.txtcommdeltamins.Size = New System.Drawing.Size(55, 20)
        Me.txtcommdeltamins.TabIndex = 19
        Me.txtcommdeltamins.Text = "0"
        '
        'txtcommdeltahours
        '
        Me.txtcommdeltahours.Location = New System.Drawing.Point(220, 360)
        Me.txtcommdeltahours.Name = "txtcommdeltahours"
        Me.txtcommdeltahours.ReadOnly = True
        Me.txtcommdeltahours.Size = New System.Drawing.Size(55, 20)
        Me.txtcommdeltahours.TabIndex = 18
        Me.txtcommdeltahours.Text = "0"
        '
        'lblcommdeltahours
        '
        Me.lblcommdeltahours.AutoSize = True
        Me.lblcommdeltahours.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommdeltahours.Location = New System.Drawing.Point(176, 362)
        Me.lblcommdeltahours.Name = "lblcommdeltahours"
        Me.lblcommdeltahours.Size = New System.Drawing.Size(38, 15)
        Me.lblcommdeltahours.TabIndex = 17
        Me.lblcommdeltahours.Text = "hours"
        '
        'txtcommseconds
        '
        Me.txtcommseconds.Location = New System.Drawing.Point(179, 291)
        Me.txtcommseconds.Name = "txtcommseconds"
        Me.txtcommseconds.Size = New System.Drawing.Size(55, 20)
        Me.txtcommseconds.TabIndex = 16
        '
        'txtcommminutes
        '
        Me.txtcommminutes.Location = New System.Drawing.Point(179, 265)
        Me.txtcommminutes.Name = "txtcommminutes"
        Me.txtcommminutes.Size = New System.Drawing.Size(55, 20)
        Me.txtcommminutes.TabIndex = 15
        '
        'cbocommhour
        '
        Me.cbocommhour.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbocommhour.FormattingEnabled = True
        Me.cbocommhour.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cbocommhour.Location = New System.Drawing.Point(179, 232)
        Me.cbocommhour.Name = "cbocommhour"
        Me.cbocommhour.Size = New System.Drawing.Size(55, 23)
        Me.cbocommhour.TabIndex = 14
        '
        'txtcommyear
        '
        Me.txtcommyear.Location = New System.Drawing.Point(179, 165)
        Me.txtcommyear.Name = "txtcommyear"
        Me.txtcommyear.Size = New System.Drawing.Size(96, 20)
        Me.txtcommyear.TabIndex = 13
        '
        'cbocommday
        '
        Me.cbocommday.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbocommday.FormattingEnabled = True
        Me.cbocommday.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cbocommday.Location = New System.Drawing.Point(179, 136)
        Me.cbocommday.Name = "cbocommday"
        Me.cbocommday.Size = New System.Drawing.Size(55, 23)
        Me.cbocommday.TabIndex = 12
        '
        'cbocommmonth
        '
        Me.cbocommmonth.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbocommmonth.FormattingEnabled = True
        Me.cbocommmonth.Items.AddRange(New Object() {"Janaury", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
        Me.cbocommmonth.Location = New System.Drawing.Point(179, 103)
        Me.cbocommmonth.Name = "cbocommmonth"
        Me.cbocommmonth.Size = New System.Drawing.Size(105, 23)
        Me.cbocommmonth.TabIndex = 11
        '
        'lblcommdelta
        '
        Me.lblcommdelta.AutoSize = True
        Me.lblcommdelta.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommdelta.Location = New System.Drawing.Point(91, 360)
        Me.lblcommdelta.Name = "lblcommdelta"
        Me.lblcommdelta.Size = New System.Drawing.Size(35, 15)
        Me.lblcommdelta.TabIndex = 10
        Me.lblcommdelta.Text = "Delta"
        '
        'lblcommtimezone
        '
        Me.lblcommtimezone.AutoSize = True
        Me.lblcommtimezone.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommtimezone.Location = New System.Drawing.Point(32, 330)
        Me.lblcommtimezone.Name = "lblcommtimezone"
        Me.lblcommtimezone.Size = New System.Drawing.Size(79, 17)
        Me.lblcommtimezone.TabIndex = 9
        Me.lblcommtimezone.Text = "Time Zone"
        '
        'lblcommseconds
        '
        Me.lblcommseconds.AutoSize = True
        Me.lblcommseconds.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommseconds.Location = New System.Drawing.Point(71, 293)
        Me.lblcommseconds.Name = "lblcommseconds"
        Me.lblcommseconds.Size = New System.Drawing.Size(53, 15)
        Me.lblcommseconds.TabIndex = 8
        Me.lblcommseconds.Text = "Seconds"
        '
        'lblcommminutes
        '
        Me.lblcommminutes.AutoSize = True
        Me.lblcommminutes.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommminutes.Location = New System.Drawing.Point(71, 264)
        Me.lblcommminutes.Name = "lblcommminutes"
        Me.lblcommminutes.Size = New System.Drawing.Size(52, 15)
        Me.lblcommminutes.TabIndex = 7
        Me.lblcommminutes.Text = "Minutes"
        '
        'lblcommhour
        '
        Me.lblcommhour.AutoSize = True
        Me.lblcommhour.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommhour.Location = New System.Drawing.Point(71, 235)
        Me.lblcommhour.Name = "lblcommhour"
        Me.lblcommhour.Size = New System.Drawing.Size(34, 15)
        Me.lblcommhour.TabIndex = 6
        Me.lblcommhour.Text = "Hour"
        '
        'lblcommtime
        '
        Me.lblcommtime.AutoSize = True
        Me.lblcommtime.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommtime.Location = New System.Drawing.Point(29, 202)
        Me.lblcommtime.Name = "lblcommtime"
        Me.lblcommtime.Size = New System.Drawing.Size(42, 17)
        Me.lblcommtime.TabIndex = 5
        Me.lblcommtime.Text = "Time"
        '
        'lblcommyear
        '
        Me.lblcommyear.AutoSize = True
        Me.lblcommyear.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommyear.Location = New System.Drawing.Point(71, 167)
        Me.lblcommyear.Name = "lblcommyear"
        Me.lblcommyear.Size = New System.Drawing.Size(30, 15)
        Me.lblcommyear.TabIndex = 4
        Me.lblcommyear.Text = "Year"
        '
        'lblcommday
        '
        Me.lblcommday.AutoSize = True
        Me.lblcommday.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommday.Location = New System.Drawing.Point(72, 139)
        Me.lblcommday.Name = "lblcommday"
        Me.lblcommday.Size = New System.Drawing.Size(29, 15)
        Me.lblcommday.TabIndex = 3
        Me.lblcommday.Text = "Day"
        '
        'lblcommmonth
        '
        Me.lblcommmonth.AutoSize = True
        Me.lblcommmonth.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommmonth.Location = New System.Drawing.Point(71, 105)
        Me.lblcommmonth.Name = "lblcommmonth"
        Me.lblcommmonth.Size = New System.Drawing.Size(44, 15)
        Me.lblcommmonth.TabIndex = 2
        Me.lblcommmonth.Text = "Month"
        '
        'lblcommdate
        '
        Me.lblcommdate.AutoSize = True
        Me.lblcommdate.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommdate.Location = New System.Drawing.Point(32, 79)
        Me.lblcommdate.Name = "lblcommdate"
        Me.lblcommdate.Size = New System.Drawing.Size(39, 17)
        Me.lblcommdate.TabIndex = 1
        Me.lblcommdate.Text = "Date"
        '
        'lblcommcurtime
        '
        Me.lblcommcurtime.AutoSize = True
        Me.lblcommcurtime.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommcurtime.Location = New System.Drawing.Point(29, 45)
        Me.lblcommcurtime.Name = "lblcommcurtime"
        Me.lblcommcurtime.Size = New System.Drawing.Size(98, 17)
        Me.lblcommcurtime.TabIndex = 0
        Me.lblcommcurtime.Text = "Current Time"
        '
        'panelmanagment
        '
        Me.panelmanagment.AutoScroll = True
        Me.panelmanagment.Controls.Add(Me.buttelnetsshnew)
        Me.panelmanagment.Controls.Add(Me.txtmulticast2)
        Me.panelmanagment.Controls.Add(Me.txtmulticast1)
        Me.panelmanagment.Controls.Add(Me.chkmulticast2)
        Me.panelmanagment.Controls.Add(Me.chkmulticast1)
        Me.panelmanagment.Controls.Add(Me.buttelnetsshapply)
        Me.panelmanagment.Controls.Add(Me.cboallowsshsession)
        Me.panelmanagment.Controls.Add(Me.cboallowtelnetsesion)
        Me.panelmanagment.Controls.Add(Me.cbomaxtelnetsession)
        Me.panelmanagment.Controls.Add(Me.lblallowsshsession)
        Me.panelmanagment.Controls.Add(Me.txttelnetlogintime)
        Me.panelmanagment.Controls.Add(Me.lblallowtelnetsession)
        Me.panelmanagment.Controls.Add(Me.lblmaxtelnetsessions)
        Me.panelmanagment.Controls.Add(Me.lbltelnetlogintime)
        Me.panelmanagment.Controls.Add(Me.lblmanagementtelnetssh)
        Me.panelmanagment.Location = New System.Drawing.Point(414, 274)
        Me.panelmanagment.Name = "panelmanagment"
        Me.panelmanagment.Size = New System.Drawing.Size(92, 76)
        Me.panelmanagment.TabIndex = 58
        '
        'buttelnetsshnew
        '
        Me.buttelnetsshnew.Location = New System.Drawing.Point(446, 17)
        Me.buttelnetsshnew.Name = "buttelnetsshnew"
        Me.buttelnetsshnew.Size = New System.Drawing.Size(86, 29)
        Me.buttelnetsshnew.TabIndex = 15
        Me.buttelnetsshnew.Text = "New"
        Me.buttelnetsshnew.UseVisualStyleBackColor = True
        '
        'txtmulticast2
        '
        Me.txtmulticast2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmulticast2.Location = New System.Drawing.Point(257, 152)
        Me.txtmulticast2.Name = "txtmulticast2"
        Me.txtmulticast2.Size = New System.Drawing.Size(65, 22)
        Me.txtmulticast2.TabIndex = 14
        '
        'txtmulticast1
        '
        Me.txtmulticast1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmulticast1.Location = New System.Drawing.Point(259, 124)
        Me.txtmulticast1.Name = "txtmulticast1"
        Me.txtmulticast1.Size = New System.Drawing.Size(65, 22)
        Me.txtmulticast1.TabIndex = 13
        '
        'chkmulticast2
        '
        Me.chkmulticast2.AutoSize = True
        Me.chkmulticast2.Location = New System.Drawing.Point(260, 96)
        Me.chkmulticast2.Name = "chkmulticast2"
        Me.chkmulticast2.Size = New System.Drawing.Size(15, 14)
        Me.chkmulticast2.TabIndex = 12
        Me.chkmulticast2.UseVisualStyleBackColor = True
        '
        'chkmulticast1
        '
        Me.chkmulticast1.AutoSize = True
        Me.chkmulticast1.Location = New System.Drawing.Point(259, 65)
        Me.chkmulticast1.Name = "chkmulticast1"
        Me.chkmulticast1.Size = New System.Drawing.Size(15, 14)
        Me.chkmulticast1.TabIndex = 11
        Me.chkmulticast1.UseVisualStyleBackColor = True
        '
        'buttelnetsshapply
        '
        Me.buttelnetsshapply.Location = New System.Drawing.Point(354, 17)
        Me.buttelnetsshapply.Name = "buttelnetsshapply"
        Me.buttelnetsshapply.Size = New System.Drawing.Size(86, 29)
        Me.buttelnetsshapply.TabIndex = 10
        Me.buttelnetsshapply.Text = "Apply"
        Me.buttelnetsshapply.UseVisualStyleBackColor = True
        '
        'cboallowsshsession
        '
        Me.cboallowsshsession.FormattingEnabled = True
        Me.cboallowsshsession.Items.AddRange(New Object() {"Yes", "No"})
        Me.cboallowsshsession.Location = New System.Drawing.Point(256, 152)
        Me.cboallowsshsession.Name = "cboallowsshsession"
        Me.cboallowsshsession.Size = New System.Drawing.Size(52, 21)
        Me.cboallowsshsession.TabIndex = 9
        '
        'cboallowtelnetsesion
        '
        Me.cboallowtelnetsesion.FormattingEnabled = True
        Me.cboallowtelnetsesion.Items.AddRange(New Object() {"Yes", "No"})
        Me.cboallowtelnetsesion.Location = New System.Drawing.Point(256, 125)
        Me.cboallowtelnetsesion.Name = "cboallowtelnetsesion"
        Me.cboallowtelnetsesion.Size = New System.Drawing.Size(52, 21)
        Me.cboallowtelnetsesion.TabIndex = 8
        '
        'cbomaxtelnetsession
        '
        Me.cbomaxtelnetsession.FormattingEnabled = True
        Me.cbomaxtelnetsession.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.cbomaxtelnetsession.Location = New System.Drawing.Point(256, 92)
        Me.cbomaxtelnetsession.Name = "cbomaxtelnetsession"
        Me.cbomaxtelnetsession.Size = New System.Drawing.Size(52, 21)
        Me.cbomaxtelnetsession.TabIndex = 7
        '
        'lblallowsshsession
        '
        Me.lblallowsshsession.AutoSize = True
        Me.lblallowsshsession.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblallowsshsession.Location = New System.Drawing.Point(20, 152)
        Me.lblallowsshsession.Name = "lblallowsshsession"
        Me.lblallowsshsession.Size = New System.Drawing.Size(143, 15)
        Me.lblallowsshsession.TabIndex = 6
        Me.lblallowsshsession.Text = "Allow New SSH Sessions"
        '
        'txttelnetlogintime
        '
        Me.txttelnetlogintime.BackColor = System.Drawing.SystemColors.Window
        Me.txttelnetlogintime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttelnetlogintime.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttelnetlogintime.Location = New System.Drawing.Point(256, 60)
        Me.txttelnetlogintime.Name = "txttelnetlogintime"
        Me.txttelnetlogintime.Size = New System.Drawing.Size(52, 22)
        Me.txttelnetlogintime.TabIndex = 5
        '
        'lblallowtelnetsession
        '
        Me.lblallowtelnetsession.AutoSize = True
        Me.lblallowtelnetsession.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblallowtelnetsession.Location = New System.Drawing.Point(20, 124)
        Me.lblallowtelnetsession.Name = "lblallowtelnetsession"
        Me.lblallowtelnetsession.Size = New System.Drawing.Size(126, 15)
        Me.lblallowtelnetsession.TabIndex = 4
        Me.lblallowtelnetsession.Text = "Allow Telnet Sessions"
        '
        'lblmaxtelnetsessions
        '
        Me.lblmaxtelnetsessions.AutoSize = True
        Me.lblmaxtelnetsessions.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmaxtelnetsessions.Location = New System.Drawing.Point(19, 94)
        Me.lblmaxtelnetsessions.Name = "lblmaxtelnetsessions"
        Me.lblmaxtelnetsessions.Size = New System.Drawing.Size(204, 15)
        Me.lblmaxtelnetsessions.TabIndex = 2
        Me.lblmaxtelnetsessions.Text = "Maximum Number of Telnet Sessions"
        '
        'lbltelnetlogintime
        '
        Me.lbltelnetlogintime.AutoSize = True
        Me.lbltelnetlogintime.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltelnetlogintime.Location = New System.Drawing.Point(19, 62)
        Me.lbltelnetlogintime.Name = "lbltelnetlogintime"
        Me.lbltelnetlogintime.Size = New System.Drawing.Size(174, 15)
        Me.lbltelnetlogintime.TabIndex = 1
        Me.lbltelnetlogintime.Text = "Telnet Login Timeout (minutes)"
        '
        'lblmanagementtelnetssh
        '
        Me.lblmanagementtelnetssh.AutoSize = True
        Me.lblmanagementtelnetssh.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmanagementtelnetssh.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblmanagementtelnetssh.Location = New System.Drawing.Point(18, 8)
        Me.lblmanagementtelnetssh.Name = "lblmanagementtelnetssh"
        Me.lblmanagementtelnetssh.Size = New System.Drawing.Size(165, 19)
        Me.lblmanagementtelnetssh.TabIndex = 0
        Me.lblmanagementtelnetssh.Text = "Telnet-SSH Configuration"
        '
        'panelcommands
        '
        Me.panelcommands.Controls.Add(Me.butcommanddownload)
        Me.panelcommands.Controls.Add(Me.butcommandclear)
        Me.panelcommands.Controls.Add(Me.lblcommandstext)
        Me.panelcommands.Controls.Add(Me.cbocommandtransfermode)
        Me.panelcommands.Controls.Add(Me.cbocommandfiletype)
        Me.panelcommands.Controls.Add(Me.txtcommandfilename)
        Me.panelcommands.Controls.Add(Me.txtcommandfilepath)
        Me.panelcommands.Controls.Add(Me.txtcommandtimeout)
        Me.panelcommands.Controls.Add(Me.txtcommandmaxretries)
        Me.panelcommands.Controls.Add(Me.txtcommandipaddress)
        Me.panelcommands.Controls.Add(Me.lblcommfilename)
        Me.panelcommands.Controls.Add(Me.lblcommfilepath)
        Me.panelcommands.Controls.Add(Me.lblcommtimeout)
        Me.panelcommands.Controls.Add(Me.lblcommmaxretries)
        Me.panelcommands.Controls.Add(Me.lblcommipaddr)
        Me.panelcommands.Controls.Add(Me.lblcommserverdetails)
        Me.panelcommands.Controls.Add(Me.lblcommtransmode)
        Me.panelcommands.Controls.Add(Me.lblcommfiletype)
        Me.panelcommands.Location = New System.Drawing.Point(5, 251)
        Me.panelcommands.Name = "panelcommands"
        Me.panelcommands.Size = New System.Drawing.Size(128, 61)
        Me.panelcommands.TabIndex = 7
        '
        'butcommanddownload
        '
        Me.butcommanddownload.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butcommanddownload.Location = New System.Drawing.Point(588, 20)
        Me.butcommanddownload.Name = "butcommanddownload"
        Me.butcommanddownload.Size = New System.Drawing.Size(86, 29)
        Me.butcommanddownload.TabIndex = 19
        Me.butcommanddownload.Text = "Download"
        Me.butcommanddownload.UseVisualStyleBackColor = True
        '
        'butcommandclear
        '
        Me.butcommandclear.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butcommandclear.Location = New System.Drawing.Point(495, 20)
        Me.butcommandclear.Name = "butcommandclear"
        Me.butcommandclear.Size = New System.Drawing.Size(86, 29)
        Me.butcommandclear.TabIndex = 18
        Me.butcommandclear.Text = "Clear"
        Me.butcommandclear.UseVisualStyleBackColor = True
        '
        'lblcommandstext
        '
        Me.lblcommandstext.AutoSize = True
        Me.lblcommandstext.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommandstext.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblcommandstext.Location = New System.Drawing.Point(31, 21)
        Me.lblcommandstext.Name = "lblcommandstext"
        Me.lblcommandstext.Size = New System.Drawing.Size(193, 19)
        Me.lblcommandstext.TabIndex = 17
        Me.lblcommandstext.Text = "Download File to Controller"
        '
        'cbocommandtransfermode
        '
        Me.cbocommandtransfermode.FormattingEnabled = True
        Me.cbocommandtransfermode.Items.AddRange(New Object() {"TFTP", "FTP"})
        Me.cbocommandtransfermode.Location = New System.Drawing.Point(184, 104)
        Me.cbocommandtransfermode.Name = "cbocommandtransfermode"
        Me.cbocommandtransfermode.Size = New System.Drawing.Size(124, 21)
        Me.cbocommandtransfermode.TabIndex = 16
        '
        'cbocommandfiletype
        '
        Me.cbocommandfiletype.FormattingEnabled = True
        Me.cbocommandfiletype.Items.AddRange(New Object() {"Code", "Configuration", "Signature File", "Webauth Bundle", "Vendor Device Certificate", "Vendor CA Certificate", "Login Banner"})
        Me.cbocommandfiletype.Location = New System.Drawing.Point(184, 73)
        Me.cbocommandfiletype.Name = "cbocommandfiletype"
        Me.cbocommandfiletype.Size = New System.Drawing.Size(124, 21)
        Me.cbocommandfiletype.TabIndex = 15
        '
        'txtcommandfilename
        '
        Me.txtcommandfilename.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcommandfilename.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcommandfilename.Location = New System.Drawing.Point(184, 300)
        Me.txtcommandfilename.Name = "txtcommandfilename"
        Me.txtcommandfilename.Size = New System.Drawing.Size(183, 22)
        Me.txtcommandfilename.TabIndex = 14
        '
        'txtcommandfilepath
        '
        Me.txtcommandfilepath.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcommandfilepath.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcommandfilepath.Location = New System.Drawing.Point(184, 270)
        Me.txtcommandfilepath.Name = "txtcommandfilepath"
        Me.txtcommandfilepath.Size = New System.Drawing.Size(183, 22)
        Me.txtcommandfilepath.TabIndex = 13
        '
        'txtcommandtimeout
        '
        Me.txtcommandtimeout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcommandtimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcommandtimeout.Location = New System.Drawing.Point(184, 237)
        Me.txtcommandtimeout.Name = "txtcommandtimeout"
        Me.txtcommandtimeout.Size = New System.Drawing.Size(183, 22)
        Me.txtcommandtimeout.TabIndex = 12
        '
        'txtcommandmaxretries
        '
        Me.txtcommandmaxretries.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcommandmaxretries.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcommandmaxretries.Location = New System.Drawing.Point(184, 204)
        Me.txtcommandmaxretries.Name = "txtcommandmaxretries"
        Me.txtcommandmaxretries.Size = New System.Drawing.Size(183, 22)
        Me.txtcommandmaxretries.TabIndex = 11
        '
        'txtcommandipaddress
        '
        Me.txtcommandipaddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcommandipaddress.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcommandipaddress.Location = New System.Drawing.Point(184, 175)
        Me.txtcommandipaddress.Name = "txtcommandipaddress"
        Me.txtcommandipaddress.Size = New System.Drawing.Size(183, 22)
        Me.txtcommandipaddress.TabIndex = 10
        '
        'lblcommfilename
        '
        Me.lblcommfilename.AutoSize = True
        Me.lblcommfilename.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommfilename.Location = New System.Drawing.Point(37, 300)
        Me.lblcommfilename.Name = "lblcommfilename"
        Me.lblcommfilename.Size = New System.Drawing.Size(59, 15)
        Me.lblcommfilename.TabIndex = 9
        Me.lblcommfilename.Text = "File Name"
        '
        'lblcommfilepath
        '
        Me.lblcommfilepath.AutoSize = True
        Me.lblcommfilepath.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommfilepath.Location = New System.Drawing.Point(37, 270)
        Me.lblcommfilepath.Name = "lblcommfilepath"
        Me.lblcommfilepath.Size = New System.Drawing.Size(53, 15)
        Me.lblcommfilepath.TabIndex = 8
        Me.lblcommfilepath.Text = "File Path"
        '
        'lblcommtimeout
        '
        Me.lblcommtimeout.AutoSize = True
        Me.lblcommtimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommtimeout.Location = New System.Drawing.Point(37, 239)
        Me.lblcommtimeout.Name = "lblcommtimeout"
        Me.lblcommtimeout.Size = New System.Drawing.Size(107, 15)
        Me.lblcommtimeout.TabIndex = 7
        Me.lblcommtimeout.Text = "Timeout (seconds)"
        '
        'lblcommmaxretries
        '
        Me.lblcommmaxretries.AutoSize = True
        Me.lblcommmaxretries.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommmaxretries.Location = New System.Drawing.Point(37, 207)
        Me.lblcommmaxretries.Name = "lblcommmaxretries"
        Me.lblcommmaxretries.Size = New System.Drawing.Size(94, 15)
        Me.lblcommmaxretries.TabIndex = 6
        Me.lblcommmaxretries.Text = "Maximum retries"
        '
        'lblcommipaddr
        '
        Me.lblcommipaddr.AutoSize = True
        Me.lblcommipaddr.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommipaddr.Location = New System.Drawing.Point(37, 175)
        Me.lblcommipaddr.Name = "lblcommipaddr"
        Me.lblcommipaddr.Size = New System.Drawing.Size(66, 15)
        Me.lblcommipaddr.TabIndex = 5
        Me.lblcommipaddr.Text = "IP Address"
        '
        'lblcommserverdetails
        '
        Me.lblcommserverdetails.AutoSize = True
        Me.lblcommserverdetails.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommserverdetails.Location = New System.Drawing.Point(37, 140)
        Me.lblcommserverdetails.Name = "lblcommserverdetails"
    End Sub

End Class
