Partial Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        '
        'txtContactPhone
        '
        Me.txtContactPhone.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "ContactPhone", True))
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.Width = 200
        '
        'lblSequence1
        '
        Me.lblSequence1.Name = "lblSequence1"
        Me.lblSequence1.Text = "Sequence:"
        Me.lblSequence1.Width = 142
        '
        'txtSequence1
        '
        Me.txtSequence1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "Sequence", True))
        Me.txtSequence1.Name = "txtSequence1"
        Me.txtSequence1.Width = 200
        '
        'C1PictureBox34
        '
        Me.C1PictureBox34.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox34.BackgroundImage = CType(resources.GetObject("C1PictureBox34.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox34.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox34.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox34.Name = "C1PictureBox34"
        Me.C1PictureBox34.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox34.TabIndex = 9
        Me.C1PictureBox34.TabStop = False
        '
        'C1PictureBox35
        '
        Me.C1PictureBox35.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox35.BackgroundImage = CType(resources.GetObject("C1PictureBox35.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox35.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox35.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox35.Name = "C1PictureBox35"
        Me.C1PictureBox35.Size = New System.Drawing.Size(118, 606)
        Me.C1PictureBox35.TabIndex = 8
        Me.C1PictureBox35.TabStop = False
        '
        'C1PictureBox36
        '
        Me.C1PictureBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox36.BackgroundImage = CType(resources.GetObject("C1PictureBox36.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox36.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox36.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox36.Name = "C1PictureBox36"
        Me.C1PictureBox36.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox36.TabIndex = 6
        Me.C1PictureBox36.TabStop = False
        '
        'C1DockingTabPage10
        '
        Me.C1DockingTabPage10.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DockingTabPage10.Controls.Add(Me.C1PictureBox37)
        Me.C1DockingTabPage10.Controls.Add(Me.C1PictureBox38)
        Me.C1DockingTabPage10.Controls.Add(Me.C1PictureBox39)
        Me.C1DockingTabPage10.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage10.Name = "C1DockingTabPage10"
        Me.C1DockingTabPage10.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage10.TabIndex = 9
        Me.C1DockingTabPage10.TabStop = False
        Me.C1DockingTabPage10.TabVisible = False
        Me.C1DockingTabPage10.Text = "Finger device"
        '
        'C1PictureBox37
        '
        Me.C1PictureBox37.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox37.BackgroundImage = CType(resources.GetObject("C1PictureBox37.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox37.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox37.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox37.Name = "C1PictureBox37"
        Me.C1PictureBox37.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox37.TabIndex = 9
        Me.C1PictureBox37.TabStop = False
        '
        'C1PictureBox38
        '
        Me.C1PictureBox38.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox38.BackgroundImage = CType(resources.GetObject("C1PictureBox38.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox38.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox38.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox38.Name = "C1PictureBox38"
        Me.C1PictureBox38.Size = New System.Drawing.Size(118, 606)
        Me.C1PictureBox38.TabIndex = 8
        Me.C1PictureBox38.TabStop = False
        '
        'C1PictureBox39
        '
        Me.C1PictureBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox39.BackgroundImage = CType(resources.GetObject("C1PictureBox39.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox39.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox39.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox39.Name = "C1PictureBox39"
        Me.C1PictureBox39.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox39.TabIndex = 6
        Me.C1PictureBox39.TabStop = False
        '
        'C1DockingTabPage11
        '
        Me.C1DockingTabPage11.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DockingTabPage11.Controls.Add(Me.C1PictureBox40)
        Me.C1DockingTabPage11.Controls.Add(Me.C1PictureBox41)
        Me.C1DockingTabPage11.Controls.Add(Me.C1PictureBox42)
        Me.C1DockingTabPage11.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage11.Name = "C1DockingTabPage11"
        Me.C1DockingTabPage11.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage11.TabIndex = 10
        Me.C1DockingTabPage11.TabStop = False
        Me.C1DockingTabPage11.TabVisible = False
        Me.C1DockingTabPage11.Text = "Fee Table"
        '
        'C1PictureBox40
        '
        Me.C1PictureBox40.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox40.BackgroundImage = CType(resources.GetObject("C1PictureBox40.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox40.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox40.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox40.Name = "C1PictureBox40"
        Me.C1PictureBox40.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox40.TabIndex = 9
        Me.C1PictureBox40.TabStop = False
        '
        'C1PictureBox41
        '
        Me.C1PictureBox41.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox41.BackgroundImage = CType(resources.GetObject("C1PictureBox41.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox41.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox41.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox41.Name = "C1PictureBox41"
        Me.C1PictureBox41.Size = New System.Drawing.Size(118, 606)
        Me.C1PictureBox41.TabIndex = 8
        Me.C1PictureBox41.TabStop = False
        '
        'C1PictureBox42
        '
        Me.C1PictureBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox42.BackgroundImage = CType(resources.GetObject("C1PictureBox42.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox42.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox42.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox42.Name = "C1PictureBox42"
        Me.C1PictureBox42.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox42.TabIndex = 6
        Me.C1PictureBox42.TabStop = False
        '
        'C1DockingTabPage12
        '
        Me.C1DockingTabPage12.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DockingTabPage12.Controls.Add(Me.C1PictureBox43)
        Me.C1DockingTabPage12.Controls.Add(Me.C1PictureBox44)
        Me.C1DockingTabPage12.Controls.Add(Me.C1PictureBox45)
        Me.C1DockingTabPage12.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage12.Name = "C1DockingTabPage12"
        Me.C1DockingTabPage12.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage12.TabIndex = 11
        Me.C1DockingTabPage12.TabStop = False
        Me.C1DockingTabPage12.TabVisible = False
        Me.C1DockingTabPage12.Text = "PCCharge"
        '
        'C1PictureBox43
        '
        Me.C1PictureBox43.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox43.BackgroundImage = CType(resources.GetObject("C1PictureBox43.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox43.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox43.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox43.Name = "C1PictureBox43"
        Me.C1PictureBox43.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox43.TabIndex = 9
        Me.C1PictureBox43.TabStop = False
        '
        'C1PictureBox44
        '
        Me.C1PictureBox44.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox44.BackgroundImage = CType(resources.GetObject("C1PictureBox44.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox44.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox44.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox44.Name = "C1PictureBox44"
        Me.C1PictureBox44.Size = New System.Drawing.Size(118, 606)
        Me.C1PictureBox44.TabIndex = 8
        Me.C1PictureBox44.TabStop = False
        '
        'C1PictureBox45
        '
        Me.C1PictureBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox45.BackgroundImage = CType(resources.GetObject("C1PictureBox45.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox45.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox45.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox45.Name = "C1PictureBox45"
        Me.C1PictureBox45.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox45.TabIndex = 6
        Me.C1PictureBox45.TabStop = False
        '
        'C1DockingTabPage13
        '
        Me.C1DockingTabPage13.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DockingTabPage13.Controls.Add(Me.C1PictureBox46)
        Me.C1DockingTabPage13.Controls.Add(Me.C1PictureBox47)
        Me.C1DockingTabPage13.Controls.Add(Me.C1StatusBar8)
        Me.C1DockingTabPage13.Controls.Add(Me.C1PictureBox48)
        Me.C1DockingTabPage13.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage13.Name = "C1DockingTabPage13"
        Me.C1DockingTabPage13.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage13.TabIndex = 12
        Me.C1DockingTabPage13.TabStop = False
        Me.C1DockingTabPage13.TabVisible = False
        Me.C1DockingTabPage13.Text = "Page13"
        '
        'C1PictureBox46
        '
        Me.C1PictureBox46.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox46.BackgroundImage = CType(resources.GetObject("C1PictureBox46.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox46.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox46.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox46.Name = "C1PictureBox46"
        Me.C1PictureBox46.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox46.TabIndex = 9
        Me.C1PictureBox46.TabStop = False
        '
        'C1PictureBox47
        '
        Me.C1PictureBox47.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox47.BackgroundImage = CType(resources.GetObject("C1PictureBox47.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox47.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox47.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox47.Name = "C1PictureBox47"
        Me.C1PictureBox47.Size = New System.Drawing.Size(118, 584)
        Me.C1PictureBox47.TabIndex = 8
        Me.C1PictureBox47.TabStop = False
        '
        'C1StatusBar8
        '
        Me.C1StatusBar8.Location = New System.Drawing.Point(98, 584)
        Me.C1StatusBar8.Name = "C1StatusBar8"
        Me.C1StatusBar8.Size = New System.Drawing.Size(1087, 22)
        Me.C1StatusBar8.TabIndex = 7
        '
        'C1PictureBox48
        '
        Me.C1PictureBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox48.BackgroundImage = CType(resources.GetObject("C1PictureBox48.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox48.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox48.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox48.Name = "C1PictureBox48"
        Me.C1PictureBox48.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox48.TabIndex = 6
        Me.C1PictureBox48.TabStop = False
        '
        'C1DockingTabPage14
        '
        Me.C1DockingTabPage14.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DockingTabPage14.Controls.Add(Me.C1PictureBox49)
        Me.C1DockingTabPage14.Controls.Add(Me.C1PictureBox50)
        Me.C1DockingTabPage14.Controls.Add(Me.C1StatusBar9)
        Me.C1DockingTabPage14.Controls.Add(Me.C1PictureBox51)
        Me.C1DockingTabPage14.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage14.Name = "C1DockingTabPage14"
        Me.C1DockingTabPage14.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage14.TabIndex = 13
        Me.C1DockingTabPage14.TabStop = False
        Me.C1DockingTabPage14.TabVisible = False
        Me.C1DockingTabPage14.Text = "Page14"
        '
        'C1PictureBox49
        '
        Me.C1PictureBox49.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox49.BackgroundImage = CType(resources.GetObject("C1PictureBox49.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox49.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox49.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox49.Name = "C1PictureBox49"
        Me.C1PictureBox49.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox49.TabIndex = 9
        Me.C1PictureBox49.TabStop = False
        '
        'C1PictureBox50
        '
        Me.C1PictureBox50.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox50.BackgroundImage = CType(resources.GetObject("C1PictureBox50.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox50.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox50.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox50.Name = "C1PictureBox50"
        Me.C1PictureBox50.Size = New System.Drawing.Size(118, 584)
        Me.C1PictureBox50.TabIndex = 8
        Me.C1PictureBox50.TabStop = False
        '
        'C1StatusBar9
        '
        Me.C1StatusBar9.Location = New System.Drawing.Point(98, 584)
        Me.C1StatusBar9.Name = "C1StatusBar9"
        Me.C1StatusBar9.Size = New System.Drawing.Size(1087, 22)
        Me.C1StatusBar9.TabIndex = 7
        '
        'C1PictureBox51
        '
        Me.C1PictureBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox51.BackgroundImage = CType(resources.GetObject("C1PictureBox51.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox51.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox51.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox51.Name = "C1PictureBox51"
        Me.C1PictureBox51.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox51.TabIndex = 6
        Me.C1PictureBox51.TabStop = False
        '
        'LocationInfoBindingSource1
        '
        Me.LocationInfoBindingSource1.DataMember = "LocationInfo"
        Me.LocationInfoBindingSource1.DataSource = Me.CustomerDataSQLDataSetBindingSource
        '
        'C1Sizer7
        '
        Me.C1Sizer7.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer7.BackColor = System.Drawing.Color.Gainsboro
        Me.C1Sizer7.Controls.Add(Me.C1PictureBox4)
        Me.C1Sizer7.Controls.Add(Me.C1PictureBox25)
        Me.C1Sizer7.Controls.Add(Me.C1PictureBox26)
        Me.C1Sizer7.Controls.Add(Me.C1PictureBox27)
        Me.C1Sizer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer7.GridDefinition = "99.0498812351544:False:False;	99.2727272727273:False:False;"
        Me.C1Sizer7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer7.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer7.Name = "C1Sizer7"
        Me.C1Sizer7.Size = New System.Drawing.Size(1100, 842)
        Me.C1Sizer7.TabIndex = 2
        Me.C1Sizer7.TabStop = False
        '
        'C1PictureBox4
        '
        Me.C1PictureBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox4.BackgroundImage = CType(resources.GetObject("C1PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.C1PictureBox4.Location = New System.Drawing.Point(98, 829)
        Me.C1PictureBox4.Name = "C1PictureBox4"
        Me.C1PictureBox4.Size = New System.Drawing.Size(884, 13)
        Me.C1PictureBox4.TabIndex = 6
        Me.C1PictureBox4.TabStop = False
        '
        'C1PictureBox25
        '
        Me.C1PictureBox25.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox25.BackgroundImage = CType(resources.GetObject("C1PictureBox25.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox25.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox25.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox25.Name = "C1PictureBox25"
        Me.C1PictureBox25.Size = New System.Drawing.Size(884, 13)
        Me.C1PictureBox25.TabIndex = 5
        Me.C1PictureBox25.TabStop = False
        '
        'C1PictureBox26
        '
        Me.C1PictureBox26.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox26.BackgroundImage = CType(resources.GetObject("C1PictureBox26.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox26.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox26.Location = New System.Drawing.Point(982, 0)
        Me.C1PictureBox26.Name = "C1PictureBox26"
        Me.C1PictureBox26.Size = New System.Drawing.Size(118, 842)
        Me.C1PictureBox26.TabIndex = 2
        Me.C1PictureBox26.TabStop = False
        '
        'C1PictureBox27
        '
        Me.C1PictureBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox27.BackgroundImage = CType(resources.GetObject("C1PictureBox27.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox27.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox27.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox27.Name = "C1PictureBox27"
        Me.C1PictureBox27.Size = New System.Drawing.Size(98, 842)
        Me.C1PictureBox27.TabIndex = 1
        Me.C1PictureBox27.TabStop = False
        '
        'C1StatusBar1
        '
        Me.C1StatusBar1.LeftPaneItems.Add(Me.recordLabel)
        Me.C1StatusBar1.LeftPaneItems.Add(Me.RibbonSeparator10)
        Me.C1StatusBar1.LeftPaneItems.Add(Me.Initialize)
        Me.C1StatusBar1.LeftPaneItems.Add(Me.RibbonSeparator9)
        Me.C1StatusBar1.LeftPaneItems.Add(Me.FingerStatus)
        Me.C1StatusBar1.Location = New System.Drawing.Point(0, 749)
        Me.C1StatusBar1.Name = "C1StatusBar1"
        Me.C1StatusBar1.Size = New System.Drawing.Size(1202, 22)
        Me.C1StatusBar1.TabIndex = 2
        '
        'recordLabel
        '
        Me.recordLabel.ID = "recordLabel"
        Me.recordLabel.ToolTip = "Record Count to Refresh Please Select button ""ALL"" to reload all records from Da" & _
            "tabase."
        '
        'RibbonSeparator10
        '
        Me.RibbonSeparator10.ID = "RibbonSeparator10"
        '
        'Initialize
        '
        Me.Initialize.ID = "Initialize"
        Me.Initialize.ToolTip = "Initialize Indicator for Fingerprint Device. you will see **Obvivik Initializd*" & _
            "* if all settings are correct"
        '
        'RibbonSeparator9
        '
        Me.RibbonSeparator9.ID = "RibbonSeparator9"
        '
        'FingerStatus
        '
        Me.FingerStatus.ID = "FingerStatus"
        Me.FingerStatus.ToolTip = "Identified Record Number and Score."
        '
        'CustDataTableAdapter
        '
        Me.CustDataTableAdapter.ClearBeforeFill = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "")
        Me.ImageList.Images.SetKeyName(1, "")
        Me.ImageList.Images.SetKeyName(2, "")
        Me.ImageList.Images.SetKeyName(3, "")
        Me.ImageList.Images.SetKeyName(4, "")
        Me.ImageList.Images.SetKeyName(5, "")
        Me.ImageList.Images.SetKeyName(6, "")
        Me.ImageList.Images.SetKeyName(7, "")
        Me.ImageList.Images.SetKeyName(8, "")
        Me.ImageList.Images.SetKeyName(9, "")
        Me.ImageList.Images.SetKeyName(10, "")
        '
        'DetailsAmountsTableAdapter
        '
        Me.DetailsAmountsTableAdapter.ClearBeforeFill = True
        '
        'TransmitterTableAdapter
        '
        Me.TransmitterTableAdapter.ClearBeforeFill = True
        '
        'CheckMaintananceTableAdapter
        '
        Me.CheckMaintananceTableAdapter.ClearBeforeFill = True
        '
        'CheckMaintananceBindingSource1
        '
        Me.CheckMaintananceBindingSource1.DataMember = "CheckMaintanance"
        Me.CheckMaintananceBindingSource1.DataSource = Me.CustomerDataSQLDataSetBindingSource
        '
        'Check_CasherTableAdapter
        '
        Me.Check_CasherTableAdapter.ClearBeforeFill = True
        '
        'LocationInfoTableAdapter
        '
        Me.LocationInfoTableAdapter.ClearBeforeFill = True
        '
        'CustDataBindingSource
        '
        Me.CustDataBindingSource.DataMember = "CustData"
        Me.CustDataBindingSource.DataSource = Me.CustomerDataSQLDataSetBindingSource
        '
        'CustDataTableAdapter1
        '
        Me.CustDataTableAdapter1.ClearBeforeFill = True
        '
        'CustomerReport
        '
        Me.CustomerReport.ReportDefinition = resources.GetString("CustomerReport.ReportDefinition")
        Me.CustomerReport.ReportName = "CustData Report"
        '
        'CheckReport
        '
        Me.CheckReport.ReportDefinition = resources.GetString("CheckReport.ReportDefinition")
        Me.CheckReport.ReportName = "CheckMaintanance Report"
        '
        'C1SizerLight1
        '
        Me.C1SizerLight1.SetAutoResize(Me, True)
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1202, 771)
        Me.Controls.Add(Me.C1DockingTab1)
        Me.Controls.Add(Me.C1StatusBar1)
        Me.Controls.Add(Me.C1Ribbon1)
        Me.KeyPreview = True
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ObviVik"
        Me.VisualStyleHolder = C1.Win.C1Ribbon.VisualStyle.Custom
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab1.ResumeLayout(False)
        Me.C1DockingTabPage1.ResumeLayout(False)
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer1.ResumeLayout(False)
        Me.C1Sizer1.PerformLayout()
        CType(Me.Picthumbsup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsAmountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSQLDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSQLDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOutput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxGrFingerXCtrl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage2.ResumeLayout(False)
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer2.ResumeLayout(False)
        CType(Me.C1TrueDBGridCustomer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustDataBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSQLDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage3.ResumeLayout(False)
        CType(Me.C1Sizer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer3.ResumeLayout(False)
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckMaintananceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage4.ResumeLayout(False)
        CType(Me.C1Sizer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer4.ResumeLayout(False)
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1PrintPreviewControl1.ResumeLayout(False)
        Me.C1PrintPreviewControl1.PerformLayout()
        CType(Me.C1PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage5.ResumeLayout(False)
        CType(Me.C1Sizer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer5.ResumeLayout(False)
        Me.C1Sizer5.PerformLayout()
        CType(Me.C1PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage6.ResumeLayout(False)
        Me.C1DockingTabPage7.ResumeLayout(False)
        Me.C1DockingTabPage7.PerformLayout()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage8.ResumeLayout(False)
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckCasherBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage9.ResumeLayout(False)
        CType(Me.C1InputPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransmitterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage10.ResumeLayout(False)
        CType(Me.C1PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage11.ResumeLayout(False)
        CType(Me.C1PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage12.ResumeLayout(False)
        CType(Me.C1PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage13.ResumeLayout(False)
        Me.C1DockingTabPage13.PerformLayout()
        CType(Me.C1PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1StatusBar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTabPage14.ResumeLayout(False)
        Me.C1DockingTabPage14.PerformLayout()
        CType(Me.C1PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1StatusBar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationInfoBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Sizer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1Sizer7.ResumeLayout(False)
        CType(Me.C1PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckMaintananceBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
