<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCalc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalc))
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCSW = New System.Windows.Forms.TextBox
        Me.txtAR = New System.Windows.Forms.TextBox
        Me.txtWD = New System.Windows.Forms.TextBox
        Me.btnCalc = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtInches = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tTireSize = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.tNewGearRatio = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtNTS = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtOGR = New System.Windows.Forms.TextBox
        Me.txtNGR = New System.Windows.Forms.TextBox
        Me.txtOTS = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnCalcNGR = New System.Windows.Forms.Button
        Me.tCrawlRatio = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtTR = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtTCR = New System.Windows.Forms.TextBox
        Me.txtOverallRatio = New System.Windows.Forms.TextBox
        Me.txtAxleRatio = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnOverallRatio = New System.Windows.Forms.Button
        Me.tHelp = New System.Windows.Forms.TabPage
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
        Me.Panel1 = New System.Windows.Forms.Panel
        Dim tResources As System.Windows.Forms.TabPage
        tResources = New System.Windows.Forms.TabPage
        tResources.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tTireSize.SuspendLayout()
        Me.tNewGearRatio.SuspendLayout()
        Me.tCrawlRatio.SuspendLayout()
        Me.tHelp.SuspendLayout()
        Me.SuspendLayout()
        '
        'tResources
        '
        tResources.Controls.Add(Me.WebBrowser3)
        tResources.Location = New System.Drawing.Point(4, 22)
        tResources.Name = "tResources"
        tResources.Padding = New System.Windows.Forms.Padding(3)
        tResources.Size = New System.Drawing.Size(505, 351)
        tResources.TabIndex = 4
        tResources.Text = "Resources"
        tResources.UseVisualStyleBackColor = True
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser3.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Size = New System.Drawing.Size(499, 345)
        Me.WebBrowser3.TabIndex = 1
        Me.WebBrowser3.Url = New System.Uri("http://obbetec.com/4x4calc-resources.html", System.UriKind.Absolute)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(384, 464)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(92, 13)
        Me.LinkLabel1.TabIndex = 0
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "obbeTec.com"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(80, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Cross Section Width"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(196, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Aspect Ratio"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(323, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Wheel Diameter"
        '
        'txtCSW
        '
        Me.txtCSW.Location = New System.Drawing.Point(83, 128)
        Me.txtCSW.Name = "txtCSW"
        Me.txtCSW.Size = New System.Drawing.Size(100, 20)
        Me.txtCSW.TabIndex = 5
        '
        'txtAR
        '
        Me.txtAR.Location = New System.Drawing.Point(199, 128)
        Me.txtAR.Name = "txtAR"
        Me.txtAR.Size = New System.Drawing.Size(100, 20)
        Me.txtAR.TabIndex = 6
        '
        'txtWD
        '
        Me.txtWD.Location = New System.Drawing.Point(326, 128)
        Me.txtWD.Name = "txtWD"
        Me.txtWD.Size = New System.Drawing.Size(100, 20)
        Me.txtWD.TabIndex = 7
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(170, 171)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(181, 23)
        Me.btnCalc.TabIndex = 8
        Me.btnCalc.Text = "Calculate Height In Inches"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(196, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Inches"
        '
        'txtInches
        '
        Me.txtInches.BackColor = System.Drawing.SystemColors.Info
        Me.txtInches.Location = New System.Drawing.Point(241, 213)
        Me.txtInches.Name = "txtInches"
        Me.txtInches.Size = New System.Drawing.Size(100, 20)
        Me.txtInches.TabIndex = 18
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tTireSize)
        Me.TabControl1.Controls.Add(Me.tNewGearRatio)
        Me.TabControl1.Controls.Add(Me.tCrawlRatio)
        Me.TabControl1.Controls.Add(Me.tHelp)
        Me.TabControl1.Controls.Add(tResources)
        Me.TabControl1.Location = New System.Drawing.Point(-3, 84)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(513, 377)
        Me.TabControl1.TabIndex = 23
        '
        'tTireSize
        '
        Me.tTireSize.Controls.Add(Me.Label4)
        Me.tTireSize.Controls.Add(Me.txtCSW)
        Me.tTireSize.Controls.Add(Me.Label1)
        Me.tTireSize.Controls.Add(Me.Label2)
        Me.tTireSize.Controls.Add(Me.Label3)
        Me.tTireSize.Controls.Add(Me.txtAR)
        Me.tTireSize.Controls.Add(Me.txtInches)
        Me.tTireSize.Controls.Add(Me.txtWD)
        Me.tTireSize.Controls.Add(Me.Label5)
        Me.tTireSize.Controls.Add(Me.btnCalc)
        Me.tTireSize.Location = New System.Drawing.Point(4, 22)
        Me.tTireSize.Name = "tTireSize"
        Me.tTireSize.Padding = New System.Windows.Forms.Padding(3)
        Me.tTireSize.Size = New System.Drawing.Size(505, 351)
        Me.tTireSize.TabIndex = 0
        Me.tTireSize.Text = "Tire Size"
        Me.tTireSize.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(305, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "R"
        '
        'tNewGearRatio
        '
        Me.tNewGearRatio.Controls.Add(Me.Label11)
        Me.tNewGearRatio.Controls.Add(Me.Label6)
        Me.tNewGearRatio.Controls.Add(Me.txtNTS)
        Me.tNewGearRatio.Controls.Add(Me.Label7)
        Me.tNewGearRatio.Controls.Add(Me.Label8)
        Me.tNewGearRatio.Controls.Add(Me.Label9)
        Me.tNewGearRatio.Controls.Add(Me.txtOGR)
        Me.tNewGearRatio.Controls.Add(Me.txtNGR)
        Me.tNewGearRatio.Controls.Add(Me.txtOTS)
        Me.tNewGearRatio.Controls.Add(Me.Label10)
        Me.tNewGearRatio.Controls.Add(Me.btnCalcNGR)
        Me.tNewGearRatio.Location = New System.Drawing.Point(4, 22)
        Me.tNewGearRatio.Name = "tNewGearRatio"
        Me.tNewGearRatio.Size = New System.Drawing.Size(505, 351)
        Me.tNewGearRatio.TabIndex = 3
        Me.tNewGearRatio.Text = "New Gear Ratio"
        Me.tNewGearRatio.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(187, 132)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 13)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "X"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(316, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "/"
        '
        'txtNTS
        '
        Me.txtNTS.Location = New System.Drawing.Point(81, 129)
        Me.txtNTS.Name = "txtNTS"
        Me.txtNTS.Size = New System.Drawing.Size(100, 20)
        Me.txtNTS.TabIndex = 27
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(78, 106)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "New Tire Size (inch)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(205, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Old Gear Ratio"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(334, 106)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Old Tire Size (inch)"
        '
        'txtOGR
        '
        Me.txtOGR.Location = New System.Drawing.Point(208, 129)
        Me.txtOGR.Name = "txtOGR"
        Me.txtOGR.Size = New System.Drawing.Size(100, 20)
        Me.txtOGR.TabIndex = 28
        '
        'txtNGR
        '
        Me.txtNGR.BackColor = System.Drawing.SystemColors.Info
        Me.txtNGR.Location = New System.Drawing.Point(208, 233)
        Me.txtNGR.Name = "txtNGR"
        Me.txtNGR.Size = New System.Drawing.Size(100, 20)
        Me.txtNGR.TabIndex = 32
        '
        'txtOTS
        '
        Me.txtOTS.Location = New System.Drawing.Point(337, 129)
        Me.txtOTS.Name = "txtOTS"
        Me.txtOTS.Size = New System.Drawing.Size(100, 20)
        Me.txtOTS.TabIndex = 29
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(205, 217)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "New Gear Ratio"
        '
        'btnCalcNGR
        '
        Me.btnCalcNGR.Location = New System.Drawing.Point(158, 171)
        Me.btnCalcNGR.Name = "btnCalcNGR"
        Me.btnCalcNGR.Size = New System.Drawing.Size(181, 23)
        Me.btnCalcNGR.TabIndex = 30
        Me.btnCalcNGR.Text = "Calculate New Gear Ratio"
        Me.btnCalcNGR.UseVisualStyleBackColor = True
        '
        'tCrawlRatio
        '
        Me.tCrawlRatio.Controls.Add(Me.Label12)
        Me.tCrawlRatio.Controls.Add(Me.Label13)
        Me.tCrawlRatio.Controls.Add(Me.txtTR)
        Me.tCrawlRatio.Controls.Add(Me.Label14)
        Me.tCrawlRatio.Controls.Add(Me.Label15)
        Me.tCrawlRatio.Controls.Add(Me.Label16)
        Me.tCrawlRatio.Controls.Add(Me.txtTCR)
        Me.tCrawlRatio.Controls.Add(Me.txtOverallRatio)
        Me.tCrawlRatio.Controls.Add(Me.txtAxleRatio)
        Me.tCrawlRatio.Controls.Add(Me.Label17)
        Me.tCrawlRatio.Controls.Add(Me.btnOverallRatio)
        Me.tCrawlRatio.Location = New System.Drawing.Point(4, 22)
        Me.tCrawlRatio.Name = "tCrawlRatio"
        Me.tCrawlRatio.Padding = New System.Windows.Forms.Padding(3)
        Me.tCrawlRatio.Size = New System.Drawing.Size(505, 351)
        Me.tCrawlRatio.TabIndex = 5
        Me.tCrawlRatio.Text = "Crawl Ratio"
        Me.tCrawlRatio.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(184, 132)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "X"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(313, 132)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 13)
        Me.Label13.TabIndex = 44
        Me.Label13.Text = "X"
        '
        'txtTR
        '
        Me.txtTR.Location = New System.Drawing.Point(78, 129)
        Me.txtTR.Name = "txtTR"
        Me.txtTR.Size = New System.Drawing.Size(100, 20)
        Me.txtTR.TabIndex = 38
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(75, 106)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "Transmission Ratio"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(202, 106)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 13)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Transfer Case Ratio"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(331, 106)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Axle Ratio"
        '
        'txtTCR
        '
        Me.txtTCR.Location = New System.Drawing.Point(205, 129)
        Me.txtTCR.Name = "txtTCR"
        Me.txtTCR.Size = New System.Drawing.Size(100, 20)
        Me.txtTCR.TabIndex = 39
        '
        'txtOverallRatio
        '
        Me.txtOverallRatio.BackColor = System.Drawing.SystemColors.Info
        Me.txtOverallRatio.Location = New System.Drawing.Point(205, 233)
        Me.txtOverallRatio.Name = "txtOverallRatio"
        Me.txtOverallRatio.Size = New System.Drawing.Size(100, 20)
        Me.txtOverallRatio.TabIndex = 43
        '
        'txtAxleRatio
        '
        Me.txtAxleRatio.Location = New System.Drawing.Point(334, 129)
        Me.txtAxleRatio.Name = "txtAxleRatio"
        Me.txtAxleRatio.Size = New System.Drawing.Size(100, 20)
        Me.txtAxleRatio.TabIndex = 40
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(202, 217)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(68, 13)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Overall Ratio"
        '
        'btnOverallRatio
        '
        Me.btnOverallRatio.Location = New System.Drawing.Point(155, 171)
        Me.btnOverallRatio.Name = "btnOverallRatio"
        Me.btnOverallRatio.Size = New System.Drawing.Size(181, 23)
        Me.btnOverallRatio.TabIndex = 41
        Me.btnOverallRatio.Text = "Calculate Overall Ratio"
        Me.btnOverallRatio.UseVisualStyleBackColor = True
        '
        'tHelp
        '
        Me.tHelp.Controls.Add(Me.WebBrowser1)
        Me.tHelp.Location = New System.Drawing.Point(4, 22)
        Me.tHelp.Name = "tHelp"
        Me.tHelp.Padding = New System.Windows.Forms.Padding(3)
        Me.tHelp.Size = New System.Drawing.Size(505, 351)
        Me.tHelp.TabIndex = 1
        Me.tHelp.Text = "Help"
        Me.tHelp.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(499, 345)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://obbetec.com/4x4calc-help.html", System.UriKind.Absolute)
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(499, 345)
        Me.WebBrowser2.TabIndex = 1
        Me.WebBrowser2.Url = New System.Uri("http://obbetec.com/4x4calc-resources.html", System.UriKind.Absolute)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Location = New System.Drawing.Point(1, -2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(505, 120)
        Me.Panel1.TabIndex = 24
        '
        'frmCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 484)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCalc"
        Me.Text = "obbeTec.com - 4x4 Calculator"
        tResources.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tTireSize.ResumeLayout(False)
        Me.tTireSize.PerformLayout()
        Me.tNewGearRatio.ResumeLayout(False)
        Me.tNewGearRatio.PerformLayout()
        Me.tCrawlRatio.ResumeLayout(False)
        Me.tCrawlRatio.PerformLayout()
        Me.tHelp.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCSW As System.Windows.Forms.TextBox
    Friend WithEvents txtAR As System.Windows.Forms.TextBox
    Friend WithEvents txtWD As System.Windows.Forms.TextBox
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtInches As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tTireSize As System.Windows.Forms.TabPage
    Friend WithEvents tHelp As System.Windows.Forms.TabPage
    Friend WithEvents Resources As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tNewGearRatio As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNTS As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtOGR As System.Windows.Forms.TextBox
    Friend WithEvents txtNGR As System.Windows.Forms.TextBox
    Friend WithEvents txtOTS As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnCalcNGR As System.Windows.Forms.Button
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents tCrawlRatio As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTR As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtTCR As System.Windows.Forms.TextBox
    Friend WithEvents txtOverallRatio As System.Windows.Forms.TextBox
    Friend WithEvents txtAxleRatio As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnOverallRatio As System.Windows.Forms.Button

End Class
