Partial Public Class frmwirelesssimulator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer

    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lbllocaleapgeneral2.TabIndex = 19
        Me.lbllocaleapgeneral2.Text = "Local Auth Active Timeout (in secs)"
        '
        'lbllocaleapgeneral1
        '
        Me.lbllocaleapgeneral1.AutoSize = True
        Me.lbllocaleapgeneral1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapgeneral1.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lbllocaleapgeneral1.Location = New System.Drawing.Point(31, 20)
        Me.lbllocaleapgeneral1.Name = "lbllocaleapgeneral1"
        Me.lbllocaleapgeneral1.Size = New System.Drawing.Size(56, 19)
        Me.lbllocaleapgeneral1.TabIndex = 1
        Me.lbllocaleapgeneral1.Text = "General"
        '
        'panellocaleap
        '
        Me.panellocaleap.BackColor = System.Drawing.Color.Snow
        Me.panellocaleap.Controls.Add(Me.txteapprofname)
        Me.panellocaleap.Controls.Add(Me.lbleapprofname)
        Me.panellocaleap.Controls.Add(Me.paneleap1)
        Me.panellocaleap.Controls.Add(Me.butlocaleapapply)
        Me.panellocaleap.Controls.Add(Me.butlocaleapnew)
        Me.panellocaleap.Controls.Add(Me.dglocaleap)
        Me.panellocaleap.Controls.Add(Me.lbllocaleap)
        Me.panellocaleap.Location = New System.Drawing.Point(149, 116)
        Me.panellocaleap.Name = "panellocaleap"
        Me.panellocaleap.Size = New System.Drawing.Size(104, 44)
        Me.panellocaleap.TabIndex = 49
        '
        'txteapprofname
        '
        Me.txteapprofname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txteapprofname.Location = New System.Drawing.Point(180, 15)
        Me.txteapprofname.Name = "txteapprofname"
        Me.txteapprofname.Size = New System.Drawing.Size(155, 22)
        Me.txteapprofname.TabIndex = 64
        '
        'lbleapprofname
        '
        Me.lbleapprofname.AutoSize = True
        Me.lbleapprofname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleapprofname.Location = New System.Drawing.Point(96, 17)
        Me.lbleapprofname.Name = "lbleapprofname"
        Me.lbleapprofname.Size = New System.Drawing.Size(74, 15)
        Me.lbleapprofname.TabIndex = 63
        Me.lbleapprofname.Text = "Profile Name"
        '
        'paneleap1
        '
        Me.paneleap1.Controls.Add(Me.lbllocaleapprofname)
        Me.paneleap1.Controls.Add(Me.cboeapcertissuer)
        Me.paneleap1.Controls.Add(Me.lbleapfast)
        Me.paneleap1.Controls.Add(Me.chkeapcacert)
        Me.paneleap1.Controls.Add(Me.lblpeap)
        Me.paneleap1.Controls.Add(Me.chkeapcertdate)
        Me.paneleap1.Controls.Add(Me.lbleaplocalcertificate)
        Me.paneleap1.Controls.Add(Me.chkeapcnident)
        Me.paneleap1.Controls.Add(Me.lbleapclientcertificate)
        Me.paneleap1.Controls.Add(Me.chkeapclientcert)
        Me.paneleap1.Controls.Add(Me.lbleapcertificateissuer)
        Me.paneleap1.Controls.Add(Me.chkeaplocalcert)
        Me.paneleap1.Controls.Add(Me.lbleapcacertificate)
        Me.paneleap1.Controls.Add(Me.chkpeap)
        Me.paneleap1.Controls.Add(Me.lbleapcnidentity)
        Me.paneleap1.Controls.Add(Me.chkeaptls)
        Me.paneleap1.Controls.Add(Me.lbleapdatevalidity)
        Me.paneleap1.Controls.Add(Me.chkeapfast)
        Me.paneleap1.Controls.Add(Me.lblleap)
        Me.paneleap1.Controls.Add(Me.chkleap)
        Me.paneleap1.Controls.Add(Me.lbleaptls)
        Me.paneleap1.Controls.Add(Me.lbllocaleapprofilename1)
        Me.paneleap1.Location = New System.Drawing.Point(27, 136)
        Me.paneleap1.Name = "paneleap1"
        Me.paneleap1.Size = New System.Drawing.Size(304, 283)
        Me.paneleap1.TabIndex = 60
        '
        'lbllocaleapprofname
        '
        Me.lbllocaleapprofname.AutoSize = True
        Me.lbllocaleapprofname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapprofname.Location = New System.Drawing.Point(12, 11)
        Me.lbllocaleapprofname.Name = "lbllocaleapprofname"
        Me.lbllocaleapprofname.Size = New System.Drawing.Size(74, 15)
        Me.lbllocaleapprofname.TabIndex = 38
        Me.lbllocaleapprofname.Text = "Profile Name"
        '
        'cboeapcertissuer
        '
        Me.cboeapcertissuer.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboeapcertissuer.FormattingEnabled = True
        Me.cboeapcertissuer.Items.AddRange(New Object() {"Cisco"})
        Me.cboeapcertissuer.Location = New System.Drawing.Point(203, 176)
        Me.cboeapcertissuer.Name = "cboeapcertissuer"
        Me.cboeapcertissuer.Size = New System.Drawing.Size(86, 23)
        Me.cboeapcertissuer.TabIndex = 59
        '
        'lbleapfast
        '
        Me.lbleapfast.AutoSize = True
        Me.lbleapfast.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleapfast.Location = New System.Drawing.Point(12, 61)
        Me.lbleapfast.Name = "lbleapfast"
        Me.lbleapfast.Size = New System.Drawing.Size(58, 15)
        Me.lbleapfast.TabIndex = 39
        Me.lbleapfast.Text = "EAP-Fast"
        '
        'chkeapcacert
        '
        Me.chkeapcacert.AutoSize = True
        Me.chkeapcacert.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkeapcacert.Location = New System.Drawing.Point(203, 205)
        Me.chkeapcacert.Name = "chkeapcacert"
        Me.chkeapcacert.Size = New System.Drawing.Size(69, 19)
        Me.chkeapcacert.TabIndex = 58
        Me.chkeapcacert.Text = "Enabled"
        Me.chkeapcacert.UseVisualStyleBackColor = True
        '
        'lblpeap
        '
        Me.lblpeap.AutoSize = True
        Me.lblpeap.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpeap.Location = New System.Drawing.Point(13, 110)
        Me.lblpeap.Name = "lblpeap"
        Me.lblpeap.Size = New System.Drawing.Size(38, 15)
        Me.lblpeap.TabIndex = 40
        Me.lblpeap.Text = "PEAP"
        '
        'chkeapcertdate
        '
        Me.chkeapcertdate.AutoSize = True
        Me.chkeapcertdate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkeapcertdate.Location = New System.Drawing.Point(203, 254)
        Me.chkeapcertdate.Name = "chkeapcertdate"
        Me.chkeapcertdate.Size = New System.Drawing.Size(69, 19)
        Me.chkeapcertdate.TabIndex = 57
        Me.chkeapcertdate.Text = "Enabled"
        Me.chkeapcertdate.UseVisualStyleBackColor = True
        '
        'lbleaplocalcertificate
        '
        Me.lbleaplocalcertificate.AutoSize = True
        Me.lbleaplocalcertificate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleaplocalcertificate.Location = New System.Drawing.Point(13, 132)
        Me.lbleaplocalcertificate.Name = "lbleaplocalcertificate"
        Me.lbleaplocalcertificate.Size = New System.Drawing.Size(144, 15)
        Me.lbleaplocalcertificate.TabIndex = 41
        Me.lbleaplocalcertificate.Text = "Local Certificate Required"
        '
        'chkeapcnident
        '
        Me.chkeapcnident.AutoSize = True
        Me.chkeapcnident.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkeapcnident.Location = New System.Drawing.Point(203, 229)
        Me.chkeapcnident.Name = "chkeapcnident"
        Me.chkeapcnident.Size = New System.Drawing.Size(69, 19)
        Me.chkeapcnident.TabIndex = 56
        Me.chkeapcnident.Text = "Enabled"
        Me.chkeapcnident.UseVisualStyleBackColor = True
        '
        'lbleapclientcertificate
        '
        Me.lbleapclientcertificate.AutoSize = True
        Me.lbleapclientcertificate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleapclientcertificate.Location = New System.Drawing.Point(13, 153)
        Me.lbleapclientcertificate.Name = "lbleapclientcertificate"
        Me.lbleapclientcertificate.Size = New System.Drawing.Size(146, 15)
        Me.lbleapclientcertificate.TabIndex = 42
        Me.lbleapclientcertificate.Text = "Client Certificate Required"
        '
        'chkeapclientcert
        '
        Me.chkeapclientcert.AutoSize = True
        Me.chkeapclientcert.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkeapclientcert.Location = New System.Drawing.Point(204, 153)
        Me.chkeapclientcert.Name = "chkeapclientcert"
        Me.chkeapclientcert.Size = New System.Drawing.Size(69, 19)
        Me.chkeapclientcert.TabIndex = 55
        Me.chkeapclientcert.Text = "Enabled"
        Me.chkeapclientcert.UseVisualStyleBackColor = True
        '
        'lbleapcertificateissuer
        '
        Me.lbleapcertificateissuer.AutoSize = True
        Me.lbleapcertificateissuer.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleapcertificateissuer.Location = New System.Drawing.Point(13, 173)
        Me.lbleapcertificateissuer.Name = "lbleapcertificateissuer"
        Me.lbleapcertificateissuer.Size = New System.Drawing.Size(96, 15)
        Me.lbleapcertificateissuer.TabIndex = 43
        Me.lbleapcertificateissuer.Text = "Certificate issuer"
        '
        'chkeaplocalcert
        '
        Me.chkeaplocalcert.AutoSize = True
        Me.chkeaplocalcert.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkeaplocalcert.Location = New System.Drawing.Point(204, 132)
        Me.chkeaplocalcert.Name = "chkeaplocalcert"
        Me.chkeaplocalcert.Size = New System.Drawing.Size(69, 19)
        Me.chkeaplocalcert.TabIndex = 54
        Me.chkeaplocalcert.Text = "Enabled"
        Me.chkeaplocalcert.UseVisualStyleBackColor = True
        '
        'lbleapcacertificate
        '
        Me.lbleapcacertificate.AutoSize = True
        Me.lbleapcacertificate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleapcacertificate.Location = New System.Drawing.Point(12, 206)
        Me.lbleapcacertificate.Name = "lbleapcacertificate"
        Me.lbleapcacertificate.Size = New System.Drawing.Size(163, 15)
        Me.lbleapcacertificate.TabIndex = 44
        Me.lbleapcacertificate.Text = "Check against CA certificates"
        '
        'chkpeap
        '
        Me.chkpeap.AutoSize = True
        Me.chkpeap.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkpeap.Location = New System.Drawing.Point(204, 106)
        Me.chkpeap.Name = "chkpeap"
        Me.chkpeap.Size = New System.Drawing.Size(15, 14)
        Me.chkpeap.TabIndex = 53
        Me.chkpeap.UseVisualStyleBackColor = True
        '
        'lbleapcnidentity
        '
        Me.lbleapcnidentity.AutoSize = True
        Me.lbleapcnidentity.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleapcnidentity.Location = New System.Drawing.Point(13, 231)
        Me.lbleapcnidentity.Name = "lbleapcnidentity"
        Me.lbleapcnidentity.Size = New System.Drawing.Size(162, 15)
        Me.lbleapcnidentity.TabIndex = 45
        Me.lbleapcnidentity.Text = "Verify Certificate CN identity "
        '
        'chkeaptls
        '
        Me.chkeaptls.AutoSize = True
        Me.chkeaptls.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkeaptls.Location = New System.Drawing.Point(204, 82)
        Me.chkeaptls.Name = "chkeaptls"
        Me.chkeaptls.Size = New System.Drawing.Size(15, 14)
        Me.chkeaptls.TabIndex = 52
        Me.chkeaptls.UseVisualStyleBackColor = True
        '
        'lbleapdatevalidity
        '
        Me.lbleapdatevalidity.AutoSize = True
        Me.lbleapdatevalidity.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleapdatevalidity.Location = New System.Drawing.Point(13, 255)
        Me.lbleapdatevalidity.Name = "lbleapdatevalidity"
        Me.lbleapdatevalidity.Size = New System.Drawing.Size(168, 15)
        Me.lbleapdatevalidity.TabIndex = 46
        Me.lbleapdatevalidity.Text = "Check Certificate Date Validity"
        '
        'chkeapfast
        '
        Me.chkeapfast.AutoSize = True
        Me.chkeapfast.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkeapfast.Location = New System.Drawing.Point(204, 57)
        Me.chkeapfast.Name = "chkeapfast"
        Me.chkeapfast.Size = New System.Drawing.Size(15, 14)
        Me.chkeapfast.TabIndex = 51
        Me.chkeapfast.UseVisualStyleBackColor = True
        '
        'lblleap
        '
        Me.lblleap.AutoSize = True
        Me.lblleap.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblleap.Location = New System.Drawing.Point(12, 35)
        Me.lblleap.Name = "lblleap"
        Me.lblleap.Size = New System.Drawing.Size(38, 15)
        Me.lblleap.TabIndex = 47
        Me.lblleap.Text = "LEAP"
        '
        'chkleap
        '
        Me.chkleap.AutoSize = True
        Me.chkleap.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkleap.Location = New System.Drawing.Point(204, 35)
        Me.chkleap.Name = "chkleap"
        Me.chkleap.Size = New System.Drawing.Size(15, 14)
        Me.chkleap.TabIndex = 50
        Me.chkleap.UseVisualStyleBackColor = True
        '
        'lbleaptls
        '
        Me.lbleaptls.AutoSize = True
        Me.lbleaptls.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbleaptls.Location = New System.Drawing.Point(13, 86)
        Me.lbleaptls.Name = "lbleaptls"
        Me.lbleaptls.Size = New System.Drawing.Size(57, 15)
        Me.lbleaptls.TabIndex = 48
        Me.lbleaptls.Text = "EAP-TLS"
        '
        'lbllocaleapprofilename1
        '
        Me.lbllocaleapprofilename1.AutoSize = True
        Me.lbllocaleapprofilename1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleapprofilename1.Location = New System.Drawing.Point(201, 11)
        Me.lbllocaleapprofilename1.Name = "lbllocaleapprofilename1"
        Me.lbllocaleapprofilename1.Size = New System.Drawing.Size(74, 15)
        Me.lbllocaleapprofilename1.TabIndex = 49
        Me.lbllocaleapprofilename1.Text = "Profile Name"
        '
        'butlocaleapapply
        '
        Me.butlocaleapapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butlocaleapapply.Location = New System.Drawing.Point(526, 15)
        Me.butlocaleapapply.Name = "butlocaleapapply"
        Me.butlocaleapapply.Size = New System.Drawing.Size(86, 24)
        Me.butlocaleapapply.TabIndex = 37
        Me.butlocaleapapply.Text = "Apply"
        Me.butlocaleapapply.UseVisualStyleBackColor = True
        '
        'butlocaleapnew
        '
        Me.butlocaleapnew.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butlocaleapnew.Location = New System.Drawing.Point(437, 15)
        Me.butlocaleapnew.Name = "butlocaleapnew"
        Me.butlocaleapnew.Size = New System.Drawing.Size(86, 24)
        Me.butlocaleapnew.TabIndex = 36
        Me.butlocaleapnew.Text = "New"
        Me.butlocaleapnew.UseVisualStyleBackColor = True
        '
        'dglocaleap
        '
        Me.dglocaleap.AllowUserToAddRows = False
        Me.dglocaleap.AllowUserToDeleteRows = False
        Me.dglocaleap.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dglocaleap.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dglocaleap.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dglocaleap.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewLinkColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dglocaleap.DefaultCellStyle = DataGridViewCellStyle9
        Me.dglocaleap.Location = New System.Drawing.Point(27, 52)
        Me.dglocaleap.Name = "dglocaleap"
        Me.dglocaleap.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dglocaleap.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dglocaleap.Size = New System.Drawing.Size(593, 78)
        Me.dglocaleap.TabIndex = 35
        '
        'DataGridViewLinkColumn2
        '
        Me.DataGridViewLinkColumn2.HeaderText = "Profile Name"
        Me.DataGridViewLinkColumn2.Name = "DataGridViewLinkColumn2"
        Me.DataGridViewLinkColumn2.ReadOnly = True
        Me.DataGridViewLinkColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewLinkColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.HeaderText = "LEAP"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.HeaderText = "EAP-Fast"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.HeaderText = "EAP-TLS"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.HeaderText = "PEAP"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        '
        'lbllocaleap
        '
        Me.lbllocaleap.AutoSize = True
        Me.lbllocaleap.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllocaleap.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lbllocaleap.Location = New System.Drawing.Point(23, 21)
        Me.lbllocaleap.Name = "lbllocaleap"
        Me.lbllocaleap.Size = New System.Drawing.Size(134, 19)
        Me.lbllocaleap.TabIndex = 34
        Me.lbllocaleap.Text = "Local EAP Profiles"
        '
        'panelpriorityorder
        '
        Me.panelpriorityorder.Controls.Add(Me.lblpriorityorder1)
        Me.panelpriorityorder.Controls.Add(Me.butpriorityorderapply)
        Me.panelpriorityorder.Controls.Add(Me.butpriorityorder4)
        Me.panelpriorityorder.Controls.Add(Me.butpriorityorder3)
        Me.panelpriorityorder.Controls.Add(Me.butpriorityorder2)
        Me.panelpriorityorder.Controls.Add(Me.butpriorityorder1)
        Me.panelpriorityorder.Controls.Add(Me.lstpriorityorder2)
        Me.panelpriorityorder.Controls.Add(Me.lstpriorityorder1)
        Me.panelpriorityorder.Controls.Add(Me.blpriorityorderauthentication1)
        Me.panelpriorityorder.Controls.Add(Me.lblpriorityordernotused)
        Me.panelpriorityorder.Controls.Add(Me.lblpriorityorderauthentication)
        Me.panelpriorityorder.Controls.Add(Me.lblpriorityorder)
        Me.panelpriorityorder.Location = New System.Drawing.Point(274, 323)
        Me.panelpriorityorder.Name = "panelpriorityorder"
        Me.panelpriorityorder.Size = New System.Drawing.Size(126, 69)
        Me.panelpriorityorder.TabIndex = 59
        '
        'lblpriorityorder1
        '
        Me.lblpriorityorder1.AutoSize = True
        Me.lblpriorityorder1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpriorityorder1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblpriorityorder1.Location = New System.Drawing.Point(23, 202)
        Me.lblpriorityorder1.Name = "lblpriorityorder1"
        Me.lblpriorityorder1.Size = New System.Drawing.Size(433, 30)
        Me.lblpriorityorder1.TabIndex = 12
        Me.lblpriorityorder1.Text = "If LOCAL is selected as second priority then user will be authenticated against" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LOCAL only if first priori" & _
            "ty is unreachable"
        '
        'butpriorityorderapply
        '
        Me.butpriorityorderapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butpriorityorderapply.Location = New System.Drawing.Point(470, 13)
        Me.butpriorityorderapply.Name = "butpriorityorderapply"
        Me.butpriorityorderapply.Size = New System.Drawing.Size(86, 29)
        Me.butpriorityorderapply.TabIndex = 11
        Me.butpriorityorderapply.Text = "Apply"
        Me.butpriorityorderapply.UseVisualStyleBackColor = True
        '
        'butpriorityorder4
        '
        Me.butpriorityorder4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butpriorityorder4.Location = New System.Drawing.Point(353, 164)
        Me.butpriorityorder4.Name = "butpriorityorder4"
        Me.butpriorityorder4.Size = New System.Drawing.Size(67, 29)
        Me.butpriorityorder4.TabIndex = 10
        Me.butpriorityorder4.Text = "Down"
        Me.butpriorityorder4.UseVisualStyleBackColor = True
        '
        'butpriorityorder3
        '
        Me.butpriorityorder3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butpriorityorder3.Location = New System.Drawing.Point(353, 129)
        Me.butpriorityorder3.Name = "butpriorityorder3"
        Me.butpriorityorder3.Size = New System.Drawing.Size(67, 29)
        Me.butpriorityorder3.TabIndex = 9
        Me.butpriorityorder3.Text = "Up"
        Me.butpriorityorder3.UseVisualStyleBackColor = True
        '
        'butpriorityorder2
        '
        Me.butpriorityorder2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butpriorityorder2.Location = New System.Drawing.Point(148, 160)
        Me.butpriorityorder2.Name = "butpriorityorder2"
        Me.butpriorityorder2.Size = New System.Drawing.Size(39, 21)
        Me.butpriorityorder2.TabIndex = 8
        Me.butpriorityorder2.Text = "<"
        Me.butpriorityorder2.UseVisualStyleBackColor = True
        '
        'butpriorityorder1
        '
        Me.butpriorityorder1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butpriorityorder1.Location = New System.Drawing.Point(148, 133)
        Me.butpriorityorder1.Name = "butpriorityorder1"
        Me.butpriorityorder1.Size = New System.Drawing.Size(39, 21)
        Me.butpriorityorder1.TabIndex = 7
        Me.butpriorityorder1.Text = ">"
        Me.butpriorityorder1.UseVisualStyleBackColor = True
        '
        'lstpriorityorder2
        '
        Me.lstpriorityorder2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstpriorityorder2.FormattingEnabled = True
        Me.lstpriorityorder2.ItemHeight = 15
        Me.lstpriorityorder2.Items.AddRange(New Object() {"LOCAL", "RADIUS"})
        Me.lstpriorityorder2.Location = New System.Drawing.Point(236, 133)
        Me.lstpriorityorder2.Name = "lstpriorityorder2"
        Me.lstpriorityorder2.Size = New System.Drawing.Size(91, 49)
        Me.lstpriorityorder2.TabIndex = 6
        '
        'lstpriorityorder1
        '
        Me.lstpriorityorder1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstpriorityorder1.FormattingEnabled = True
        Me.lstpriorityorder1.ItemHeight = 15
        Me.lstpriorityorder1.Items.AddRange(New Object() {"TACACS+"})
        Me.lstpriorityorder1.Location = New System.Drawing.Point(26, 133)
        Me.lstpriorityorder1.Name = "lstpriorityorder1"
        Me.lstpriorityorder1.Size = New System.Drawing.Size(91, 49)
        Me.lstpriorityorder1.TabIndex = 5
        '
        'blpriorityorderauthentication1
        '
        Me.blpriorityorderauthentication1.AutoSize = True
        Me.blpriorityorderauthentication1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blpriorityorderauthentication1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.blpriorityorderauthentication1.Location = New System.Drawing.Point(233, 107)
        Me.blpriorityorderauthentication1.Name = "blpriorityorderauthentication1"
        Me.blpriorityorderauthentication1.Size = New System.Drawing.Size(171, 15)
        Me.blpriorityorderauthentication1.TabIndex = 4
        Me.blpriorityorderauthentication1.Text = "Order used for Authentication"
        '
        'lblpriorityordernotused
        '
        Me.lblpriorityordernotused.AutoSize = True
        Me.lblpriorityordernotused.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpriorityordernotused.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpriorityordernotused.Location = New System.Drawing.Point(23, 107)
        Me.lblpriorityordernotused.Name = "lblpriorityordernotused"
        Me.lblpriorityordernotused.Size = New System.Drawing.Size(55, 15)
        Me.lblpriorityordernotused.TabIndex = 3
        Me.lblpriorityordernotused.Text = "Not Used"
        '
        'lblpriorityorderauthentication
        '
        Me.lblpriorityorderauthentication.AutoSize = True
        Me.lblpriorityorderauthentication.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpriorityorderauthentication.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblpriorityorderauthentication.Location = New System.Drawing.Point(22, 65)
        Me.lblpriorityorderauthentication.Name = "lblpriorityorderauthentication"
        Me.lblpriorityorderauthentication.Size = New System.Drawing.Size(199, 38)
        Me.lblpriorityorderauthentication.TabIndex = 2
        Me.lblpriorityorderauthentication.Text = "Authentication" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--------------------------------------"
        '
        'lblpriorityorder
        '
        Me.lblpriorityorder.AutoSize = True
        Me.lblpriorityorder.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpriorityorder.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblpriorityorder.Location = New System.Drawing.Point(22, 17)
        Me.lblpriorityorder.Name = "lblpriorityorder"
        Me.lblpriorityorder.Size = New System.Drawing.Size(222, 19)
        Me.lblpriorityorder.TabIndex = 1
        Me.lblpriorityorder.Text = "Priority Order > Management User"
        '
        'panelmediastream
        '
        Me.panelmediastream.Controls.Add(Me.butmediastreamgeneral)
        Me.panelmediastream.Controls.Add(Me.txtsessionannnote)
        Me.panelmediastream.Controls.Add(Me.txtsessionannphone)
        Me.panelmediastream.Controls.Add(Me.txtsessionannemail)
        Me.panelmediastream.Controls.Add(Me.txtsessionannurl)
        Me.panelmediastream.Controls.Add(Me.lblsessionannnote)
        Me.panelmediastream.Controls.Add(Me.lblsessionannphone)
        Me.panelmediastream.Controls.Add(Me.lblsessionannemail)
        Me.panelmediastream.Controls.Add(Me.lblsessionannurl)
        Me.panelmediastream.Controls.Add(Me.chksessionannstate)
        Me.panelmediastream.Controls.Add(Me.lblsessionannstate)
        Me.panelmediastream.Controls.Add(Me.lblsessionmessage)
        Me.panelmediastream.Controls.Add(Me.chkmulticastdirectfeature)
        Me.panelmediastream.Controls.Add(Me.lblmulticastdirectfeature)
        Me.panelmediastream.Controls.Add(Me.lblmediastreamgeneral)
        Me.panelmediastream.Location = New System.Drawing.Point(146, 312)
        Me.panelmediastream.Name = "panelmediastream"
        Me.panelmediastream.Size = New System.Drawing.Size(99, 83)
        Me.panelmediastream.TabIndex = 1
        '
        'butmediastreamgeneral
        '
        Me.butmediastreamgeneral.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butmediastreamgeneral.Location = New System.Drawing.Point(538, 14)
        Me.butmediastreamgeneral.Name = "butmediastreamgeneral"
        Me.butmediastreamgeneral.Size = New System.Drawing.Size(86, 29)
        Me.butmediastreamgeneral.TabIndex = 33
        Me.butmediastreamgeneral.Text = "Apply"
        Me.butmediastreamgeneral.UseVisualStyleBackColor = True
        '
        'txtsessionannnote
        '
        Me.txtsessionannnote.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsessionannnote.Location = New System.Drawing.Point(204, 304)
        Me.txtsessionannnote.Name = "txtsessionannnote"
        Me.txtsessionannnote.Size = New System.Drawing.Size(206, 22)
        Me.txtsessionannnote.TabIndex = 32
        '
        'txtsessionannphone
        '
        Me.txtsessionannphone.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsessionannphone.Location = New System.Drawing.Point(204, 268)
        Me.txtsessionannphone.Name = "txtsessionannphone"
        Me.txtsessionannphone.Size = New System.Drawing.Size(206, 22)
        Me.txtsessionannphone.TabIndex = 31
        '
        'txtsessionannemail
        '
        Me.txtsessionannemail.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsessionannemail.Location = New System.Drawing.Point(204, 229)
        Me.txtsessionannemail.Name = "txtsessionannemail"
        Me.txtsessionannemail.Size = New System.Drawing.Size(206, 22)
        Me.txtsessionannemail.TabIndex = 30
        '
        'txtsessionannurl
        '
        Me.txtsessionannurl.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsessionannurl.Location = New System.Drawing.Point(204, 195)
        Me.txtsessionannurl.Name = "txtsessionannurl"
        Me.txtsessionannurl.Size = New System.Drawing.Size(206, 22)
        Me.txtsessionannurl.TabIndex = 29
        '
        'lblsessionannnote
        '
        Me.lblsessionannnote.AutoSize = True
        Me.lblsessionannnote.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsessionannnote.Location = New System.Drawing.Point(30, 307)
        Me.lblsessionannnote.Name = "lblsessionannnote"
        Me.lblsessionannnote.Size = New System.Drawing.Size(160, 15)
        Me.lblsessionannnote.TabIndex = 28
        Me.lblsessionannnote.Text = "Session announcement Note"
        '
        'lblsessionannphone
        '
        Me.lblsessionannphone.AutoSize = True
        Me.lblsessionannphone.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsessionannphone.Location = New System.Drawing.Point(30, 271)
        Me.lblsessionannphone.Name = "lblsessionannphone"
        Me.lblsessionannphone.Size = New System.Drawing.Size(168, 15)
        Me.lblsessionannphone.TabIndex = 27
        Me.lblsessionannphone.Text = "Session announcement Phone"
        '
        'lblsessionannemail
        '
        Me.lblsessionannemail.AutoSize = True
        Me.lblsessionannemail.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsessionannemail.Location = New System.Drawing.Point(30, 232)
        Me.lblsessionannemail.Name = "lblsessionannemail"
        Me.lblsessionannemail.Size = New System.Drawing.Size(162, 15)
        Me.lblsessionannemail.TabIndex = 26
        Me.lblsessionannemail.Text = "Session announcement Email"
        '
        'lblsessionannurl
        '
        Me.lblsessionannurl.AutoSize = True
        Me.lblsessionannurl.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsessionannurl.Location = New System.Drawing.Point(30, 198)
        Me.lblsessionannurl.Name = "lblsessionannurl"
        Me.lblsessionannurl.Size = New System.Drawing.Size(158, 15)
        Me.lblsessionannurl.TabIndex = 25
        Me.lblsessionannurl.Text = "Session announcement URL"
        '
        'chksessionannstate
        '
        Me.chksessionannstate.AutoSize = True
        Me.chksessionannstate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chksessionannstate.Location = New System.Drawing.Point(204, 163)
        Me.chksessionannstate.Name = "chksessionannstate"
        Me.chksessionannstate.Size = New System.Drawing.Size(69, 19)
        Me.chksessionannstate.TabIndex = 24
        Me.chksessionannstate.Text = "Enabled"
        Me.chksessionannstate.UseVisualStyleBackColor = True
        '
        'lblsessionannstate
        '
        Me.lblsessionannstate.AutoSize = True
        Me.lblsessionannstate.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsessionannstate.Location = New System.Drawing.Point(30, 167)
        Me.lblsessionannstate.Name = "lblsessionannstate"
        Me.lblsessionannstate.Size = New System.Drawing.Size(161, 15)
        Me.lblsessionannstate.TabIndex = 23
        Me.lblsessionannstate.Text = "Session announcement State"
        '
        'lblsessionmessage
        '
        Me.lblsessionmessage.AutoSize = True
        Me.lblsessionmessage.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsessionmessage.Location = New System.Drawing.Point(30, 122)
        Me.lblsessionmessage.Name = "lblsessionmessage"
        Me.lblsessionmessage.Size = New System.Drawing.Size(215, 30)
        Me.lblsessionmessage.TabIndex = 21
        Me.lblsessionmessage.Text = "Session Message Config" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "----------------------------------------------------"
        '
        'chkmulticastdirectfeature
        '
        Me.chkmulticastdirectfeature.AutoSize = True
        Me.chkmulticastdirectfeature.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkmulticastdirectfeature.Location = New System.Drawing.Point(212, 55)
        Me.chkmulticastdirectfeature.Name = "chkmulticastdirectfeature"
        Me.chkmulticastdirectfeature.Size = New System.Drawing.Size(69, 19)
        Me.chkmulticastdirectfeature.TabIndex = 20
        Me.chkmulticastdirectfeature.Text = "Enabled"
        Me.chkmulticastdirectfeature.UseVisualStyleBackColor = True
        '
        'lblmulticastdirectfeature
        '
        Me.lblmulticastdirectfeature.AutoSize = True
        Me.lblmulticastdirectfeature.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmulticastdirectfeature.Location = New System.Drawing.Point(33, 55)
        Me.lblmulticastdirectfeature.Name = "lblmulticastdirectfeature"
        Me.lblmulticastdirectfeature.Size = New System.Drawing.Size(133, 15)
        Me.lblmulticastdirectfeature.TabIndex = 19
        Me.lblmulticastdirectfeature.Text = "Multicast Direct feature"
        '
        'lblmediastreamgeneral
        '
        Me.lblmediastreamgeneral.AutoSize = True
        Me.lblmediastreamgeneral.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmediastreamgeneral.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblmediastreamgeneral.Location = New System.Drawing.Point(18, 14)
        Me.lblmediastreamgeneral.Name = "lblmediastreamgeneral"
        Me.lblmediastreamgeneral.Size = New System.Drawing.Size(176, 19)
        Me.lblmediastreamgeneral.TabIndex = 1
        Me.lblmediastreamgeneral.Text = "Media Stream > General"
        '
        'panelsnmpsyssummary
        '
        Me.panelsnmpsyssummary.Controls.Add(Me.chkmulticastmessaging)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblcontkeepaliveinterval)
        Me.panelsnmpsyssummary.Controls.Add(Me.cbosnmpv3mode)
        Me.panelsnmpsyssummary.Controls.Add(Me.cbosnmpv2cmode)
        Me.panelsnmpsyssummary.Controls.Add(Me.cbosnmpv1mode)
        Me.panelsnmpsyssummary.Controls.Add(Me.txtsnmptrapportnum)
        Me.panelsnmpsyssummary.Controls.Add(Me.txtsnmpcontact)
        Me.panelsnmpsyssummary.Controls.Add(Me.txtsnmplocation)
        Me.panelsnmpsyssummary.Controls.Add(Me.txtsnmpname)
        Me.panelsnmpsyssummary.Controls.Add(Me.butsnmpapply)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmpv3mode)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmpv2cmode)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmpv1mode)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmptrapportnum)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmpportnum)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmpsysobjectid)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmpsysdescription)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmpcontact)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmploc)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmpname)
        Me.panelsnmpsyssummary.Controls.Add(Me.lblsnmpsyssummary)
        Me.panelsnmpsyssummary.Location = New System.Drawing.Point(556, 178)
        Me.panelsnmpsyssummary.Name = "panelsnmpsyssummary"
        Me.panelsnmpsyssummary.Size = New System.Drawing.Size(110, 59)
        Me.panelsnmpsyssummary.TabIndex = 1
        '
        'chkmulticastmessaging
        '
        Me.chkmulticastmessaging.AutoSize = True
        Me.chkmulticastmessaging.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkmulticastmessaging.Location = New System.Drawing.Point(255, 51)
        Me.chkmulticastmessaging.Name = "chkmulticastmessaging"
        Me.chkmulticastmessaging.Size = New System.Drawing.Size(15, 14)
        Me.chkmulticastmessaging.TabIndex = 39
        Me.chkmulticastmessaging.UseVisualStyleBackColor = True
        '
        'lblcontkeepaliveinterval
        '
        Me.lblcontkeepaliveinterval.AutoSize = True
        Me.lblcontkeepaliveinterval.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcontkeepaliveinterval.Location = New System.Drawing.Point(290, 87)
        Me.lblcontkeepaliveinterval.Name = "lblcontkeepaliveinterval"
        Me.lblcontkeepaliveinterval.Size = New System.Drawing.Size(52, 15)
        Me.lblcontkeepaliveinterval.TabIndex = 37
        Me.lblcontkeepaliveinterval.Text = "seconds"
        '
        'cbosnmpv3mode
        '
        Me.cbosnmpv3mode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosnmpv3mode.FormattingEnabled = True
        Me.cbosnmpv3mode.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.cbosnmpv3mode.Location = New System.Drawing.Point(264, 311)
        Me.cbosnmpv3mode.Name = "cbosnmpv3mode"
        Me.cbosnmpv3mode.Size = New System.Drawing.Size(122, 23)
        Me.cbosnmpv3mode.TabIndex = 36
        '
        'cbosnmpv2cmode
        '
        Me.cbosnmpv2cmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosnmpv2cmode.FormattingEnabled = True
        Me.cbosnmpv2cmode.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.cbosnmpv2cmode.Location = New System.Drawing.Point(263, 277)
        Me.cbosnmpv2cmode.Name = "cbosnmpv2cmode"
        Me.cbosnmpv2cmode.Size = New System.Drawing.Size(122, 23)
        Me.cbosnmpv2cmode.TabIndex = 35
        '
        'cbosnmpv1mode
        '
        Me.cbosnmpv1mode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbosnmpv1mode.FormattingEnabled = True
        Me.cbosnmpv1mode.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.cbosnmpv1mode.Location = New System.Drawing.Point(264, 248)
        Me.cbosnmpv1mode.Name = "cbosnmpv1mode"
        Me.cbosnmpv1mode.Size = New System.Drawing.Size(122, 23)
        Me.cbosnmpv1mode.TabIndex = 34
        '
        'txtsnmptrapportnum
        '
        Me.txtsnmptrapportnum.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsnmptrapportnum.Location = New System.Drawing.Point(262, 219)
        Me.txtsnmptrapportnum.Name = "txtsnmptrapportnum"
        Me.txtsnmptrapportnum.Size = New System.Drawing.Size(206, 22)
        Me.txtsnmptrapportnum.TabIndex = 33
        '
        'txtsnmpcontact
        '
        Me.txtsnmpcontact.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsnmpcontact.Location = New System.Drawing.Point(253, 113)
        Me.txtsnmpcontact.Name = "txtsnmpcontact"
        Me.txtsnmpcontact.Size = New System.Drawing.Size(206, 22)
        Me.txtsnmpcontact.TabIndex = 32
        '
        'txtsnmplocation
        '
        Me.txtsnmplocation.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsnmplocation.Location = New System.Drawing.Point(253, 80)
        Me.txtsnmplocation.Name = "txtsnmplocation"
        Me.txtsnmplocation.Size = New System.Drawing.Size(31, 22)
        Me.txtsnmplocation.TabIndex = 31
        '
        'txtsnmpname
        '
        Me.txtsnmpname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsnmpname.Location = New System.Drawing.Point(253, 47)
        Me.txtsnmpname.Name = "txtsnmpname"
        Me.txtsnmpname.Size = New System.Drawing.Size(206, 22)
        Me.txtsnmpname.TabIndex = 30
        '
        'butsnmpapply
        '
        Me.butsnmpapply.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butsnmpapply.Location = New System.Drawing.Point(467, 13)
        Me.butsnmpapply.Name = "butsnmpapply"
        Me.butsnmpapply.Size = New System.Drawing.Size(86, 29)
        Me.butsnmpapply.TabIndex = 29
        Me.butsnmpapply.Text = "Apply"
        Me.butsnmpapply.UseVisualStyleBackColor = True
        '
        'lblsnmpv3mode
        '
        Me.lblsnmpv3mode.AutoSize = True
        Me.lblsnmpv3mode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmpv3mode.Location = New System.Drawing.Point(37, 312)
        Me.lblsnmpv3mode.Name = "lblsnmpv3mode"
        Me.lblsnmpv3mode.Size = New System.Drawing.Size(93, 15)
        Me.lblsnmpv3mode.TabIndex = 28
        Me.lblsnmpv3mode.Text = "SNMP v3 Mode"
        '
        'lblsnmpv2cmode
        '
        Me.lblsnmpv2cmode.AutoSize = True
        Me.lblsnmpv2cmode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmpv2cmode.Location = New System.Drawing.Point(37, 283)
        Me.lblsnmpv2cmode.Name = "lblsnmpv2cmode"
        Me.lblsnmpv2cmode.Size = New System.Drawing.Size(99, 15)
        Me.lblsnmpv2cmode.TabIndex = 27
        Me.lblsnmpv2cmode.Text = "SNMP v2c Mode"
        '
        'lblsnmpv1mode
        '
        Me.lblsnmpv1mode.AutoSize = True
        Me.lblsnmpv1mode.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmpv1mode.Location = New System.Drawing.Point(37, 252)
        Me.lblsnmpv1mode.Name = "lblsnmpv1mode"
        Me.lblsnmpv1mode.Size = New System.Drawing.Size(93, 15)
        Me.lblsnmpv1mode.TabIndex = 26
        Me.lblsnmpv1mode.Text = "SNMP v1 Mode"
        '
        'lblsnmptrapportnum
        '
        Me.lblsnmptrapportnum.AutoSize = True
        Me.lblsnmptrapportnum.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmptrapportnum.Location = New System.Drawing.Point(37, 223)
        Me.lblsnmptrapportnum.Name = "lblsnmptrapportnum"
        Me.lblsnmptrapportnum.Size = New System.Drawing.Size(102, 15)
        Me.lblsnmptrapportnum.TabIndex = 25
        Me.lblsnmptrapportnum.Text = "Trap Port Number"
        '
        'lblsnmpportnum
        '
        Me.lblsnmpportnum.AutoSize = True
        Me.lblsnmpportnum.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmpportnum.Location = New System.Drawing.Point(37, 197)
        Me.lblsnmpportnum.Name = "lblsnmpportnum"
        Me.lblsnmpportnum.Size = New System.Drawing.Size(247, 15)
        Me.lblsnmpportnum.TabIndex = 24
        Me.lblsnmpportnum.Text = "SNMP Port Number                                       161"
        '
        'lblsnmpsysobjectid
        '
        Me.lblsnmpsysobjectid.AutoSize = True
        Me.lblsnmpsysobjectid.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmpsysobjectid.Location = New System.Drawing.Point(39, 168)
        Me.lblsnmpsysobjectid.Name = "lblsnmpsysobjectid"
        Me.lblsnmpsysobjectid.Size = New System.Drawing.Size(239, 15)
        Me.lblsnmpsysobjectid.TabIndex = 23
        Me.lblsnmpsysobjectid.Text = "System Object ID                                             -"
        '
        'lblsnmpsysdescription
        '
        Me.lblsnmpsysdescription.AutoSize = True
        Me.lblsnmpsysdescription.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmpsysdescription.Location = New System.Drawing.Point(37, 142)
        Me.lblsnmpsysdescription.Name = "lblsnmpsysdescription"
        Me.lblsnmpsysdescription.Size = New System.Drawing.Size(305, 15)
        Me.lblsnmpsysdescription.TabIndex = 22
        Me.lblsnmpsysdescription.Text = "System Description                                    Cisco Controller"
        '
        'lblsnmpcontact
        '
        Me.lblsnmpcontact.AutoSize = True
        Me.lblsnmpcontact.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmpcontact.Location = New System.Drawing.Point(37, 116)
        Me.lblsnmpcontact.Name = "lblsnmpcontact"
        Me.lblsnmpcontact.Size = New System.Drawing.Size(49, 15)
        Me.lblsnmpcontact.TabIndex = 21
        Me.lblsnmpcontact.Text = "Contact"
        '
        'lblsnmploc
        '
        Me.lblsnmploc.AutoSize = True
        Me.lblsnmploc.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmploc.Location = New System.Drawing.Point(39, 80)
        Me.lblsnmploc.Name = "lblsnmploc"
        Me.lblsnmploc.Size = New System.Drawing.Size(54, 15)
        Me.lblsnmploc.TabIndex = 20
        Me.lblsnmploc.Text = "Location"
        '
        'lblsnmpname
        '
        Me.lblsnmpname.AutoSize = True
        Me.lblsnmpname.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmpname.Location = New System.Drawing.Point(39, 47)
        Me.lblsnmpname.Name = "lblsnmpname"
        Me.lblsnmpname.Size = New System.Drawing.Size(37, 15)
        Me.lblsnmpname.TabIndex = 19
        Me.lblsnmpname.Text = "Name"
        '
        'lblsnmpsyssummary
        '
        Me.lblsnmpsyssummary.AutoSize = True
        Me.lblsnmpsyssummary.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsnmpsyssummary.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.lblsnmpsyssummary.Location = New System.Drawing.Point(21, 13)
        Me.lblsnmpsyssummary.Name = "lblsnmpsyssummary"
        Me.lblsnmpsyssummary.Size = New System.Drawing.Size(161, 19)

    End Sub

End Class
