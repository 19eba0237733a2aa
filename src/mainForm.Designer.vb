<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtIPFind = New System.Windows.Forms.TextBox()
        Me.btnIPFind = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnDNSFind = New System.Windows.Forms.Button()
        Me.txtDNSFind = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblDNSResult = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblCountry = New System.Windows.Forms.Label()
        Me.lblRegion = New System.Windows.Forms.Label()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.lblCapital = New System.Windows.Forms.Label()
        Me.lblNat = New System.Windows.Forms.Label()
        Me.lblZone = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblProxy = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblLat = New System.Windows.Forms.Label()
        Me.lblLon = New System.Windows.Forms.Label()
        Me.InfoCollector = New System.Windows.Forms.Timer(Me.components)
        Me.webBrowserHidden = New System.Windows.Forms.WebBrowser()
        Me.lblIP = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.Location = New System.Drawing.Point(14, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "IP Locator"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label2.Location = New System.Drawing.Point(14, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Enter the IP: "
        '
        'txtIPFind
        '
        Me.txtIPFind.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIPFind.Location = New System.Drawing.Point(148, 65)
        Me.txtIPFind.MaxLength = 15
        Me.txtIPFind.Name = "txtIPFind"
        Me.txtIPFind.Size = New System.Drawing.Size(213, 30)
        Me.txtIPFind.TabIndex = 2
        '
        'btnIPFind
        '
        Me.btnIPFind.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIPFind.Location = New System.Drawing.Point(367, 64)
        Me.btnIPFind.Name = "btnIPFind"
        Me.btnIPFind.Size = New System.Drawing.Size(85, 31)
        Me.btnIPFind.TabIndex = 3
        Me.btnIPFind.Text = "Search"
        Me.btnIPFind.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label3.Location = New System.Drawing.Point(504, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(185, 32)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "DNS Resolver"
        '
        'btnDNSFind
        '
        Me.btnDNSFind.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDNSFind.Location = New System.Drawing.Point(857, 63)
        Me.btnDNSFind.Name = "btnDNSFind"
        Me.btnDNSFind.Size = New System.Drawing.Size(85, 31)
        Me.btnDNSFind.TabIndex = 7
        Me.btnDNSFind.Text = "Search"
        Me.btnDNSFind.UseVisualStyleBackColor = True
        '
        'txtDNSFind
        '
        Me.txtDNSFind.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDNSFind.Location = New System.Drawing.Point(638, 64)
        Me.txtDNSFind.MaxLength = 55
        Me.txtDNSFind.Name = "txtDNSFind"
        Me.txtDNSFind.Size = New System.Drawing.Size(213, 30)
        Me.txtDNSFind.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label4.Location = New System.Drawing.Point(504, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 23)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Enter the Site: "
        '
        'lblDNSResult
        '
        Me.lblDNSResult.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDNSResult.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblDNSResult.Location = New System.Drawing.Point(638, 109)
        Me.lblDNSResult.Name = "lblDNSResult"
        Me.lblDNSResult.Size = New System.Drawing.Size(213, 23)
        Me.lblDNSResult.TabIndex = 8
        Me.lblDNSResult.Text = " "
        Me.lblDNSResult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label5.Location = New System.Drawing.Point(16, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 15)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Country:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label6.Location = New System.Drawing.Point(16, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Region:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Location = New System.Drawing.Point(16, 189)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 15)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "City:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Location = New System.Drawing.Point(16, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 15)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Capital City:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label9.Location = New System.Drawing.Point(16, 241)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 15)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Nationality:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label10.Location = New System.Drawing.Point(16, 269)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 15)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Time Zone:"
        '
        'lblCountry
        '
        Me.lblCountry.AutoSize = True
        Me.lblCountry.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountry.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblCountry.Location = New System.Drawing.Point(145, 140)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(12, 15)
        Me.lblCountry.TabIndex = 15
        Me.lblCountry.Text = " "
        '
        'lblRegion
        '
        Me.lblRegion.AutoSize = True
        Me.lblRegion.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegion.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblRegion.Location = New System.Drawing.Point(145, 165)
        Me.lblRegion.Name = "lblRegion"
        Me.lblRegion.Size = New System.Drawing.Size(12, 15)
        Me.lblRegion.TabIndex = 16
        Me.lblRegion.Text = " "
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCity.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblCity.Location = New System.Drawing.Point(145, 189)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(12, 15)
        Me.lblCity.TabIndex = 17
        Me.lblCity.Text = " "
        '
        'lblCapital
        '
        Me.lblCapital.AutoSize = True
        Me.lblCapital.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapital.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblCapital.Location = New System.Drawing.Point(145, 215)
        Me.lblCapital.Name = "lblCapital"
        Me.lblCapital.Size = New System.Drawing.Size(12, 15)
        Me.lblCapital.TabIndex = 18
        Me.lblCapital.Text = " "
        '
        'lblNat
        '
        Me.lblNat.AutoSize = True
        Me.lblNat.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNat.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblNat.Location = New System.Drawing.Point(145, 241)
        Me.lblNat.Name = "lblNat"
        Me.lblNat.Size = New System.Drawing.Size(12, 15)
        Me.lblNat.TabIndex = 19
        Me.lblNat.Text = " "
        '
        'lblZone
        '
        Me.lblZone.AutoSize = True
        Me.lblZone.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZone.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblZone.Location = New System.Drawing.Point(145, 269)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(12, 15)
        Me.lblZone.TabIndex = 20
        Me.lblZone.Text = " "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label17.Location = New System.Drawing.Point(15, 296)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 15)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "Proxy?:"
        '
        'lblProxy
        '
        Me.lblProxy.AutoSize = True
        Me.lblProxy.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblProxy.Location = New System.Drawing.Point(145, 296)
        Me.lblProxy.Name = "lblProxy"
        Me.lblProxy.Size = New System.Drawing.Size(12, 15)
        Me.lblProxy.TabIndex = 22
        Me.lblProxy.Text = " "
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label19.Location = New System.Drawing.Point(16, 322)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 15)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "Lat / Lon:"
        '
        'lblLat
        '
        Me.lblLat.AutoSize = True
        Me.lblLat.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLat.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblLat.Location = New System.Drawing.Point(145, 322)
        Me.lblLat.Name = "lblLat"
        Me.lblLat.Size = New System.Drawing.Size(12, 15)
        Me.lblLat.TabIndex = 24
        Me.lblLat.Text = " "
        '
        'lblLon
        '
        Me.lblLon.AutoSize = True
        Me.lblLon.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLon.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblLon.Location = New System.Drawing.Point(207, 322)
        Me.lblLon.Name = "lblLon"
        Me.lblLon.Size = New System.Drawing.Size(12, 15)
        Me.lblLon.TabIndex = 25
        Me.lblLon.Text = " "
        '
        'InfoCollector
        '
        Me.InfoCollector.Interval = 1000
        '
        'webBrowserHidden
        '
        Me.webBrowserHidden.Location = New System.Drawing.Point(2, 365)
        Me.webBrowserHidden.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webBrowserHidden.Name = "webBrowserHidden"
        Me.webBrowserHidden.Size = New System.Drawing.Size(250, 250)
        Me.webBrowserHidden.TabIndex = 26
        Me.webBrowserHidden.Visible = False
        '
        'lblIP
        '
        Me.lblIP.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIP.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.lblIP.Location = New System.Drawing.Point(148, 101)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(213, 23)
        Me.lblIP.TabIndex = 27
        Me.lblIP.Text = " "
        Me.lblIP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(957, 9)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 31)
        Me.btnExit.TabIndex = 28
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAbout
        '
        Me.btnAbout.Font = New System.Drawing.Font("Helvetica CE 35 Thin", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbout.Location = New System.Drawing.Point(866, 9)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(85, 31)
        Me.btnAbout.TabIndex = 29
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'mainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(41, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1054, 358)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblIP)
        Me.Controls.Add(Me.webBrowserHidden)
        Me.Controls.Add(Me.lblLon)
        Me.Controls.Add(Me.lblLat)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblProxy)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblZone)
        Me.Controls.Add(Me.lblNat)
        Me.Controls.Add(Me.lblCapital)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.lblRegion)
        Me.Controls.Add(Me.lblCountry)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblDNSResult)
        Me.Controls.Add(Me.btnDNSFind)
        Me.Controls.Add(Me.txtDNSFind)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnIPFind)
        Me.Controls.Add(Me.txtIPFind)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IP Finder"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtIPFind As System.Windows.Forms.TextBox
    Friend WithEvents btnIPFind As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnDNSFind As System.Windows.Forms.Button
    Friend WithEvents txtDNSFind As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblDNSResult As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents lblRegion As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblCapital As System.Windows.Forms.Label
    Friend WithEvents lblNat As System.Windows.Forms.Label
    Friend WithEvents lblZone As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblProxy As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblLat As System.Windows.Forms.Label
    Friend WithEvents lblLon As System.Windows.Forms.Label
    Friend WithEvents InfoCollector As System.Windows.Forms.Timer
    Friend WithEvents webBrowserHidden As System.Windows.Forms.WebBrowser
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnAbout As System.Windows.Forms.Button

End Class
