Partial Public Class CurrencyCalculatorForm : Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    Friend closeButton As System.Windows.Forms.Button
    Friend GroupBox6 As System.Windows.Forms.GroupBox
    Friend grossProfitLabel As System.Windows.Forms.Label
    Friend netProfitCalTextBox As System.Windows.Forms.TextBox
    Friend netProfitLabel As System.Windows.Forms.Label
    Friend totalPayPalFeesLabel As System.Windows.Forms.Label
    Friend totalPayPalFeesCalTextBox As System.Windows.Forms.TextBox
    Friend grossProfitCalTextBox As System.Windows.Forms.TextBox
    Friend calculateButton As System.Windows.Forms.Button
    Friend GroupBox3 As System.Windows.Forms.GroupBox
    Friend labelCurrency1 As System.Windows.Forms.Label
    Friend GroupBox5 As System.Windows.Forms.GroupBox
    Friend includeConversionFeeCheckBox As System.Windows.Forms.CheckBox
    Friend GroupBox4 As System.Windows.Forms.GroupBox
    Friend monthlySalesComboBox As System.Windows.Forms.ComboBox
    Friend GroupBox2 As System.Windows.Forms.GroupBox
    Friend destinationCurrencyComboBox As System.Windows.Forms.ComboBox
    Friend GroupBox1 As System.Windows.Forms.GroupBox
    Friend sourceCurrencyComboBox As System.Windows.Forms.ComboBox
    Friend labelCurrency2 As System.Windows.Forms.Label
    Friend labelCurrency3 As System.Windows.Forms.Label
    Friend labelCurrency4 As System.Windows.Forms.Label
    Friend includeReductionFeeCheckBox As System.Windows.Forms.CheckBox
    Private errorProvider As System.Windows.Forms.ErrorProvider
    Private priceNumericUpDown As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Stores the different commission fees from Paypal
    ''' </summary>
    ''' <remarks>Value can change</remarks>
    Private ReadOnly commissionRates As Decimal()
    ''' <summary>
    ''' Currency symbol of the selected currency
    ''' </summary>
    ''' <remarks>Value can change</remarks>
    Private currencySymbol As String
    ''' <summary>
    ''' Paypal payment cost
    ''' </summary>
    ''' <remarks>Value can change</remarks>
    Private fixedPaymentFee As Decimal
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CurrencyCalculatorForm))
        Me.closeButton = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.labelCurrency4 = New System.Windows.Forms.Label
        Me.labelCurrency3 = New System.Windows.Forms.Label
        Me.labelCurrency2 = New System.Windows.Forms.Label
        Me.grossProfitLabel = New System.Windows.Forms.Label
        Me.netProfitCalTextBox = New System.Windows.Forms.TextBox
        Me.netProfitLabel = New System.Windows.Forms.Label
        Me.totalPayPalFeesLabel = New System.Windows.Forms.Label
        Me.totalPayPalFeesCalTextBox = New System.Windows.Forms.TextBox
        Me.grossProfitCalTextBox = New System.Windows.Forms.TextBox
        Me.calculateButton = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.priceNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.labelCurrency1 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.includeReductionFeeCheckBox = New System.Windows.Forms.CheckBox
        Me.includeConversionFeeCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.monthlySalesComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.destinationCurrencyComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.sourceCurrencyComboBox = New System.Windows.Forms.ComboBox
        Me.errorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.priceNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.errorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'closeButton
        '
        Me.closeButton.Font = New System.Drawing.Font(CharCodeConverter.ᙂ, 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeButton.ForeColor = System.Drawing.Color.Blue
        Me.closeButton.Location = New System.Drawing.Point(384, 238)
        Me.closeButton.Name = CharCodeConverter.ᙄ
        Me.closeButton.Size = New System.Drawing.Size(134, 26)
        Me.closeButton.TabIndex = 33
        Me.closeButton.Text = CharCodeConverter.ᙆ
        AddHandler Me.closeButton.Click, New System.EventHandler(AddressOf Me.CloseButton_Click)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.labelCurrency4)
        Me.GroupBox6.Controls.Add(Me.labelCurrency3)
        Me.GroupBox6.Controls.Add(Me.labelCurrency2)
        Me.GroupBox6.Controls.Add(Me.grossProfitLabel)
        Me.GroupBox6.Controls.Add(Me.netProfitCalTextBox)
        Me.GroupBox6.Controls.Add(Me.netProfitLabel)
        Me.GroupBox6.Controls.Add(Me.totalPayPalFeesLabel)
        Me.GroupBox6.Controls.Add(Me.totalPayPalFeesCalTextBox)
        Me.GroupBox6.Controls.Add(Me.grossProfitCalTextBox)
        Me.GroupBox6.Location = New System.Drawing.Point(335, 12)
        Me.GroupBox6.Name = CharCodeConverter.ᙈ
        Me.GroupBox6.Size = New System.Drawing.Size(235, 160)
        Me.GroupBox6.TabIndex = 32
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = CharCodeConverter.ᙊ
        '
        'labelCurrency4
        '
        Me.labelCurrency4.AutoSize = True
        Me.labelCurrency4.Location = New System.Drawing.Point(126, 137)
        Me.labelCurrency4.Name = CharCodeConverter.ᙘ
        Me.labelCurrency4.Size = New System.Drawing.Size(13, 13)
        Me.labelCurrency4.TabIndex = 53
        Me.labelCurrency4.Text = CharCodeConverter.ᙎ
        '
        'labelCurrency3
        '
        Me.labelCurrency3.AutoSize = True
        Me.labelCurrency3.Location = New System.Drawing.Point(126, 112)
        Me.labelCurrency3.Name = CharCodeConverter.ᙾ
        Me.labelCurrency3.Size = New System.Drawing.Size(13, 13)
        Me.labelCurrency3.TabIndex = 52
        Me.labelCurrency3.Text = CharCodeConverter.ᙒ
        '
        'labelCurrency2
        '
        Me.labelCurrency2.AutoSize = True
        Me.labelCurrency2.Location = New System.Drawing.Point(126, 41)
        Me.labelCurrency2.Name = CharCodeConverter.ᙔ
        Me.labelCurrency2.Size = New System.Drawing.Size(13, 13)
        Me.labelCurrency2.TabIndex = 34
        Me.labelCurrency2.Text = CharCodeConverter.ᙖ
        '
        'grossProfitLabel
        '
        Me.grossProfitLabel.AutoSize = True
        Me.grossProfitLabel.Font = New System.Drawing.Font(CharCodeConverter.ᙀ, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grossProfitLabel.ForeColor = System.Drawing.Color.Purple
        Me.grossProfitLabel.Location = New System.Drawing.Point(10, 110)
        Me.grossProfitLabel.Name = CharCodeConverter.ᙚ
        Me.grossProfitLabel.Size = New System.Drawing.Size(86, 15)
        Me.grossProfitLabel.TabIndex = 51
        Me.grossProfitLabel.Text = CharCodeConverter.ᙙ
        '
        'netProfitCalTextBox
        '
        Me.netProfitCalTextBox.Font = New System.Drawing.Font(CharCodeConverter.ᙞ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netProfitCalTextBox.Location = New System.Drawing.Point(145, 134)
        Me.netProfitCalTextBox.Name = CharCodeConverter.ᙠ
        Me.netProfitCalTextBox.ReadOnly = True
        Me.netProfitCalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.netProfitCalTextBox.TabIndex = 36
        Me.netProfitCalTextBox.Text = CharCodeConverter.ᙢ
        AddHandler Me.netProfitCalTextBox.TextChanged, New System.EventHandler(AddressOf Me.NetProfitCalTextBox_TextChanged)
        '
        'netProfitLabel
        '
        Me.netProfitLabel.AutoSize = True
        Me.netProfitLabel.Font = New System.Drawing.Font(CharCodeConverter.ᙤ, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.netProfitLabel.ForeColor = System.Drawing.Color.Purple
        Me.netProfitLabel.Location = New System.Drawing.Point(10, 135)
        Me.netProfitLabel.Name = CharCodeConverter.ᙦ
        Me.netProfitLabel.Size = New System.Drawing.Size(71, 15)
        Me.netProfitLabel.TabIndex = 35
        Me.netProfitLabel.Text = CharCodeConverter.ᙨ
        '
        'totalPayPalFeesLabel
        '
        Me.totalPayPalFeesLabel.AutoSize = True
        Me.totalPayPalFeesLabel.Font = New System.Drawing.Font(CharCodeConverter.ᙪ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalPayPalFeesLabel.Location = New System.Drawing.Point(6, 41)
        Me.totalPayPalFeesLabel.Name = CharCodeConverter.ᙬ
        Me.totalPayPalFeesLabel.Size = New System.Drawing.Size(114, 13)
        Me.totalPayPalFeesLabel.TabIndex = 21
        Me.totalPayPalFeesLabel.Text = CharCodeConverter.f
        '
        'totalPayPalFeesCalTextBox
        '
        Me.totalPayPalFeesCalTextBox.Font = New System.Drawing.Font(CharCodeConverter.ᙰ, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.totalPayPalFeesCalTextBox.Location = New System.Drawing.Point(145, 38)
        Me.totalPayPalFeesCalTextBox.Name = CharCodeConverter.ᙲ
        Me.totalPayPalFeesCalTextBox.ReadOnly = True
        Me.totalPayPalFeesCalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.totalPayPalFeesCalTextBox.TabIndex = 20
        Me.totalPayPalFeesCalTextBox.Text = CharCodeConverter.ᝂ
        '
        'grossProfitCalTextBox
        '
        Me.grossProfitCalTextBox.Location = New System.Drawing.Point(145, 108)
        Me.grossProfitCalTextBox.Name = CharCodeConverter.ᝄ
        Me.grossProfitCalTextBox.ReadOnly = True
        Me.grossProfitCalTextBox.Size = New System.Drawing.Size(80, 20)
        Me.grossProfitCalTextBox.TabIndex = 25
        Me.grossProfitCalTextBox.Text = CharCodeConverter.ᝆ
        '
        'calculateButton
        '
        Me.calculateButton.Font = New System.Drawing.Font(CharCodeConverter.ᝈ, 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calculateButton.ForeColor = System.Drawing.Color.Blue
        Me.calculateButton.Location = New System.Drawing.Point(335, 178)
        Me.calculateButton.Name = CharCodeConverter.ᝊ
        Me.calculateButton.Size = New System.Drawing.Size(235, 52)
        Me.calculateButton.TabIndex = 31
        Me.calculateButton.Text = CharCodeConverter.h
        AddHandler Me.calculateButton.Click, New System.EventHandler(AddressOf Me.CalculateButton_Click)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.priceNumericUpDown)
        Me.GroupBox3.Controls.Add(Me.labelCurrency1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 75)
        Me.GroupBox3.Name = CharCodeConverter.ᝎ
        Me.GroupBox3.Size = New System.Drawing.Size(290, 50)
        Me.GroupBox3.TabIndex = 30
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = CharCodeConverter.i
        '
        'priceNumericUpDown
        '
        Me.priceNumericUpDown.DecimalPlaces = 2
        Me.priceNumericUpDown.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.priceNumericUpDown.Location = New System.Drawing.Point(31, 20)
        Me.priceNumericUpDown.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.priceNumericUpDown.Name = CharCodeConverter.k
        Me.priceNumericUpDown.Size = New System.Drawing.Size(104, 20)
        Me.priceNumericUpDown.TabIndex = 13
        Me.priceNumericUpDown.ThousandsSeparator = True
        AddHandler Me.priceNumericUpDown.Validating, New System.ComponentModel.CancelEventHandler(AddressOf Me.PriceNumericUpDown_Validating)
        '
        'labelCurrency1
        '
        Me.labelCurrency1.AutoSize = True
        Me.labelCurrency1.Location = New System.Drawing.Point(12, 22)
        Me.labelCurrency1.Name = CharCodeConverter.m
        Me.labelCurrency1.Size = New System.Drawing.Size(13, 13)
        Me.labelCurrency1.TabIndex = 12
        Me.labelCurrency1.Text = CharCodeConverter.o
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.includeReductionFeeCheckBox)
        Me.GroupBox5.Controls.Add(Me.includeConversionFeeCheckBox)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 194)
        Me.GroupBox5.Name = CharCodeConverter.ᝀ
        Me.GroupBox5.Size = New System.Drawing.Size(290, 70)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = CharCodeConverter.r
        '
        'includeReductionFeeCheckBox
        '
        Me.includeReductionFeeCheckBox.AutoSize = True
        Me.includeReductionFeeCheckBox.Enabled = False
        Me.includeReductionFeeCheckBox.Location = New System.Drawing.Point(14, 42)
        Me.includeReductionFeeCheckBox.Name = CharCodeConverter.t
        Me.includeReductionFeeCheckBox.Size = New System.Drawing.Size(224, 17)
        Me.includeReductionFeeCheckBox.TabIndex = 4
        Me.includeReductionFeeCheckBox.Text = CharCodeConverter.v
        Me.includeReductionFeeCheckBox.UseVisualStyleBackColor = True
        '
        'includeConversionFeeCheckBox
        '
        Me.includeConversionFeeCheckBox.AutoSize = True
        Me.includeConversionFeeCheckBox.Location = New System.Drawing.Point(14, 19)
        Me.includeConversionFeeCheckBox.Name = CharCodeConverter.ᝠ
        Me.includeConversionFeeCheckBox.Size = New System.Drawing.Size(204, 17)
        Me.includeConversionFeeCheckBox.TabIndex = 3
        Me.includeConversionFeeCheckBox.Text = CharCodeConverter.ᝢ
        Me.includeConversionFeeCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.monthlySalesComboBox)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 131)
        Me.GroupBox4.Name = CharCodeConverter.ᝤ
        Me.GroupBox4.Size = New System.Drawing.Size(290, 57)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = CharCodeConverter.ᝦ
        '
        'monthlySalesComboBox
        '
        Me.monthlySalesComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.monthlySalesComboBox.FormattingEnabled = True
        Me.monthlySalesComboBox.Items.AddRange(New Object() {CharCodeConverter.ᝨ, CharCodeConverter.ᝪ, CharCodeConverter.ᝬ, CharCodeConverter.ᝮ, CharCodeConverter.ᝰ})
        Me.monthlySalesComboBox.Location = New System.Drawing.Point(62, 19)
        Me.monthlySalesComboBox.Name = CharCodeConverter.z
        Me.monthlySalesComboBox.Size = New System.Drawing.Size(156, 21)
        Me.monthlySalesComboBox.TabIndex = 4
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.destinationCurrencyComboBox)
        Me.GroupBox2.Location = New System.Drawing.Point(159, 12)
        Me.GroupBox2.Name = CharCodeConverter.គ
        Me.GroupBox2.Size = New System.Drawing.Size(143, 57)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = CharCodeConverter.ង
        '
        'destinationCurrencyComboBox
        '
        Me.destinationCurrencyComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.destinationCurrencyComboBox.Enabled = False
        Me.destinationCurrencyComboBox.FormattingEnabled = True
        Me.destinationCurrencyComboBox.Items.AddRange(New Object() {CharCodeConverter.ឆ})
        Me.destinationCurrencyComboBox.Location = New System.Drawing.Point(6, 19)
        Me.destinationCurrencyComboBox.Name = CharCodeConverter.ឈ
        Me.destinationCurrencyComboBox.Size = New System.Drawing.Size(131, 21)
        Me.destinationCurrencyComboBox.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.sourceCurrencyComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = CharCodeConverter.ដ
        Me.GroupBox1.Size = New System.Drawing.Size(141, 57)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = CharCodeConverter.ម
        '
        'sourceCurrencyComboBox
        '
        Me.sourceCurrencyComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sourceCurrencyComboBox.FormattingEnabled = True
        Me.sourceCurrencyComboBox.Items.AddRange(New Object() {CharCodeConverter.ណ, CharCodeConverter.aa, CharCodeConverter.ធ, CharCodeConverter.ប, CharCodeConverter.ព, CharCodeConverter.ក})
        Me.sourceCurrencyComboBox.Location = New System.Drawing.Point(6, 19)
        Me.sourceCurrencyComboBox.Name = CharCodeConverter.រ
        Me.sourceCurrencyComboBox.Size = New System.Drawing.Size(129, 21)
        Me.sourceCurrencyComboBox.TabIndex = 0
        AddHandler Me.sourceCurrencyComboBox.SelectedIndexChanged, New System.EventHandler(AddressOf Me.SourceCurrencyComboBox_SelectedIndexChanged)
        '
        'errorProvider
        '
        Me.errorProvider.ContainerControl = Me
        '
        'CurrencyCalculatorForm
        '
        Me.AcceptButton = Me.calculateButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 271)
        Me.Controls.Add(Me.closeButton)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.calculateButton)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(CharCodeConverter.យ), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = CharCodeConverter.ឞ
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = CharCodeConverter.ហ
        Me.TopMost = True
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.priceNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.errorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
