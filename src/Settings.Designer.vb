Partial Class Settings
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PanSet = New System.Windows.Forms.Panel()
        Me.E3 = New System.Windows.Forms.Panel()
        Me.E2 = New System.Windows.Forms.Panel()
        Me.E1 = New System.Windows.Forms.Panel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.PanAbout = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PanHistory = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LoadingHistory = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.VerlaufLoader = New System.ComponentModel.BackgroundWorker()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanSet.SuspendLayout()
        Me.E3.SuspendLayout()
        Me.E2.SuspendLayout()
        Me.E1.SuspendLayout()
        Me.PanAbout.SuspendLayout()
        Me.PanHistory.SuspendLayout()
        Me.LoadingHistory.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(600, 40)
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 12)
        Me.Label1.Text = "Einstellungen"
        Me.Label1.Name = "Label1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DodgerBlue
        Me.PictureBox1.Location = New System.Drawing.Point(56, 0)
        Me.PictureBox1.Size = New System.Drawing.Size(40, 4)
        Me.PictureBox1.Name = "PictureBox1"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Location = New System.Drawing.Point(310, 4)
        Me.Panel2.Size = New System.Drawing.Size(60, 34)
        Me.Panel2.Name = "Panel2"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(14, 1)
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.Name = "PictureBox2"
        '
        'PanSet
        '
        Me.PanSet.Controls.Add(Me.E3)
        Me.PanSet.Controls.Add(Me.E2)
        Me.PanSet.Controls.Add(Me.E1)
        Me.PanSet.AutoScroll = True
        Me.PanSet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanSet.Visible = False
        Me.PanSet.Name = "PanSet"
        '
        'E3
        '
        Me.E3.Controls.Add(Me.PictureBox23)
        Me.E3.Controls.Add(Me.Label49)
        Me.E3.Controls.Add(Me.PictureBox30)
        Me.E3.Controls.Add(Me.Label59)
        Me.E3.Controls.Add(Me.PictureBox35)
        Me.E3.Controls.Add(Me.Label29)
        Me.E3.Controls.Add(Me.PictureBox37)
        Me.E3.Controls.Add(Me.Label70)
        Me.E3.Controls.Add(Me.PictureBox38)
        Me.E3.Controls.Add(Me.Label72)
        Me.E3.Controls.Add(Me.PictureBox39)
        Me.E3.Controls.Add(Me.Label74)
        Me.E3.Controls.Add(Me.Label63)
        Me.E3.Controls.Add(Me.Button24)
        Me.E3.Controls.Add(Me.Label64)
        Me.E3.Controls.Add(Me.Button27)
        Me.E3.Controls.Add(Me.Label65)
        Me.E3.Controls.Add(Me.Button17)
        Me.E3.Controls.Add(Me.Label32)
        Me.E3.Controls.Add(Me.Button21)
        Me.E3.Controls.Add(Me.Button22)
        Me.E3.Controls.Add(Me.Label33)
        Me.E3.Controls.Add(Me.Button23)
        Me.E3.Controls.Add(Me.Button28)
        Me.E3.Dock = System.Windows.Forms.DockStyle.Top
        Me.E3.Size = New System.Drawing.Size(583, 310)
        Me.E3.Name = "E3"
        '
        'E2
        '
        Me.E2.Controls.Add(Me.Label50)
        Me.E2.Controls.Add(Me.ComboBox1)
        Me.E2.Controls.Add(Me.Button25)
        Me.E2.Controls.Add(Me.Label52)
        Me.E2.Controls.Add(Me.ComboBox2)
        Me.E2.Controls.Add(Me.Button26)
        Me.E2.Controls.Add(Me.PictureBox15)
        Me.E2.Controls.Add(Me.Label37)
        Me.E2.Controls.Add(Me.Label30)
        Me.E2.Controls.Add(Me.Label45)
        Me.E2.Controls.Add(Me.Button18)
        Me.E2.Controls.Add(Me.Button19)
        Me.E2.Controls.Add(Me.Label36)
        Me.E2.Controls.Add(Me.Label38)
        Me.E2.Controls.Add(Me.Button20)
        Me.E2.Dock = System.Windows.Forms.DockStyle.Top
        Me.E2.Size = New System.Drawing.Size(583, 160)
        Me.E2.Name = "E2"
        '
        'E1
        '
        Me.E1.Controls.Add(Me.Label76)
        Me.E1.Controls.Add(Me.ComboBox3)
        Me.E1.Controls.Add(Me.Button29)
        Me.E1.Controls.Add(Me.PictureBox40)
        Me.E1.Controls.Add(Me.PictureBox19)
        Me.E1.Controls.Add(Me.Label41)
        Me.E1.Dock = System.Windows.Forms.DockStyle.Top
        Me.E1.Size = New System.Drawing.Size(583, 80)
        Me.E1.Name = "E1"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(10, 14)
        Me.Label76.Text = "Benutzerbild:"
        Me.Label76.Name = "Label76"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Items.AddRange(New Object() {"Grün", "Blau", "Pink", "Orange", "Grau"})
        Me.ComboBox3.Location = New System.Drawing.Point(170, 11)
        Me.ComboBox3.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox3.Name = "ComboBox3"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(330, 10)
        Me.Button29.Size = New System.Drawing.Size(100, 23)
        Me.Button29.Text = "Übernehmen"
        Me.Button29.Name = "Button29"
        '
        'PictureBox40
        '
        Me.PictureBox40.Location = New System.Drawing.Point(440, 6)
        Me.PictureBox40.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox40.Name = "PictureBox40"
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(10, 45)
        Me.PictureBox19.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.Name = "PictureBox19"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(60, 48)
        Me.Label41.Text = "Töne"
        Me.Label41.Name = "Label41"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 14)
        Me.Label50.Text = "Suchmaschine:"
        Me.Label50.Name = "Label50"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Google", "Yahoo", "Bing", "Wikipedia", "DuckDuckGo", "YouTube", "Amazon"})
        Me.ComboBox1.Location = New System.Drawing.Point(170, 11)
        Me.ComboBox1.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(330, 10)
        Me.Button25.Size = New System.Drawing.Size(100, 23)
        Me.Button25.Text = "Übernehmen"
        Me.Button25.Name = "Button25"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(10, 44)
        Me.Label52.Text = "Sprache:"
        Me.Label52.Name = "Label52"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"Deutsch", "English"})
        Me.ComboBox2.Location = New System.Drawing.Point(170, 41)
        Me.ComboBox2.Size = New System.Drawing.Size(150, 21)
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(330, 40)
        Me.Button26.Size = New System.Drawing.Size(100, 23)
        Me.Button26.Text = "Übernehmen"
        Me.Button26.Name = "Button26"
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(10, 72)
        Me.PictureBox15.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox15.Name = "PictureBox15"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(60, 75)
        Me.Label37.Text = "Suchen in der Adressleiste"
        Me.Label37.Name = "Label37"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 104)
        Me.Label30.Text = "Startseite:"
        Me.Label30.Name = "Label30"
        '
        'Label45
        '
        Me.Label45.AutoEllipsis = True
        Me.Label45.Location = New System.Drawing.Point(100, 104)
        Me.Label45.Size = New System.Drawing.Size(120, 15)
        Me.Label45.Name = "Label45"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(220, 100)
        Me.Button18.Size = New System.Drawing.Size(100, 23)
        Me.Button18.Text = "Aktuelle Seite"
        Me.Button18.Name = "Button18"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(330, 100)
        Me.Button19.Size = New System.Drawing.Size(100, 23)
        Me.Button19.Text = "Schnellzugriffe"
        Me.Button19.Name = "Button19"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(10, 134)
        Me.Label36.Text = "Benutzername:"
        Me.Label36.Name = "Label36"
        '
        'Label38
        '
        Me.Label38.AutoEllipsis = True
        Me.Label38.Location = New System.Drawing.Point(100, 134)
        Me.Label38.Size = New System.Drawing.Size(120, 15)
        Me.Label38.Name = "Label38"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(330, 130)
        Me.Button20.Size = New System.Drawing.Size(100, 23)
        Me.Button20.Text = "Ändern"
        Me.Button20.Name = "Button20"
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(10, 10)
        Me.PictureBox23.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox23.Name = "PictureBox23"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(60, 13)
        Me.Label49.Text = "Gefährliche Seiten sperren"
        Me.Label49.Name = "Label49"
        '
        'PictureBox30
        '
        Me.PictureBox30.Location = New System.Drawing.Point(10, 35)
        Me.PictureBox30.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.Name = "PictureBox30"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(60, 38)
        Me.Label59.Text = "Pop-ups blockieren"
        Me.Label59.Name = "Label59"
        '
        'PictureBox35
        '
        Me.PictureBox35.Location = New System.Drawing.Point(10, 60)
        Me.PictureBox35.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.Name = "PictureBox35"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(60, 63)
        Me.Label29.Text = "Standort freigeben"
        Me.Label29.Name = "Label29"
        '
        'PictureBox37
        '
        Me.PictureBox37.Location = New System.Drawing.Point(10, 85)
        Me.PictureBox37.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.Name = "PictureBox37"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(60, 88)
        Me.Label70.Text = "Cookies erlauben"
        Me.Label70.Name = "Label70"
        '
        'PictureBox38
        '
        Me.PictureBox38.Location = New System.Drawing.Point(10, 110)
        Me.PictureBox38.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.Name = "PictureBox38"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(60, 113)
        Me.Label72.Text = "JavaScript erlauben"
        Me.Label72.Name = "Label72"
        '
        'PictureBox39
        '
        Me.PictureBox39.Location = New System.Drawing.Point(10, 135)
        Me.PictureBox39.Size = New System.Drawing.Size(40, 20)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox39.Name = "PictureBox39"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(60, 138)
        Me.Label74.Text = "Plugins erlauben"
        Me.Label74.Name = "Label74"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 164)
        Me.Label63.Text = "Cache verwenden:"
        Me.Label63.Name = "Label63"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(330, 160)
        Me.Button24.Size = New System.Drawing.Size(100, 23)
        Me.Button24.Text = "An"
        Me.Button24.Name = "Button24"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(10, 194)
        Me.Label64.Text = "Bilder laden:"
        Me.Label64.Name = "Label64"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(330, 190)
        Me.Button27.Size = New System.Drawing.Size(100, 23)
        Me.Button27.Text = "An"
        Me.Button27.Name = "Button27"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(10, 224)
        Me.Label65.Text = "Letzte Seite beim Start:"
        Me.Label65.Name = "Label65"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(330, 220)
        Me.Button17.Size = New System.Drawing.Size(100, 23)
        Me.Button17.Text = "An"
        Me.Button17.Name = "Button17"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 254)
        Me.Label32.Text = "Passwort:"
        Me.Label32.Name = "Label32"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(220, 250)
        Me.Button21.Size = New System.Drawing.Size(100, 23)
        Me.Button21.Text = "Festlegen"
        Me.Button21.Name = "Button21"
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(330, 250)
        Me.Button22.Size = New System.Drawing.Size(100, 23)
        Me.Button22.Text = "Entfernen"
        Me.Button22.Name = "Button22"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(10, 284)
        Me.Label33.Text = "Verlauf:"
        Me.Label33.Name = "Label33"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(220, 280)
        Me.Button23.Size = New System.Drawing.Size(100, 23)
        Me.Button23.Text = "Löschen"
        Me.Button23.Name = "Button23"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(330, 280)
        Me.Button28.Size = New System.Drawing.Size(100, 23)
        Me.Button28.Text = "Anzeigen"
        Me.Button28.Name = "Button28"
        '
        'PanAbout
        '
        Me.PanAbout.Controls.Add(Me.PictureBox8)
        Me.PanAbout.Controls.Add(Me.Label9)
        Me.PanAbout.Controls.Add(Me.Label10)
        Me.PanAbout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanAbout.Visible = False
        Me.PanAbout.Name = "PanAbout"
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(20, 20)
        Me.PictureBox8.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox8.Name = "PictureBox8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 18.0!)
        Me.Label9.Location = New System.Drawing.Point(80, 20)
        Me.Label9.Text = "elnevio"
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(84, 60)
        Me.Label10.Name = "Label10"
        '
        'PanHistory
        '
        Me.PanHistory.Controls.Add(Me.Label8)
        Me.PanHistory.Controls.Add(Me.LoadingHistory)
        Me.PanHistory.Controls.Add(Me.ListBox1)
        Me.PanHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanHistory.Visible = False
        Me.PanHistory.Name = "PanHistory"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 10)
        Me.Label8.Text = "Verlauf"
        Me.Label8.Name = "Label8"
        '
        'LoadingHistory
        '
        Me.LoadingHistory.Controls.Add(Me.Label14)
        Me.LoadingHistory.Location = New System.Drawing.Point(10, 35)
        Me.LoadingHistory.Size = New System.Drawing.Size(560, 360)
        Me.LoadingHistory.Visible = False
        Me.LoadingHistory.Name = "LoadingHistory"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 10)
        Me.Label14.Text = "Lädt..."
        Me.Label14.Name = "Label14"
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.Location = New System.Drawing.Point(10, 35)
        Me.ListBox1.Size = New System.Drawing.Size(560, 360)
        Me.ListBox1.Name = "ListBox1"
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 450)
        Me.Controls.Add(Me.PanHistory)
        Me.Controls.Add(Me.PanAbout)
        Me.Controls.Add(Me.PanSet)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Settings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellungen"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.PanSet.ResumeLayout(False)
        Me.PanSet.PerformLayout()
        Me.E3.ResumeLayout(False)
        Me.E3.PerformLayout()
        Me.E2.ResumeLayout(False)
        Me.E2.PerformLayout()
        Me.E1.ResumeLayout(False)
        Me.E1.PerformLayout()
        Me.PanAbout.ResumeLayout(False)
        Me.PanAbout.PerformLayout()
        Me.PanHistory.ResumeLayout(False)
        Me.PanHistory.PerformLayout()
        Me.LoadingHistory.ResumeLayout(False)
        Me.LoadingHistory.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents E3 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents E2 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents E1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
End Class
