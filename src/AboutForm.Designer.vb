<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutForm))
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblDetails = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblFooter = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(260, 99)
        Me.btnOK.Name = CharCodeConverter.OkButtonName
        Me.btnOK.Size = New System.Drawing.Size(103, 28)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = CharCodeConverter.OkButtonText
        Me.btnOK.UseVisualStyleBackColor = True
        AddHandler Me.btnOK.Click, AddressOf Me.btnOK_Click
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font(CharCodeConverter.TitleFontName, 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(83, 12)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.lblTitle.MaximumSize = New System.Drawing.Size(0, 17)
        Me.lblTitle.Name = CharCodeConverter.TitleLabelName
        Me.lblTitle.Size = New System.Drawing.Size(164, 17)
        Me.lblTitle.TabIndex = 20
        Me.lblTitle.Text = CharCodeConverter.TitleLabelText
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font(CharCodeConverter.VersionFontName, 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(245, 12)
        Me.lblVersion.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.lblVersion.MaximumSize = New System.Drawing.Size(0, 17)
        Me.lblVersion.Name = CharCodeConverter.VersionLabelName
        Me.lblVersion.Size = New System.Drawing.Size(90, 17)
        Me.lblVersion.TabIndex = 21
        Me.lblVersion.Text = CharCodeConverter.VersionLabelText
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDetails
        '
        Me.lblDetails.AutoSize = True
        Me.lblDetails.BackColor = System.Drawing.Color.Transparent
        Me.lblDetails.Font = New System.Drawing.Font(CharCodeConverter.DetailsFontName, 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetails.Location = New System.Drawing.Point(83, 38)
        Me.lblDetails.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.lblDetails.MaximumSize = New System.Drawing.Size(0, 17)
        Me.lblDetails.Name = CharCodeConverter.DetailsLabelName
        Me.lblDetails.Size = New System.Drawing.Size(143, 17)
        Me.lblDetails.TabIndex = 22
        Me.lblDetails.Text = CharCodeConverter.DetailsLabelText
        Me.lblDetails.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font(CharCodeConverter.LinkFontName, 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(83, 77)
        Me.LinkLabel1.Name = CharCodeConverter.LinkLabelName
        Me.LinkLabel1.Size = New System.Drawing.Size(73, 17)
        Me.LinkLabel1.TabIndex = 24
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = CharCodeConverter.LinkLabelText
        AddHandler Me.LinkLabel1.LinkClicked, AddressOf Me.LinkLabel1_LinkClicked
        '
        'lblFooter
        '
        Me.lblFooter.AutoSize = True
        Me.lblFooter.BackColor = System.Drawing.Color.Transparent
        Me.lblFooter.Font = New System.Drawing.Font(CharCodeConverter.FooterFontName, 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFooter.Location = New System.Drawing.Point(9, 110)
        Me.lblFooter.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.lblFooter.MaximumSize = New System.Drawing.Size(0, 17)
        Me.lblFooter.Name = CharCodeConverter.FooterLabelName
        Me.lblFooter.Size = New System.Drawing.Size(190, 17)
        Me.lblFooter.TabIndex = 25
        Me.lblFooter.Text = CharCodeConverter.FooterLabelText
        Me.lblFooter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.Transparent
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picLogo.Image = CType(resources.GetObject(CharCodeConverter.LogoImageKey), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(12, 12)
        Me.picLogo.Name = CharCodeConverter.LogoPictureName
        Me.picLogo.Size = New System.Drawing.Size(62, 65)
        Me.picLogo.TabIndex = 26
        Me.picLogo.TabStop = False
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblInfo.Font = New System.Drawing.Font(CharCodeConverter.InfoFontName, 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(83, 60)
        Me.lblInfo.Margin = New System.Windows.Forms.Padding(6, 0, 3, 0)
        Me.lblInfo.MaximumSize = New System.Drawing.Size(0, 17)
        Me.lblInfo.Name = CharCodeConverter.InfoLabelName
        Me.lblInfo.Size = New System.Drawing.Size(228, 17)
        Me.lblInfo.TabIndex = 27
        Me.lblInfo.Text = CharCodeConverter.InfoLabelText
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(375, 132)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.lblFooter)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lblDetails)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = CharCodeConverter.FormName
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = CharCodeConverter.FormText
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private btnOK As System.Windows.Forms.Button
    Private lblTitle As System.Windows.Forms.Label
    Private lblVersion As System.Windows.Forms.Label
    Private lblDetails As System.Windows.Forms.Label
    Private LinkLabel1 As System.Windows.Forms.LinkLabel
    Private lblFooter As System.Windows.Forms.Label
    Private picLogo As System.Windows.Forms.PictureBox
    Private lblInfo As System.Windows.Forms.Label

End Class
