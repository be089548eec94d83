Partial Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmwirelesssimulator))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'lblcommserverdetails
        '
        Me.lblcommserverdetails.Size = New System.Drawing.Size(86, 15)
        Me.lblcommserverdetails.TabIndex = 4
        Me.lblcommserverdetails.Text = "Server Details"
        '
        'lblcommtransmode
        '
        Me.lblcommtransmode.AutoSize = True
        Me.lblcommtransmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommtransmode.Location = New System.Drawing.Point(36, 106)
        Me.lblcommtransmode.Name = "lblcommtransmode"
        Me.lblcommtransmode.Size = New System.Drawing.Size(87, 15)
        Me.lblcommtransmode.TabIndex = 3
        Me.lblcommtransmode.Text = "Transfer Mode"
        '
        'lblcommfiletype
        '
        Me.lblcommfiletype.AutoSize = True
        Me.lblcommfiletype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcommfiletype.Location = New System.Drawing.Point(36, 73)
        Me.lblcommfiletype.Name = "lblcommfiletype"
        Me.lblcommfiletype.Size = New System.Drawing.Size(56, 15)
        Me.lblcommfiletype.TabIndex = 2
        Me.lblcommfiletype.Text = "File Type"
        '
        'panelmonitor
        '
        Me.panelmonitor.Controls.Add(Me.butaddgroup)
        Me.panelmonitor.Controls.Add(Me.lblmonitortext4)
        Me.panelmonitor.Controls.Add(Me.lblmonitortext5)
        Me.panelmonitor.Controls.Add(Me.lblmonitortext3)
        Me.panelmonitor.Controls.Add(Me.lblmonitortext2)
        Me.panelmonitor.Controls.Add(Me.lblmonitortext1)
        Me.panelmonitor.Controls.Add(Me.lblmonitortext)
        Me.panelmonitor.Location = New System.Drawing.Point(285, 85)
        Me.panelmonitor.Name = "panelmonitor"
        Me.panelmonitor.Size = New System.Drawing.Size(115, 72)
        Me.panelmonitor.TabIndex = 57
        '
        'butaddgroup
        '
        Me.butaddgroup.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butaddgroup.Location = New System.Drawing.Point(580, 8)
        Me.butaddgroup.Name = "butaddgroup"
        Me.butaddgroup.Size = New System.Drawing.Size(86, 29)
        Me.butaddgroup.TabIndex = 41
        Me.butaddgroup.Text = "Add Group"
        Me.butaddgroup.UseVisualStyleBackColor = True
        '
        'lblmonitortext4
        '
        Me.lblmonitortext4.AutoSize = True
        Me.lblmonitortext4.Location = New System.Drawing.Point(246, 44)
        Me.lblmonitortext4.Name = "lblmonitortext4"
        Me.lblmonitortext4.Size = New System.Drawing.Size(75, 13)
        Me.lblmonitortext4.TabIndex = 39
        Me.lblmonitortext4.TabStop = True
        Me.lblmonitortext4.Text = "[Change Filter]"
        '
        'lblmonitortext5
        '
        Me.lblmonitortext5.AutoSize = True
        Me.lblmonitortext5.Location = New System.Drawing.Point(339, 44)
        Me.lblmonitortext5.Name = "lblmonitortext5"
        Me.lblmonitortext5.Size = New System.Drawing.Size(62, 13)
        Me.lblmonitortext5.TabIndex = 40
        Me.lblmonitortext5.TabStop = True
        Me.lblmonitortext5.Text = "[Clear Filter]"
        '
        'lblmonitortext3
        '
        Me.lblmonitortext3.AutoSize = True
        Me.lblmonitortext3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmonitortext3.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblmonitortext3.Location = New System.Drawing.Point(18, 111)
        Me.lblmonitortext3.Name = "lblmonitortext3"
        Me.lblmonitortext3.Size = New System.Drawing.Size(98, 15)
        Me.lblmonitortext3.TabIndex = 38
        Me.lblmonitortext3.Text = "Local EAP Profiles"
        '
        'lblmonitortext2
        '
        Me.lblmonitortext2.AutoSize = True
        Me.lblmonitortext2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmonitortext2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmonitortext2.Location = New System.Drawing.Point(18, 60)
        Me.lblmonitortext2.Name = "lblmonitortext2"
        Me.lblmonitortext2.Size = New System.Drawing.Size(106, 15)
        Me.lblmonitortext2.TabIndex = 37
        Me.lblmonitortext2.Text = "Local EAP Profiles"
        '
        'lblmonitortext1
        '
        Me.lblmonitortext1.AutoSize = True
        Me.lblmonitortext1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmonitortext1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblmonitortext1.Location = New System.Drawing.Point(468, 31)
        Me.lblmonitortext1.Name = "lblmonitortext1"
        Me.lblmonitortext1.Size = New System.Drawing.Size(106, 15)
        Me.lblmonitortext1.TabIndex = 36
        Me.lblmonitortext1.Text = "Local EAP Profiles"
        '
        'lblmonitortext
        '
        Me.lblmonitortext.AutoSize = True
        Me.lblmonitortext.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmonitortext.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblmonitortext.Location = New System.Drawing.Point(17, 12)
        Me.lblmonitortext.Name = "lblmonitortext"
        Me.lblmonitortext.Size = New System.Drawing.Size(191, 19)
        Me.lblmonitortext.TabIndex = 35
        Me.lblmonitortext.Text = "CDP > Interface Neighbors"
        '
        'panelsecuritymacfilter
        '
        Me.panelsecuritymacfilter.Controls.Add(Me.chksecmacfilter1)
        Me.panelsecuritymacfilter.Controls.Add(Me.butsecmacfiltersearch)
        Me.panelsecuritymacfilter.Controls.Add(Me.txtsecmacfiltersearch)
        Me.panelsecuritymacfilter.Controls.Add(Me.butsecmacfilternew)
        Me.panelsecuritymacfilter.Controls.Add(Me.butsecmacfilterapply)
        Me.panelsecuritymacfilter.Controls.Add(Me.lblsecmacfilter3)
        Me.panelsecuritymacfilter.Controls.Add(Me.cbosecmacfilter2)
        Me.panelsecuritymacfilter.Controls.Add(Me.cbosecmacfilter1)
        Me.panelsecuritymacfilter.Controls.Add(Me.lblsecmacfilter2)
        Me.panelsecuritymacfilter.Controls.Add(Me.lblsecmacfilter1)
        Me.panelsecuritymacfilter.Controls.Add(Me.dgsecmacfilter)
        Me.panelsecuritymacfilter.Controls.Add(Me.lblseclocalmacfilters)
        Me.panelsecuritymacfilter.Controls.Add(Me.lblsecmacfiltertext)
        Me.panelsecuritymacfilter.Location = New System.Drawing.Point(262, 241)
        Me.panelsecuritymacfilter.Name = "panelsecuritymacfilter"
        Me.panelsecuritymacfilter.Size = New System.Drawing.Size(138, 73)
        Me.panelsecuritymacfilter.TabIndex = 53
        '
        'chksecmacfilter1
        '
        Me.chksecmacfilter1.AutoSize = True
        Me.chksecmacfilter1.Location = New System.Drawing.Point(202, 59)
        Me.chksecmacfilter1.Name = "chksecmacfilter1"
        Me.chksecmacfilter1.Size = New System.Drawing.Size(15, 14)
        Me.chksecmacfilter1.TabIndex = 15
        Me.chksecmacfilter1.UseVisualStyleBackColor = True
        '
        'butsecmacfiltersearch
        '
        Me.butsecmacfiltersearch.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butsecmacfiltersearch.Location = New System.Drawing.Point(385, 50)
        Me.butsecmacfiltersearch.Name = "butsecmacfiltersearch"
        Me.butsecmacfiltersearch.Size = New System.Drawing.Size(86, 29)
        Me.butsecmacfiltersearch.TabIndex = 14
        Me.butsecmacfiltersearch.Text = "Search"
        Me.butsecmacfiltersearch.UseVisualStyleBackColor = True
        '
        'txtsecmacfiltersearch
        '
        Me.txtsecmacfiltersearch.Location = New System.Drawing.Point(198, 55)
        Me.txtsecmacfiltersearch.Name = "txtsecmacfiltersearch"
        Me.txtsecmacfiltersearch.Size = New System.Drawing.Size(181, 20)
        Me.txtsecmacfiltersearch.TabIndex = 13
        '
        'butsecmacfilternew
        '
        Me.butsecmacfilternew.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butsecmacfilternew.Location = New System.Drawing.Point(646, 13)
        Me.butsecmacfilternew.Name = "butsecmacfilternew"
        Me.butsecmacfilternew.Size = New System.Drawing.Size(86, 29)
        Me.butsecmacfilternew.TabIndex = 10
        Me.butsecmacfilternew.Text = "New"
        Me.butsecmacfilternew.UseVisualStyleBackColor = True
        '
        'butsecmacfilterapply
        '
        Me.butsecmacfilterapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butsecmacfilterapply.Location = New System.Drawing.Point(554, 13)
        Me.butsecmacfilterapply.Name = "butsecmacfilterapply"
        Me.butsecmacfilterapply.Size = New System.Drawing.Size(86, 29)
        Me.butsecmacfilterapply.TabIndex = 9
        Me.butsecmacfilterapply.Text = "Apply"
        Me.butsecmacfilterapply.UseVisualStyleBackColor = True
        '
        'lblsecmacfilter3
        '
        Me.lblsecmacfilter3.AutoSize = True
        Me.lblsecmacfilter3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecmacfilter3.Location = New System.Drawing.Point(345, 62)
        Me.lblsecmacfilter3.Name = "lblsecmacfilter3"
        Me.lblsecmacfilter3.Size = New System.Drawing.Size(499, 15)
        Me.lblsecmacfilter3.TabIndex = 8
        Me.lblsecmacfilter3.Text = "(In the Radius Access Request with Mac Authentication password is client's MAC ad" & _
    "dress.)"
        '
        'cbosecmacfilter2
        '
        Me.cbosecmacfilter2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosecmacfilter2.FormattingEnabled = True
        Me.cbosecmacfilter2.Items.AddRange(New Object() {"No Delimiter", "colon", "hyphen", "Single hyphen"})
        Me.cbosecmacfilter2.Location = New System.Drawing.Point(199, 88)
        Me.cbosecmacfilter2.Name = "cbosecmacfilter2"
        Me.cbosecmacfilter2.Size = New System.Drawing.Size(140, 23)
        Me.cbosecmacfilter2.TabIndex = 7
        '
        'cbosecmacfilter1
        '
        Me.cbosecmacfilter1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosecmacfilter1.FormattingEnabled = True
        Me.cbosecmacfilter1.Items.AddRange(New Object() {"Cisco ACS", "Free Radius", "Other"})
        Me.cbosecmacfilter1.Location = New System.Drawing.Point(199, 54)
        Me.cbosecmacfilter1.Name = "cbosecmacfilter1"
        Me.cbosecmacfilter1.Size = New System.Drawing.Size(140, 23)
        Me.cbosecmacfilter1.TabIndex = 6
        '
        'lblsecmacfilter2
        '
        Me.lblsecmacfilter2.AutoSize = True
        Me.lblsecmacfilter2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecmacfilter2.Location = New System.Drawing.Point(30, 88)
        Me.lblsecmacfilter2.Name = "lblsecmacfilter2"
        Me.lblsecmacfilter2.Size = New System.Drawing.Size(87, 15)
        Me.lblsecmacfilter2.TabIndex = 5
        Me.lblsecmacfilter2.Text = "MAC Delimiter"
        '
        'lblsecmacfilter1
        '
        Me.lblsecmacfilter1.AutoSize = True
        Me.lblsecmacfilter1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecmacfilter1.Location = New System.Drawing.Point(30, 57)
        Me.lblsecmacfilter1.Name = "lblsecmacfilter1"
        Me.lblsecmacfilter1.Size = New System.Drawing.Size(163, 15)
        Me.lblsecmacfilter1.TabIndex = 4
        Me.lblsecmacfilter1.Text = "RADIUS Compatibility Mode"
        '
        'dgsecmacfilter
        '
        Me.dgsecmacfilter.AllowUserToAddRows = False
        Me.dgsecmacfilter.AllowUserToDeleteRows = False
        Me.dgsecmacfilter.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgsecmacfilter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgsecmacfilter.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.dgsecmacfilter.Location = New System.Drawing.Point(33, 158)
        Me.dgsecmacfilter.Name = "dgsecmacfilter"
        Me.dgsecmacfilter.ReadOnly = True
        Me.dgsecmacfilter.Size = New System.Drawing.Size(550, 76)
        Me.dgsecmacfilter.TabIndex = 3
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "MAC Address"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "Profile Name"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "Interface"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "IP Address"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'lblseclocalmacfilters
        '
        Me.lblseclocalmacfilters.AutoSize = True
        Me.lblseclocalmacfilters.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblseclocalmacfilters.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblseclocalmacfilters.Location = New System.Drawing.Point(29, 126)
        Me.lblseclocalmacfilters.Name = "lblseclocalmacfilters"
        Me.lblseclocalmacfilters.Size = New System.Drawing.Size(135, 19)
        Me.lblseclocalmacfilters.TabIndex = 2
        Me.lblseclocalmacfilters.Text = "Local MAC Filters"
        '
        'lblsecmacfiltertext
        '
        Me.lblsecmacfiltertext.AutoSize = True
        Me.lblsecmacfiltertext.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsecmacfiltertext.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblsecmacfiltertext.Location = New System.Drawing.Point(17, 13)
        Me.lblsecmacfiltertext.Name = "lblsecmacfiltertext"
        Me.lblsecmacfiltertext.Size = New System.Drawing.Size(107, 19)
        Me.lblsecmacfiltertext.TabIndex = 1
        Me.lblsecmacfiltertext.Text = "MAC Filtering"
        '
        'paneltacacs
        '
        Me.paneltacacs.Controls.Add(Me.buttacacsnew)
        Me.paneltacacs.Controls.Add(Me.buttacacsback)
        Me.paneltacacs.Controls.Add(Me.paneltacacsnew)
        Me.paneltacacs.Controls.Add(Me.lbltacacsdes)
        Me.paneltacacs.Controls.Add(Me.dgtacacs)
        Me.paneltacacs.Location = New System.Drawing.Point(137, 252)
        Me.paneltacacs.Name = "paneltacacs"
        Me.paneltacacs.Size = New System.Drawing.Size(111, 54)
        Me.paneltacacs.TabIndex = 52
        '
        'buttacacsnew
        '
        Me.buttacacsnew.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttacacsnew.Location = New System.Drawing.Point(619, 9)
        Me.buttacacsnew.Name = "buttacacsnew"
        Me.buttacacsnew.Size = New System.Drawing.Size(86, 29)
        Me.buttacacsnew.TabIndex = 22
        Me.buttacacsnew.Text = "New"
        Me.buttacacsnew.UseVisualStyleBackColor = True
        '
        'buttacacsback
        '
        Me.buttacacsback.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttacacsback.Location = New System.Drawing.Point(527, 9)
        Me.buttacacsback.Name = "buttacacsback"
        Me.buttacacsback.Size = New System.Drawing.Size(86, 29)
        Me.buttacacsback.TabIndex = 21
        Me.buttacacsback.Text = "Back"
        Me.buttacacsback.UseVisualStyleBackColor = True
        '
        'paneltacacsnew
        '
        Me.paneltacacsnew.Controls.Add(Me.txttacacssharedsecret)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacssharedsecret)
        Me.paneltacacsnew.Controls.Add(Me.cbotacacssecretformat)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacsservindex)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacstimeoutsec)
        Me.paneltacacsnew.Controls.Add(Me.cbotacacsservindex)
        Me.paneltacacsnew.Controls.Add(Me.cbotacacsserverstatus)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacsserverind)
        Me.paneltacacsnew.Controls.Add(Me.txttacacsservertimeout)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacsservipadd)
        Me.paneltacacsnew.Controls.Add(Me.txttacacsportnum)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacssharedsecretformat)
        Me.paneltacacsnew.Controls.Add(Me.txttacacsconfirmsharedsecret)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacsconfirmsharedsecret)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacsportnum)
        Me.paneltacacsnew.Controls.Add(Me.txttacacsserveradd)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacsserverstatus)
        Me.paneltacacsnew.Controls.Add(Me.lbltacacsservertimeout)
        Me.paneltacacsnew.Location = New System.Drawing.Point(35, 124)
        Me.paneltacacsnew.Name = "paneltacacsnew"
        Me.paneltacacsnew.Size = New System.Drawing.Size(392, 248)
        Me.paneltacacsnew.TabIndex = 20
        '
        'txttacacssharedsecret
        '
        Me.txttacacssharedsecret.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttacacssharedsecret.Location = New System.Drawing.Point(157, 95)
        Me.txttacacssharedsecret.Name = "txttacacssharedsecret"
        Me.txttacacssharedsecret.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txttacacssharedsecret.Size = New System.Drawing.Size(154, 22)
        Me.txttacacssharedsecret.TabIndex = 22
        '
        'lbltacacssharedsecret
        '
        Me.lbltacacssharedsecret.AutoSize = True
        Me.lbltacacssharedsecret.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacssharedsecret.Location = New System.Drawing.Point(20, 100)
        Me.lbltacacssharedsecret.Name = "lbltacacssharedsecret"
        Me.lbltacacssharedsecret.Size = New System.Drawing.Size(80, 15)
        Me.lbltacacssharedsecret.TabIndex = 21
        Me.lbltacacssharedsecret.Text = "Shared Secret"
        '
        'cbotacacssecretformat
        '
        Me.cbotacacssecretformat.FormattingEnabled = True
        Me.cbotacacssecretformat.Items.AddRange(New Object() {"ASCII", "HEX"})
        Me.cbotacacssecretformat.Location = New System.Drawing.Point(157, 69)
        Me.cbotacacssecretformat.Name = "cbotacacssecretformat"
        Me.cbotacacssecretformat.Size = New System.Drawing.Size(53, 21)
        Me.cbotacacssecretformat.TabIndex = 20
        '
        'lbltacacsservindex
        '
        Me.lbltacacsservindex.AutoSize = True
        Me.lbltacacsservindex.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacsservindex.Location = New System.Drawing.Point(16, 10)
        Me.lbltacacsservindex.Name = "lbltacacsservindex"
        Me.lbltacacsservindex.Size = New System.Drawing.Size(123, 15)
        Me.lbltacacsservindex.TabIndex = 4
        Me.lbltacacsservindex.Text = "Server Index (Priority)"
        '
        'lbltacacstimeoutsec
        '
        Me.lbltacacstimeoutsec.AutoSize = True
        Me.lbltacacstimeoutsec.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacstimeoutsec.Location = New System.Drawing.Point(238, 213)
        Me.lbltacacstimeoutsec.Name = "lbltacacstimeoutsec"
        Me.lbltacacstimeoutsec.Size = New System.Drawing.Size(53, 15)
        Me.lbltacacstimeoutsec.TabIndex = 19
        Me.lbltacacstimeoutsec.Text = "Seconds"
        '
        'cbotacacsservindex
        '
        Me.cbotacacsservindex.FormattingEnabled = True
        Me.cbotacacsservindex.Location = New System.Drawing.Point(154, 8)
        Me.cbotacacsservindex.Name = "cbotacacsservindex"
        Me.cbotacacsservindex.Size = New System.Drawing.Size(53, 21)
        Me.cbotacacsservindex.TabIndex = 5
        '
        'cbotacacsserverstatus
        '
        Me.cbotacacsserverstatus.FormattingEnabled = True
        Me.cbotacacsserverstatus.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.cbotacacsserverstatus.Location = New System.Drawing.Point(154, 179)
        Me.cbotacacsserverstatus.Name = "cbotacacsserverstatus"
        Me.cbotacacsserverstatus.Size = New System.Drawing.Size(113, 21)
        Me.cbotacacsserverstatus.TabIndex = 18
        '
        'lbltacacsserverind
        '
        Me.lbltacacsserverind.AutoSize = True
        Me.lbltacacsserverind.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacsserverind.Location = New System.Drawing.Point(151, 10)
        Me.lbltacacsserverind.Name = "lbltacacsserverind"
        Me.lbltacacsserverind.Size = New System.Drawing.Size(47, 15)
        Me.lbltacacsserverind.TabIndex = 6
        Me.lbltacacsserverind.Text = "servind"
        '
        'txttacacsservertimeout
        '
        Me.txttacacsservertimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttacacsservertimeout.Location = New System.Drawing.Point(154, 207)
        Me.txttacacsservertimeout.Name = "txttacacsservertimeout"
        Me.txttacacsservertimeout.Size = New System.Drawing.Size(77, 22)
        Me.txttacacsservertimeout.TabIndex = 17
        '
        'lbltacacsservipadd
        '
        Me.lbltacacsservipadd.AutoSize = True
        Me.lbltacacsservipadd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacsservipadd.Location = New System.Drawing.Point(16, 40)
        Me.lbltacacsservipadd.Name = "lbltacacsservipadd"
        Me.lbltacacsservipadd.Size = New System.Drawing.Size(89, 15)
        Me.lbltacacsservipadd.TabIndex = 7
        Me.lbltacacsservipadd.Text = "Server Address"
        '
        'txttacacsportnum
        '
        Me.txttacacsportnum.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttacacsportnum.Location = New System.Drawing.Point(155, 151)
        Me.txttacacsportnum.Name = "txttacacsportnum"
        Me.txttacacsportnum.Size = New System.Drawing.Size(77, 22)
        Me.txttacacsportnum.TabIndex = 16
        '
        'lbltacacssharedsecretformat
        '
        Me.lbltacacssharedsecretformat.AutoSize = True
        Me.lbltacacssharedsecretformat.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacssharedsecretformat.Location = New System.Drawing.Point(16, 74)
        Me.lbltacacssharedsecretformat.Name = "lbltacacssharedsecretformat"
        Me.lbltacacssharedsecretformat.Size = New System.Drawing.Size(120, 15)
        Me.lbltacacssharedsecretformat.TabIndex = 8
        Me.lbltacacssharedsecretformat.Text = "Shared Secret Format"
        '
        'txttacacsconfirmsharedsecret
        '
        Me.txttacacsconfirmsharedsecret.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttacacsconfirmsharedsecret.Location = New System.Drawing.Point(157, 122)
        Me.txttacacsconfirmsharedsecret.Name = "txttacacsconfirmsharedsecret"
        Me.txttacacsconfirmsharedsecret.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txttacacsconfirmsharedsecret.Size = New System.Drawing.Size(154, 22)
        Me.txttacacsconfirmsharedsecret.TabIndex = 15
        '
        'lbltacacsconfirmsharedsecret
        '
        Me.lbltacacsconfirmsharedsecret.AutoSize = True
        Me.lbltacacsconfirmsharedsecret.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacsconfirmsharedsecret.Location = New System.Drawing.Point(20, 126)
        Me.lbltacacsconfirmsharedsecret.Name = "lbltacacsconfirmsharedsecret"
        Me.lbltacacsconfirmsharedsecret.Size = New System.Drawing.Size(125, 15)
        Me.lbltacacsconfirmsharedsecret.TabIndex = 9
        Me.lbltacacsconfirmsharedsecret.Text = "Confirm Shared Secret"
        '
        'lbltacacsportnum
        '
        Me.lbltacacsportnum.AutoSize = True
        Me.lbltacacsportnum.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacsportnum.Location = New System.Drawing.Point(23, 154)
        Me.lbltacacsportnum.Name = "lbltacacsportnum"
        Me.lbltacacsportnum.Size = New System.Drawing.Size(74, 15)
        Me.lbltacacsportnum.TabIndex = 10
        Me.lbltacacsportnum.Text = "Port Number"
        '
        'txttacacsserveradd
        '
        Me.txttacacsserveradd.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttacacsserveradd.Location = New System.Drawing.Point(154, 38)
        Me.txttacacsserveradd.Name = "txttacacsserveradd"
        Me.txttacacsserveradd.Size = New System.Drawing.Size(154, 22)
        Me.txttacacsserveradd.TabIndex = 13
        '
        'lbltacacsserverstatus
        '
        Me.lbltacacsserverstatus.AutoSize = True
        Me.lbltacacsserverstatus.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacsserverstatus.Location = New System.Drawing.Point(20, 181)
        Me.lbltacacsserverstatus.Name = "lbltacacsserverstatus"
        Me.lbltacacsserverstatus.Size = New System.Drawing.Size(78, 15)
        Me.lbltacacsserverstatus.TabIndex = 11
        Me.lbltacacsserverstatus.Text = "Server Status"
        '
        'lbltacacsservertimeout
        '
        Me.lbltacacsservertimeout.AutoSize = True
        Me.lbltacacsservertimeout.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacsservertimeout.Location = New System.Drawing.Point(25, 209)
        Me.lbltacacsservertimeout.Name = "lbltacacsservertimeout"
        Me.lbltacacsservertimeout.Size = New System.Drawing.Size(88, 15)
        Me.lbltacacsservertimeout.TabIndex = 12
        Me.lbltacacsservertimeout.Text = "Server Timeout"
        '
        'lbltacacsdes
        '
        Me.lbltacacsdes.AutoSize = True
        Me.lbltacacsdes.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltacacsdes.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lbltacacsdes.Location = New System.Drawing.Point(31, 19)
        Me.lbltacacsdes.Name = "lbltacacsdes"
        Me.lbltacacsdes.Size = New System.Drawing.Size(236, 19)
        Me.lbltacacsdes.TabIndex = 3
        Me.lbltacacsdes.Text = "TACACS+ Authentication Servers"
        '
        'dgtacacs
        '
        Me.dgtacacs.AllowUserToAddRows = False
        Me.dgtacacs.AllowUserToDeleteRows = False
        Me.dgtacacs.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgtacacs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgtacacs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgtacacs.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgtacacs.Location = New System.Drawing.Point(35, 54)
        Me.dgtacacs.Name = "dgtacacs"
        Me.dgtacacs.ReadOnly = True
        Me.dgtacacs.Size = New System.Drawing.Size(139, 22)
        Me.dgtacacs.TabIndex = 0
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Server Index"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "Server Address"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "Port"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "Admin Status"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'panelwebauth
        '
        Me.panelwebauth.Controls.Add(Me.txtfallbackinterval)
        Me.panelwebauth.Controls.Add(Me.lblfallbackinterval)
        Me.panelwebauth.Controls.Add(Me.lblcontcertificate)
        Me.panelwebauth.Controls.Add(Me.txtwebcertificatetext)
        Me.panelwebauth.Controls.Add(Me.chksslcertificate)
        Me.panelwebauth.Controls.Add(Me.butwebauthapply)
        Me.panelwebauth.Controls.Add(Me.butwebauthpreview)
        Me.panelwebauth.Controls.Add(Me.lblwebauthmessage1)
        Me.panelwebauth.Controls.Add(Me.lblwebauthwelcome)
        Me.panelwebauth.Controls.Add(Me.rdowebauthhide)
        Me.panelwebauth.Controls.Add(Me.rdowebauthshow)
        Me.panelwebauth.Controls.Add(Me.lblwebauthmessage)
        Me.panelwebauth.Controls.Add(Me.lblwebauthheadline)
        Me.panelwebauth.Controls.Add(Me.lblciscologo)
        Me.panelwebauth.Controls.Add(Me.lblloginsuccpagetype)
        Me.panelwebauth.Controls.Add(Me.txtredirecturl)
        Me.panelwebauth.Controls.Add(Me.lblredirecturl)
        Me.panelwebauth.Controls.Add(Me.cbowebauthtype)
        Me.panelwebauth.Controls.Add(Me.lblwebauthtype)
        Me.panelwebauth.Controls.Add(Me.lblwebloginpage)
        Me.panelwebauth.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelwebauth.Location = New System.Drawing.Point(179, 13)
        Me.panelwebauth.Name = "panelwebauth"
        Me.panelwebauth.Size = New System.Drawing.Size(100, 85)
        Me.panelwebauth.TabIndex = 51
        '
        'txtfallbackinterval
        '
        Me.txtfallbackinterval.Location = New System.Drawing.Point(373, 309)
        Me.txtfallbackinterval.Name = "txtfallbackinterval"
        Me.txtfallbackinterval.ReadOnly = True
        Me.txtfallbackinterval.Size = New System.Drawing.Size(64, 22)
        Me.txtfallbackinterval.TabIndex = 54
        Me.txtfallbackinterval.Text = "0"
        '
        'lblfallbackinterval
        '
        Me.lblfallbackinterval.AutoSize = True
        Me.lblfallbackinterval.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfallbackinterval.Location = New System.Drawing.Point(277, 312)
        Me.lblfallbackinterval.Name = "lblfallbackinterval"
        Me.lblfallbackinterval.Size = New System.Drawing.Size(85, 15)
        Me.lblfallbackinterval.TabIndex = 53
        Me.lblfallbackinterval.Text = "Interval in sec."
        '
        'lblcontcertificate
        '
        Me.lblcontcertificate.AutoSize = True
        Me.lblcontcertificate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcontcertificate.Location = New System.Drawing.Point(29, 344)
        Me.lblcontcertificate.Name = "lblcontcertificate"
        Me.lblcontcertificate.Size = New System.Drawing.Size(234, 30)
        Me.lblcontcertificate.TabIndex = 52
        Me.lblcontcertificate.Text = "* Controller must be rebooted for the new" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "certificate to take effect."
        '
        'txtwebcertificatetext
        '
        Me.txtwebcertificatetext.BackColor = System.Drawing.SystemColors.Window
        Me.txtwebcertificatetext.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtwebcertificatetext.Location = New System.Drawing.Point(26, 307)
        Me.txtwebcertificatetext.Multiline = True
        Me.txtwebcertificatetext.Name = "txtwebcertificatetext"
        Me.txtwebcertificatetext.ReadOnly = True
        Me.txtwebcertificatetext.Size = New System.Drawing.Size(62, 20)
        Me.txtwebcertificatetext.TabIndex = 51
        Me.txtwebcertificatetext.Text = resources.GetString("txtwebcertificatetext.Text")
        '
        'chksslcertificate
        '
        Me.chksslcertificate.AutoSize = True
        Me.chksslcertificate.Location = New System.Drawing.Point(29, 278)
        Me.chksslcertificate.Name = "chksslcertificate"
        Me.chksslcertificate.Size = New System.Drawing.Size(172, 19)
        Me.chksslcertificate.TabIndex = 33
        Me.chksslcertificate.Text = "Download SSL Certificate *"
        Me.chksslcertificate.UseVisualStyleBackColor = True
        '
        'butwebauthapply
        '
        Me.butwebauthapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butwebauthapply.Location = New System.Drawing.Point(504, 10)
        Me.butwebauthapply.Name = "butwebauthapply"
        Me.butwebauthapply.Size = New System.Drawing.Size(86, 29)
        Me.butwebauthapply.TabIndex = 32
        Me.butwebauthapply.Text = "Apply"
        Me.butwebauthapply.UseVisualStyleBackColor = True
        '
        'butwebauthpreview
        '
        Me.butwebauthpreview.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butwebauthpreview.Location = New System.Drawing.Point(412, 10)
        Me.butwebauthpreview.Name = "butwebauthpreview"
        Me.butwebauthpreview.Size = New System.Drawing.Size(86, 29)
        Me.butwebauthpreview.TabIndex = 31
        Me.butwebauthpreview.Text = "Preview"
        Me.butwebauthpreview.UseVisualStyleBackColor = True
        '
        'lblwebauthmessage1
        '
        Me.lblwebauthmessage1.AutoSize = True
        Me.lblwebauthmessage1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebauthmessage1.Location = New System.Drawing.Point(182, 230)
        Me.lblwebauthmessage1.Name = "lblwebauthmessage1"
        Me.lblwebauthmessage1.Size = New System.Drawing.Size(316, 30)
        Me.lblwebauthmessage1.TabIndex = 30
        Me.lblwebauthmessage1.Text = "In order to use the guest wireless , you must first read the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Acceptable Us" & _
    "e Policy and abide by its terms."
        '
        'lblwebauthwelcome
        '
        Me.lblwebauthwelcome.AutoSize = True
        Me.lblwebauthwelcome.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebauthwelcome.Location = New System.Drawing.Point(182, 207)
        Me.lblwebauthwelcome.Name = "lblwebauthwelcome"
        Me.lblwebauthwelcome.Size = New System.Drawing.Size(149, 15)
        Me.lblwebauthwelcome.TabIndex = 29
        Me.lblwebauthwelcome.Text = "Welcome to guest wireless"
        '
        'rdowebauthhide
        '
        Me.rdowebauthhide.AutoSize = True
        Me.rdowebauthhide.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdowebauthhide.Location = New System.Drawing.Point(281, 176)
        Me.rdowebauthhide.Name = "rdowebauthhide"
        Me.rdowebauthhide.Size = New System.Drawing.Size(50, 19)
        Me.rdowebauthhide.TabIndex = 28
        Me.rdowebauthhide.TabStop = True
        Me.rdowebauthhide.Text = "Hide"
        Me.rdowebauthhide.UseVisualStyleBackColor = True
        '
        'rdowebauthshow
        '
        Me.rdowebauthshow.AutoSize = True
        Me.rdowebauthshow.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdowebauthshow.Location = New System.Drawing.Point(185, 176)
        Me.rdowebauthshow.Name = "rdowebauthshow"
        Me.rdowebauthshow.Size = New System.Drawing.Size(55, 19)
        Me.rdowebauthshow.TabIndex = 27
        Me.rdowebauthshow.TabStop = True
        Me.rdowebauthshow.Text = "Show"
        Me.rdowebauthshow.UseVisualStyleBackColor = True
        '
        'lblwebauthmessage
        '
        Me.lblwebauthmessage.AutoSize = True
        Me.lblwebauthmessage.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebauthmessage.Location = New System.Drawing.Point(18, 233)
        Me.lblwebauthmessage.Name = "lblwebauthmessage"
        Me.lblwebauthmessage.Size = New System.Drawing.Size(56, 15)
        Me.lblwebauthmessage.TabIndex = 26
        Me.lblwebauthmessage.Text = "Message"
        '
        'lblwebauthheadline
        '
        Me.lblwebauthheadline.AutoSize = True
        Me.lblwebauthheadline.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebauthheadline.Location = New System.Drawing.Point(20, 207)
        Me.lblwebauthheadline.Name = "lblwebauthheadline"
        Me.lblwebauthheadline.Size = New System.Drawing.Size(54, 15)
        Me.lblwebauthheadline.TabIndex = 25
        Me.lblwebauthheadline.Text = "Headline"
        '
        'lblciscologo
        '
        Me.lblciscologo.AutoSize = True
        Me.lblciscologo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblciscologo.Location = New System.Drawing.Point(20, 178)
        Me.lblciscologo.Name = "lblciscologo"
        Me.lblciscologo.Size = New System.Drawing.Size(68, 15)
        Me.lblciscologo.TabIndex = 24
        Me.lblciscologo.Text = "Cisco Logo"
        '
        'lblloginsuccpagetype
        '
        Me.lblloginsuccpagetype.AutoSize = True
        Me.lblloginsuccpagetype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblloginsuccpagetype.Location = New System.Drawing.Point(18, 114)
        Me.lblloginsuccpagetype.Name = "lblloginsuccpagetype"
        Me.lblloginsuccpagetype.Size = New System.Drawing.Size(442, 45)
        Me.lblloginsuccpagetype.TabIndex = 22
        Me.lblloginsuccpagetype.Text = resources.GetString("lblloginsuccpagetype.Text")
        '
        'txtredirecturl
        '
        Me.txtredirecturl.Location = New System.Drawing.Point(181, 82)
        Me.txtredirecturl.Name = "txtredirecturl"
        Me.txtredirecturl.Size = New System.Drawing.Size(207, 22)
        Me.txtredirecturl.TabIndex = 21
        '
        'lblredirecturl
        '
        Me.lblredirecturl.AutoSize = True
        Me.lblredirecturl.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblredirecturl.Location = New System.Drawing.Point(18, 85)
        Me.lblredirecturl.Name = "lblredirecturl"
        Me.lblredirecturl.Size = New System.Drawing.Size(139, 15)
        Me.lblredirecturl.TabIndex = 20
        Me.lblredirecturl.Text = "Redirect URL after Login"
        '
        'cbowebauthtype
        '
        Me.cbowebauthtype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbowebauthtype.FormattingEnabled = True
        Me.cbowebauthtype.Items.AddRange(New Object() {"Internal (Default)", "Customized (downloaded)", "External (Redirect to external server)"})
        Me.cbowebauthtype.Location = New System.Drawing.Point(180, 51)
        Me.cbowebauthtype.Name = "cbowebauthtype"
        Me.cbowebauthtype.Size = New System.Drawing.Size(209, 23)
        Me.cbowebauthtype.TabIndex = 19
        '
        'lblwebauthtype
        '
        Me.lblwebauthtype.AutoSize = True
        Me.lblwebauthtype.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebauthtype.Location = New System.Drawing.Point(18, 53)
        Me.lblwebauthtype.Name = "lblwebauthtype"
        Me.lblwebauthtype.Size = New System.Drawing.Size(145, 15)
        Me.lblwebauthtype.TabIndex = 18
        Me.lblwebauthtype.Text = "Web Authentication Type"
        '
        'lblwebloginpage
        '
        Me.lblwebloginpage.AutoSize = True
        Me.lblwebloginpage.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblwebloginpage.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblwebloginpage.Location = New System.Drawing.Point(17, 14)
        Me.lblwebloginpage.Name = "lblwebloginpage"
        Me.lblwebloginpage.Size = New System.Drawing.Size(118, 19)
        Me.lblwebloginpage.TabIndex = 0
        Me.lblwebloginpage.Text = "Web Login Page"
        '
        'panelradius
        '
        Me.panelradius.Controls.Add(Me.dgradiusacc)
        Me.panelradius.Controls.Add(Me.dgldap)
        Me.panelradius.Controls.Add(Me.panelradiusauthentication)
        Me.panelradius.Controls.Add(Me.butradiusapply)
        Me.panelradius.Controls.Add(Me.butradiusnew)
        Me.panelradius.Controls.Add(Me.butradiusback)
        Me.panelradius.Controls.Add(Me.lblstationidtype1)
        Me.panelradius.Controls.Add(Me.cbomacdelimeter)
        Me.panelradius.Controls.Add(Me.lblmacdelimeter)
        Me.panelradius.Controls.Add(Me.lblaeskeywrap1)
        Me.panelradius.Controls.Add(Me.chkaeskeywrap)
        Me.panelradius.Controls.Add(Me.lblaeskeywrap)
        Me.panelradius.Controls.Add(Me.cbostationidtype)
        Me.panelradius.Controls.Add(Me.lblstationidtype)
        Me.panelradius.Controls.Add(Me.dgradiusserver)
        Me.panelradius.Controls.Add(Me.lblradiusdescription)
        Me.panelradius.Location = New System.Drawing.Point(8, 323)
        Me.panelradius.Name = "panelradius"
        Me.panelradius.Size = New System.Drawing.Size(131, 53)
        Me.panelradius.TabIndex = 48
        '
        'dgradiusacc
        '
        Me.dgradiusacc.AllowUserToAddRows = False
        Me.dgradiusacc.AllowUserToDeleteRows = False
        Me.dgradiusacc.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgradiusacc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgradiusacc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgradiusacc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn7, Me.DataGridViewLinkColumn5, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgradiusacc.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgradiusacc.Location = New System.Drawing.Point(476, 251)
        Me.dgradiusacc.Name = "dgradiusacc"
        Me.dgradiusacc.Size = New System.Drawing.Size(140, 60)
        Me.dgradiusacc.TabIndex = 32
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.HeaderText = "Network User"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn7.Width = 50
        '
        'DataGridViewLinkColumn5
        '
        Me.DataGridViewLinkColumn5.HeaderText = "Server Index"
        Me.DataGridViewLinkColumn5.Name = "DataGridViewLinkColumn5"
        Me.DataGridViewLinkColumn5.ReadOnly = True
        Me.DataGridViewLinkColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewLinkColumn5.Width = 50
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Server Address"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Port"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn25.Width = 50
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "IPSec"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn26.Width = 70
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Admin Status"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'dgldap
        '
        Me.dgldap.AllowUserToAddRows = False
        Me.dgldap.AllowUserToDeleteRows = False
        Me.dgldap.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgldap.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgldap.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgldap.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewLinkColumn4, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgldap.DefaultCellStyle = DataGridViewCellStyle6
        Me.dgldap.Location = New System.Drawing.Point(411, 198)
        Me.dgldap.Name = "dgldap"
        Me.dgldap.ReadOnly = True
        Me.dgldap.Size = New System.Drawing.Size(193, 44)
        Me.dgldap.TabIndex = 31
        '
        'DataGridViewLinkColumn4
        '
        Me.DataGridViewLinkColumn4.HeaderText = "Server Index"
        Me.DataGridViewLinkColumn4.Name = "DataGridViewLinkColumn4"
        Me.DataGridViewLinkColumn4.ReadOnly = True
        Me.DataGridViewLinkColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewLinkColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Server Address"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Port"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn22.Width = 50
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "Server State"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn23.Width = 70
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Bind"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Width = 50
        '
        'panelradiusauthentication
        '
        Me.panelradiusauthentication.AutoScroll = True
        Me.panelradiusauthentication.Controls.Add(Me.txtuserobjecttype)
        Me.panelradiusauthentication.Controls.Add(Me.lbluserobjecttype)
        Me.panelradiusauthentication.Controls.Add(Me.lblserverind)
        Me.panelradiusauthentication.Controls.Add(Me.lblservertimeoutseconds)
        Me.panelradiusauthentication.Controls.Add(Me.txtservertimeout)
        Me.panelradiusauthentication.Controls.Add(Me.cboserverrfcsupport)
        Me.panelradiusauthentication.Controls.Add(Me.cboserverstatus)
        Me.panelradiusauthentication.Controls.Add(Me.chkipsec)
        Me.panelradiusauthentication.Controls.Add(Me.chkmanagement)
    End Sub

End Class
