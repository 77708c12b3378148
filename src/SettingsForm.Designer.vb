Partial Public Class SettingsForm
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Private AdjustScale As System.Windows.Forms.TrackBar
    Private DiscountLevelLabel As System.Windows.Forms.Label
    Private Cancel As System.Windows.Forms.Button
    Private MajorSortOU As System.Windows.Forms.CheckBox
    Private CancellationLabel As System.Windows.Forms.Label
    Private SaveSettings As System.Windows.Forms.CheckBox
    Private RuleThreshold As System.Windows.Forms.GroupBox
    Private MainTabControl As System.Windows.Forms.TabControl
    Private SortingOptions As System.Windows.Forms.TabPage
    Private FileOptions As System.Windows.Forms.TabPage
    Private XmlSort As System.Windows.Forms.CheckBox
    Private MiscSortCheckBox As System.Windows.Forms.CheckBox
    Private SortInfoLabel As System.Windows.Forms.Label
    Private AdvancedTab As System.Windows.Forms.TabPage
    Private CurrencyConversionLabel As System.Windows.Forms.Label
    Private EnableCCG As System.Windows.Forms.CheckBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsForm))
        Me.AdjustScale = New System.Windows.Forms.TrackBar
        Me.DiscountLevelLabel = New System.Windows.Forms.Label
        Me.Cancel = New System.Windows.Forms.Button
        Me.MajorSortOU = New System.Windows.Forms.CheckBox
        Me.CancellationLabel = New System.Windows.Forms.Label
        Me.SaveSettings = New System.Windows.Forms.CheckBox
        Me.RuleThreshold = New System.Windows.Forms.GroupBox
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.SortingOptions = New System.Windows.Forms.TabPage
        Me.SortInfoLabel = New System.Windows.Forms.Label
        Me.MiscSortCheckBox = New System.Windows.Forms.CheckBox
        Me.XmlSort = New System.Windows.Forms.CheckBox
        Me.FileOptions = New System.Windows.Forms.TabPage
        Me.AdvancedTab = New System.Windows.Forms.TabPage
        Me.CurrencyConversionLabel = New System.Windows.Forms.Label
        Me.EnableCCG = New System.Windows.Forms.CheckBox
        CType(Me.AdjustScale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RuleThreshold.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.SortingOptions.SuspendLayout()
        Me.FileOptions.SuspendLayout()
        Me.AdvancedTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'AdjustScale
        '
        Me.AdjustScale.BackColor = System.Drawing.Color.White
        Me.AdjustScale.LargeChange = 1
        Me.AdjustScale.Location = New System.Drawing.Point(6, 19)
        Me.AdjustScale.Minimum = 1
        Me.AdjustScale.Name = CharCodeConverter.db
        Me.AdjustScale.Size = New System.Drawing.Size(166, 45)
        Me.AdjustScale.TabIndex = 1
        Me.AdjustScale.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.AdjustScale.Value = 10
        AddHandler Me.AdjustScale.Scroll, AddressOf Me.AdjustScale_Scroll
        '
        'DiscountLevelLabel
        '
        Me.DiscountLevelLabel.AutoSize = True
        Me.DiscountLevelLabel.Location = New System.Drawing.Point(169, 29)
        Me.DiscountLevelLabel.Name = CharCodeConverter.ᠠ
        Me.DiscountLevelLabel.Size = New System.Drawing.Size(15, 13)
        Me.DiscountLevelLabel.TabIndex = 2
        Me.DiscountLevelLabel.Text = "%"
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(296, 244)
        Me.Cancel.Name = CharCodeConverter.ᠢ
        Me.Cancel.Size = New System.Drawing.Size(101, 29)
        Me.Cancel.TabIndex = 4
        Me.Cancel.Text = CharCodeConverter.ᠤ
        Me.Cancel.UseVisualStyleBackColor = True
        AddHandler Me.Cancel.Click, AddressOf Me.Cancel_Click
        '
        'MajorSortOU
        '
        Me.MajorSortOU.AutoSize = True
        Me.MajorSortOU.Location = New System.Drawing.Point(6, 109)
        Me.MajorSortOU.Name = CharCodeConverter.ᠦ
        Me.MajorSortOU.Size = New System.Drawing.Size(155, 17)
        Me.MajorSortOU.TabIndex = 5
        Me.MajorSortOU.Text = CharCodeConverter.ᠨ
        Me.MajorSortOU.UseVisualStyleBackColor = True
        '
        'CancellationLabel
        '
        Me.CancellationLabel.AutoSize = True
        Me.CancellationLabel.Location = New System.Drawing.Point(6, 15)
        Me.CancellationLabel.Name = CharCodeConverter.ᠪ
        Me.CancellationLabel.Size = New System.Drawing.Size(313, 130)
        Me.CancellationLabel.TabIndex = 6
        Me.CancellationLabel.Text = resources.GetString(CharCodeConverter.ᠬ)
        '
        'SaveSettings
        '
        Me.SaveSettings.AutoSize = True
        Me.SaveSettings.Location = New System.Drawing.Point(9, 177)
        Me.SaveSettings.Name = CharCodeConverter.ᠮ
        Me.SaveSettings.Size = New System.Drawing.Size(124, 17)
        Me.SaveSettings.TabIndex = 7
        Me.SaveSettings.Text = CharCodeConverter.ᠰ
        Me.SaveSettings.UseVisualStyleBackColor = True
        AddHandler Me.SaveSettings.CheckedChanged, AddressOf Me.SaveSettings_CheckedChanged
        '
        'RuleThreshold
        '
        Me.RuleThreshold.Controls.Add(Me.AdjustScale)
        Me.RuleThreshold.Controls.Add(Me.DiscountLevelLabel)
        Me.RuleThreshold.Enabled = False
        Me.RuleThreshold.Location = New System.Drawing.Point(6, 15)
        Me.RuleThreshold.Name = CharCodeConverter.ᠲ
        Me.RuleThreshold.Size = New System.Drawing.Size(251, 77)
        Me.RuleThreshold.TabIndex = 8
        Me.RuleThreshold.TabStop = False
        Me.RuleThreshold.Text = CharCodeConverter.ᡂ
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.SortingOptions)
        Me.MainTabControl.Controls.Add(Me.FileOptions)
        Me.MainTabControl.Controls.Add(Me.AdvancedTab)
        Me.MainTabControl.Location = New System.Drawing.Point(12, 12)
        Me.MainTabControl.Name = CharCodeConverter.ᡄ
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(385, 226)
        Me.MainTabControl.TabIndex = 8
        '
        'SortingOptions
        '
        Me.SortingOptions.Controls.Add(Me.SortInfoLabel)
        Me.SortingOptions.Controls.Add(Me.MiscSortCheckBox)
        Me.SortingOptions.Controls.Add(Me.XmlSort)
        Me.SortingOptions.Controls.Add(Me.RuleThreshold)
        Me.SortingOptions.Controls.Add(Me.MajorSortOU)
        Me.SortingOptions.Location = New System.Drawing.Point(4, 22)
        Me.SortingOptions.Name = CharCodeConverter.ᡆ
        Me.SortingOptions.Padding = New System.Windows.Forms.Padding(3)
        Me.SortingOptions.Size = New System.Drawing.Size(377, 200)
        Me.SortingOptions.TabIndex = 0
        Me.SortingOptions.Text = CharCodeConverter.ᡈ
        Me.SortingOptions.UseVisualStyleBackColor = True
        '
        'SortInfoLabel
        '
        Me.SortInfoLabel.AutoSize = True
        Me.SortInfoLabel.Location = New System.Drawing.Point(260, 18)
        Me.SortInfoLabel.Name = CharCodeConverter.ᡊ
        Me.SortInfoLabel.Size = New System.Drawing.Size(114, 39)
        Me.SortInfoLabel.TabIndex = 11
        Me.SortInfoLabel.Text = CharCodeConverter.ᡘ
        '
        'MiscSortCheckBox
        '
        Me.MiscSortCheckBox.AutoSize = True
        Me.MiscSortCheckBox.Location = New System.Drawing.Point(6, 155)
        Me.MiscSortCheckBox.Name = CharCodeConverter.ᡎ
        Me.MiscSortCheckBox.Size = New System.Drawing.Size(119, 17)
        Me.MiscSortCheckBox.TabIndex = 10
        Me.MiscSortCheckBox.Text = CharCodeConverter.dc
        Me.MiscSortCheckBox.UseVisualStyleBackColor = True
        '
        'XmlSort
        '
        Me.XmlSort.AutoSize = True
        Me.XmlSort.Location = New System.Drawing.Point(6, 132)
        Me.XmlSort.Name = CharCodeConverter.ᡒ
        Me.XmlSort.Size = New System.Drawing.Size(133, 17)
        Me.XmlSort.TabIndex = 9
        Me.XmlSort.Text = CharCodeConverter.ᡔ
        Me.XmlSort.UseVisualStyleBackColor = True
        '
        'FileOptions
        '
        Me.FileOptions.Controls.Add(Me.SaveSettings)
        Me.FileOptions.Controls.Add(Me.CancellationLabel)
        Me.FileOptions.Location = New System.Drawing.Point(4, 22)
        Me.FileOptions.Name = CharCodeConverter.ᡖ
        Me.FileOptions.Padding = New System.Windows.Forms.Padding(3)
        Me.FileOptions.Size = New System.Drawing.Size(377, 200)
        Me.FileOptions.TabIndex = 1
        Me.FileOptions.Text = CharCodeConverter.ᡀ
        Me.FileOptions.UseVisualStyleBackColor = True
        '
        'AdvancedTab
        '
        Me.AdvancedTab.Controls.Add(Me.CurrencyConversionLabel)
        Me.AdvancedTab.Controls.Add(Me.EnableCCG)
        Me.AdvancedTab.Location = New System.Drawing.Point(4, 22)
        Me.AdvancedTab.Name = CharCodeConverter.ᡚ
        Me.AdvancedTab.Padding = New System.Windows.Forms.Padding(3)
        Me.AdvancedTab.Size = New System.Drawing.Size(377, 200)
        Me.AdvancedTab.TabIndex = 2
        Me.AdvancedTab.Text = CharCodeConverter.ᡙ
        Me.AdvancedTab.UseVisualStyleBackColor = True
        '
        'CurrencyConversionLabel
        '
        Me.CurrencyConversionLabel.AutoSize = True
        Me.CurrencyConversionLabel.Location = New System.Drawing.Point(6, 12)
        Me.CurrencyConversionLabel.Name = CharCodeConverter.ᡞ
        Me.CurrencyConversionLabel.Size = New System.Drawing.Size(213, 26)
        Me.CurrencyConversionLabel.TabIndex = 1
        Me.CurrencyConversionLabel.Text = CharCodeConverter.ᡠ
        '
        'EnableCCG
        '
        Me.EnableCCG.AutoSize = True
        Me.EnableCCG.Location = New System.Drawing.Point(9, 68)
        Me.EnableCCG.Name = CharCodeConverter.ᡢ
        Me.EnableCCG.Size = New System.Drawing.Size(119, 17)
        Me.EnableCCG.TabIndex = 0
        Me.EnableCCG.Text = CharCodeConverter.ᡤ
        Me.EnableCCG.UseVisualStyleBackColor = True
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(409, 279)
        Me.Controls.Add(Me.MainTabControl)
        Me.Controls.Add(Me.Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(CharCodeConverter.ᡦ), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = CharCodeConverter.ᡨ
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = CharCodeConverter.ᡪ
        CType(Me.AdjustScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RuleThreshold.ResumeLayout(False)
        Me.RuleThreshold.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        Me.SortingOptions.ResumeLayout(False)
        Me.SortingOptions.PerformLayout()
        Me.FileOptions.ResumeLayout(False)
        Me.FileOptions.PerformLayout()
        Me.AdvancedTab.ResumeLayout(False)
        Me.AdvancedTab.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
