<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMyCompany
    Inherits fBase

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
        Me.components = New System.ComponentModel.Container()
        Dim User_professionLabel As System.Windows.Forms.Label
        Dim User_companyLabel As System.Windows.Forms.Label
        Dim User_address_line1Label As System.Windows.Forms.Label
        Dim User_address_zipcodeLabel As System.Windows.Forms.Label
        Dim User_address_state_provinceLabel As System.Windows.Forms.Label
        Dim User_address_cityLabel As System.Windows.Forms.Label
        Dim User_phonesLabel As System.Windows.Forms.Label
        Dim User_faxLabel As System.Windows.Forms.Label
        Dim User_websiteLabel As System.Windows.Forms.Label
        Dim User_emailLabel As System.Windows.Forms.Label
        Me.DsReports = New stt.dsReports()
        Me.App_configBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.App_configTableAdapter = New stt.dsReportsTableAdapters.app_configTableAdapter()
        Me.PictureBoxLogo = New System.Windows.Forms.PictureBox()
        Me.ButtonChangeLogo = New System.Windows.Forms.Button()
        Me.OpenFileDialogGetNewImage = New System.Windows.Forms.OpenFileDialog()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBoxEmail = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        User_professionLabel = New System.Windows.Forms.Label()
        User_companyLabel = New System.Windows.Forms.Label()
        User_address_line1Label = New System.Windows.Forms.Label()
        User_address_zipcodeLabel = New System.Windows.Forms.Label()
        User_address_state_provinceLabel = New System.Windows.Forms.Label()
        User_address_cityLabel = New System.Windows.Forms.Label()
        User_phonesLabel = New System.Windows.Forms.Label()
        User_faxLabel = New System.Windows.Forms.Label()
        User_websiteLabel = New System.Windows.Forms.Label()
        User_emailLabel = New System.Windows.Forms.Label()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.App_configBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'User_professionLabel
        '
        User_professionLabel.AutoSize = True
        User_professionLabel.Location = New System.Drawing.Point(57, 71)
        User_professionLabel.Name = "User_professionLabel"
        User_professionLabel.Size = New System.Drawing.Size(76, 13)
        User_professionLabel.TabIndex = 16
        User_professionLabel.Text = "My Profession:"
        '
        'User_companyLabel
        '
        User_companyLabel.AutoSize = True
        User_companyLabel.Location = New System.Drawing.Point(55, 102)
        User_companyLabel.Name = "User_companyLabel"
        User_companyLabel.Size = New System.Drawing.Size(85, 13)
        User_companyLabel.TabIndex = 14
        User_companyLabel.Text = "Company Name:"
        '
        'User_address_line1Label
        '
        User_address_line1Label.AutoSize = True
        User_address_line1Label.Location = New System.Drawing.Point(55, 128)
        User_address_line1Label.Name = "User_address_line1Label"
        User_address_line1Label.Size = New System.Drawing.Size(79, 13)
        User_address_line1Label.TabIndex = 20
        User_address_line1Label.Text = "Street Address:"
        '
        'User_address_zipcodeLabel
        '
        User_address_zipcodeLabel.AutoSize = True
        User_address_zipcodeLabel.Location = New System.Drawing.Point(55, 206)
        User_address_zipcodeLabel.Name = "User_address_zipcodeLabel"
        User_address_zipcodeLabel.Size = New System.Drawing.Size(49, 13)
        User_address_zipcodeLabel.TabIndex = 24
        User_address_zipcodeLabel.Text = "Zipcode:"
        '
        'User_address_state_provinceLabel
        '
        User_address_state_provinceLabel.AutoSize = True
        User_address_state_provinceLabel.Location = New System.Drawing.Point(55, 180)
        User_address_state_provinceLabel.Name = "User_address_state_provinceLabel"
        User_address_state_provinceLabel.Size = New System.Drawing.Size(82, 13)
        User_address_state_provinceLabel.TabIndex = 26
        User_address_state_provinceLabel.Text = "State/Province:"
        '
        'User_address_cityLabel
        '
        User_address_cityLabel.AutoSize = True
        User_address_cityLabel.Location = New System.Drawing.Point(57, 154)
        User_address_cityLabel.Name = "User_address_cityLabel"
        User_address_cityLabel.Size = New System.Drawing.Size(27, 13)
        User_address_cityLabel.TabIndex = 32
        User_address_cityLabel.Text = "City:"
        '
        'User_phonesLabel
        '
        User_phonesLabel.AutoSize = True
        User_phonesLabel.Location = New System.Drawing.Point(55, 234)
        User_phonesLabel.Name = "User_phonesLabel"
        User_phonesLabel.Size = New System.Drawing.Size(46, 13)
        User_phonesLabel.TabIndex = 34
        User_phonesLabel.Text = "Phones:"
        '
        'User_faxLabel
        '
        User_faxLabel.AutoSize = True
        User_faxLabel.Location = New System.Drawing.Point(57, 260)
        User_faxLabel.Name = "User_faxLabel"
        User_faxLabel.Size = New System.Drawing.Size(27, 13)
        User_faxLabel.TabIndex = 36
        User_faxLabel.Text = "Fax:"
        '
        'User_websiteLabel
        '
        User_websiteLabel.AutoSize = True
        User_websiteLabel.Location = New System.Drawing.Point(55, 286)
        User_websiteLabel.Name = "User_websiteLabel"
        User_websiteLabel.Size = New System.Drawing.Size(49, 13)
        User_websiteLabel.TabIndex = 38
        User_websiteLabel.Text = "Website:"
        '
        'User_emailLabel
        '
        User_emailLabel.AutoSize = True
        User_emailLabel.Location = New System.Drawing.Point(57, 312)
        User_emailLabel.Name = "User_emailLabel"
        User_emailLabel.Size = New System.Drawing.Size(35, 13)
        User_emailLabel.TabIndex = 40
        User_emailLabel.Text = "Email:"
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'App_configBindingSource
        '
        Me.App_configBindingSource.DataMember = "app_config"
        Me.App_configBindingSource.DataSource = Me.DsReports
        '
        'App_configTableAdapter
        '
        Me.App_configTableAdapter.ClearBeforeFill = True
        '
        'PictureBoxLogo
        '
        Me.PictureBoxLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBoxLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxLogo.Location = New System.Drawing.Point(359, 99)
        Me.PictureBoxLogo.Name = "PictureBoxLogo"
        Me.PictureBoxLogo.Size = New System.Drawing.Size(150, 150)
        Me.PictureBoxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxLogo.TabIndex = 42
        Me.PictureBoxLogo.TabStop = False
        '
        'ButtonChangeLogo
        '
        Me.ButtonChangeLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonChangeLogo.Location = New System.Drawing.Point(359, 255)
        Me.ButtonChangeLogo.Name = "ButtonChangeLogo"
        Me.ButtonChangeLogo.Size = New System.Drawing.Size(150, 27)
        Me.ButtonChangeLogo.TabIndex = 43
        Me.ButtonChangeLogo.Text = "Change Your Logo"
        Me.ButtonChangeLogo.UseVisualStyleBackColor = True
        '
        'OpenFileDialogGetNewImage
        '
        Me.OpenFileDialogGetNewImage.Filter = "Image Files(*.BMP;*.JPG;*.PNG;*GIF)|*.BMP;*.JPG;*.PNG;*GIF;*.bmp;*.jpg;*.png;*gif"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_profession", True))
        Me.TextBox1.Location = New System.Drawing.Point(164, 68)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(148, 20)
        Me.TextBox1.TabIndex = 44
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_company", True))
        Me.TextBox2.Location = New System.Drawing.Point(164, 99)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(148, 20)
        Me.TextBox2.TabIndex = 45
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_address_line1", True))
        Me.TextBox3.Location = New System.Drawing.Point(164, 125)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(148, 20)
        Me.TextBox3.TabIndex = 46
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_address_city", True))
        Me.TextBox4.Location = New System.Drawing.Point(164, 151)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(148, 20)
        Me.TextBox4.TabIndex = 47
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_address_state_province", True))
        Me.TextBox5.Location = New System.Drawing.Point(164, 177)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(148, 20)
        Me.TextBox5.TabIndex = 48
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_address_zipcode", True))
        Me.TextBox6.Location = New System.Drawing.Point(164, 203)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(148, 20)
        Me.TextBox6.TabIndex = 49
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_phones", True))
        Me.TextBox8.Location = New System.Drawing.Point(164, 231)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(148, 20)
        Me.TextBox8.TabIndex = 51
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_fax", True))
        Me.TextBox9.Location = New System.Drawing.Point(164, 257)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(148, 20)
        Me.TextBox9.TabIndex = 52
        '
        'TextBoxEmail
        '
        Me.TextBoxEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_email", True))
        Me.TextBoxEmail.Location = New System.Drawing.Point(164, 309)
        Me.TextBoxEmail.Name = "TextBoxEmail"
        Me.TextBoxEmail.Size = New System.Drawing.Size(148, 20)
        Me.TextBoxEmail.TabIndex = 53
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.App_configBindingSource, "user_website", True))
        Me.TextBox11.Location = New System.Drawing.Point(164, 283)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(148, 20)
        Me.TextBox11.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(374, 13)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Type the information and select the logo you would like to see in your invoices"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ButtonSave)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(-1, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(549, 30)
        Me.Panel1.TabIndex = 57
        '
        'ButtonSave
        '
        Me.ButtonSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSave.BackgroundImage = My.Resources.Resources.Save
        Me.ButtonSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ButtonSave.Location = New System.Drawing.Point(503, -1)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(30, 30)
        Me.ButtonSave.TabIndex = 26
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'fMyCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(548, 354)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBoxEmail)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ButtonChangeLogo)
        Me.Controls.Add(Me.PictureBoxLogo)
        Me.Controls.Add(User_emailLabel)
        Me.Controls.Add(User_professionLabel)
        Me.Controls.Add(User_companyLabel)
        Me.Controls.Add(User_address_state_provinceLabel)
        Me.Controls.Add(User_address_zipcodeLabel)
        Me.Controls.Add(User_address_cityLabel)
        Me.Controls.Add(User_websiteLabel)
        Me.Controls.Add(User_address_line1Label)
        Me.Controls.Add(User_phonesLabel)
        Me.Controls.Add(User_faxLabel)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(556, 388)
        Me.Name = "fMyCompany"
        Me.Text = "My Company"
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.App_configBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsReports As stt.dsReports
    Friend WithEvents App_configBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents App_configTableAdapter As stt.dsReportsTableAdapters.app_configTableAdapter
    Friend WithEvents PictureBoxLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonChangeLogo As System.Windows.Forms.Button
    Private WithEvents OpenFileDialogGetNewImage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEmail As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
