Partial Class FeeCalculatorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If

        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

#Region "Form Designer Variables"

    Friend labelNumberOfItems As System.Windows.Forms.Label
    Friend GroupBox5 As System.Windows.Forms.GroupBox
    Friend parcelForcePricesLinkLabel As System.Windows.Forms.LinkLabel
    Friend royalMailPricesLinkLabel As System.Windows.Forms.LinkLabel
    Friend labelCurrency4 As System.Windows.Forms.Label
    Friend labelPaymentAmount As System.Windows.Forms.Label
    Friend GroupBox1 As System.Windows.Forms.GroupBox
    Friend auctionTypeComboBox As System.Windows.Forms.ComboBox
    Friend clearAllButton As System.Windows.Forms.Button
    Friend GroupBox6 As System.Windows.Forms.GroupBox
    Friend overrideListingFeeCheckBox As System.Windows.Forms.CheckBox
    Friend labelCurrency11 As System.Windows.Forms.Label
    Friend labelCurrency10 As System.Windows.Forms.Label
    Friend labelCurrency9 As System.Windows.Forms.Label
    Friend labelCurrency8 As System.Windows.Forms.Label
    Friend labelCurrency7 As System.Windows.Forms.Label
    Friend labelCurrency6 As System.Windows.Forms.Label
    Friend labelCurrency5 As System.Windows.Forms.Label
    Friend labelGrossProfit As System.Windows.Forms.Label
    Friend postageAmountCalTextBox As System.Windows.Forms.TextBox
    Friend labelPostageAndPacking As System.Windows.Forms.Label
    Friend netProfitCalTextBox As System.Windows.Forms.TextBox
    Friend labelTotalProfit As System.Windows.Forms.Label
    Friend finalValueFeeCalTextBox As System.Windows.Forms.TextBox
    Friend labelFinalValueFee As System.Windows.Forms.Label
    Friend listingFeeCalTextBox As System.Windows.Forms.TextBox
    Friend labelListingFee As System.Windows.Forms.Label
    Friend extraFeaturesCalTextBox As System.Windows.Forms.TextBox
    Friend labelExtraFeatures As System.Windows.Forms.Label
    Friend labelTotalFees As System.Windows.Forms.Label
    Friend totalEbayFeesCalTextBox As System.Windows.Forms.TextBox
    Friend grossProfitCalTextBox As System.Windows.Forms.TextBox
    Friend GroupBox3 As System.Windows.Forms.GroupBox
    Friend usingTurboListerCheckBox As System.Windows.Forms.CheckBox
    Friend highlightCheckBox As System.Windows.Forms.CheckBox
    Friend scheduledListingsCheckBox As System.Windows.Forms.CheckBox
    Friend itemSubtitleCheckBox As System.Windows.Forms.CheckBox
    Friend listingDesignerCheckBox As System.Windows.Forms.CheckBox
    Friend galleryCheckBox As System.Windows.Forms.CheckBox
    Friend usingSellerManagerProCheckBox As System.Windows.Forms.CheckBox
    Friend GroupBox2 As System.Windows.Forms.GroupBox
    Friend labelCurrency1 As System.Windows.Forms.Label
    Friend itemSoldRadioButton As System.Windows.Forms.RadioButton
    Friend itemNotSoldRadioButton As System.Windows.Forms.RadioButton
    Friend labelStartingBid As System.Windows.Forms.Label
    Friend calculateButton As System.Windows.Forms.Button
    Friend boldCheckBox As System.Windows.Forms.CheckBox

#End Region
    Private _errorProvider As System.Windows.Forms.ErrorProvider
    Private _numberOfItems As System.Windows.Forms.NumericUpDown
    Private _toolTip As System.Windows.Forms.ToolTip
    Private _startingBid As System.Windows.Forms.NumericUpDown
    Private _postage As System.Windows.Forms.NumericUpDown
    Friend groupBox7 As System.Windows.Forms.GroupBox
    Private _picturePanel As System.Windows.Forms.Panel
    Friend picturePackCheckBox As System.Windows.Forms.CheckBox
    Friend superSizeImageCheckBox As System.Windows.Forms.CheckBox
    Friend pictureShowCheckBox As System.Windows.Forms.CheckBox
    Private _label As System.Windows.Forms.Label
    Private _addPictures As System.Windows.Forms.CheckBox
    Private _numberOfPictures As System.Windows.Forms.NumericUpDown
    Private _pictureFeesLabel As System.Windows.Forms.Label
    Private _pictureCostLabel As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FeeCalculatorForm))
        Me._numberOfItems = New System.Windows.Forms.NumericUpDown()
        Me.labelNumberOfItems = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me._postage = New System.Windows.Forms.NumericUpDown()
        Me.parcelForcePricesLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.royalMailPricesLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.labelCurrency4 = New System.Windows.Forms.Label()
        Me.labelPaymentAmount = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.auctionTypeComboBox = New System.Windows.Forms.ComboBox()
        Me.clearAllButton = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.overrideListingFeeCheckBox = New System.Windows.Forms.CheckBox()
        Me.labelCurrency11 = New System.Windows.Forms.Label()
        Me.labelCurrency10 = New System.Windows.Forms.Label()
        Me.labelCurrency9 = New System.Windows.Forms.Label()
        Me.labelCurrency8 = New System.Windows.Forms.Label()
        Me.labelCurrency7 = New System.Windows.Forms.Label()
        Me.labelCurrency6 = New System.Windows.Forms.Label()
        Me.labelCurrency5 = New System.Windows.Forms.Label()
        Me.labelGrossProfit = New System.Windows.Forms.Label()
        Me.postageAmountCalTextBox = New System.Windows.Forms.TextBox()
        Me.labelPostageAndPacking = New System.Windows.Forms.Label()
        Me.netProfitCalTextBox = New System.Windows.Forms.TextBox()
        Me.labelTotalProfit = New System.Windows.Forms.Label()
        Me.finalValueFeeCalTextBox = New System.Windows.Forms.TextBox()
        Me.labelFinalValueFee = New System.Windows.Forms.Label()
        Me.listingFeeCalTextBox = New System.Windows.Forms.TextBox()
        Me.labelListingFee = New System.Windows.Forms.Label()
        Me.extraFeaturesCalTextBox = New System.Windows.Forms.TextBox()
        Me.labelExtraFeatures = New System.Windows.Forms.Label()
        Me.labelTotalFees = New System.Windows.Forms.Label()
        Me.totalEbayFeesCalTextBox = New System.Windows.Forms.TextBox()
        Me.grossProfitCalTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.usingTurboListerCheckBox = New System.Windows.Forms.CheckBox()
        Me.highlightCheckBox = New System.Windows.Forms.CheckBox()
        Me.scheduledListingsCheckBox = New System.Windows.Forms.CheckBox()
        Me.boldCheckBox = New System.Windows.Forms.CheckBox()
        Me.itemSubtitleCheckBox = New System.Windows.Forms.CheckBox()
        Me.listingDesignerCheckBox = New System.Windows.Forms.CheckBox()
        Me.galleryCheckBox = New System.Windows.Forms.CheckBox()
        Me.usingSellerManagerProCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me._startingBid = New System.Windows.Forms.NumericUpDown()
        Me.labelCurrency1 = New System.Windows.Forms.Label()
        Me.itemSoldRadioButton = New System.Windows.Forms.RadioButton()
        Me.itemNotSoldRadioButton = New System.Windows.Forms.RadioButton()
        Me.labelStartingBid = New System.Windows.Forms.Label()
        Me.calculateButton = New System.Windows.Forms.Button()
        Me._errorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me._toolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.groupBox7 = New System.Windows.Forms.GroupBox()
        Me._pictureCostLabel = New System.Windows.Forms.Label()
        Me._pictureFeesLabel = New System.Windows.Forms.Label()
        Me._picturePanel = New System.Windows.Forms.Panel()
        Me.picturePackCheckBox = New System.Windows.Forms.CheckBox()
        Me.superSizeImageCheckBox = New System.Windows.Forms.CheckBox()
        Me.pictureShowCheckBox = New System.Windows.Forms.CheckBox()
        Me._label = New System.Windows.Forms.Label()
        Me._addPictures = New System.Windows.Forms.CheckBox()
        Me._numberOfPictures = New System.Windows.Forms.NumericUpDown()
        CType(Me._numberOfItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me._postage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me._startingBid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._errorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox7.SuspendLayout()
        Me._picturePanel.SuspendLayout()
        CType(Me._numberOfPictures, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_numberOfItems
        '
        Me._numberOfItems.Location = New System.Drawing.Point(113, 47)
        Me._numberOfItems.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me._numberOfItems.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me._numberOfItems.Name = "numberOfItemsNumericUpDown"
        Me._numberOfItems.Size = New System.Drawing.Size(71, 20)
        Me._numberOfItems.TabIndex = 23
        Me._numberOfItems.ThousandsSeparator = True
        Me._numberOfItems.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'labelNumberOfItems
        '
        Me.labelNumberOfItems.AutoSize = True
        Me.labelNumberOfItems.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelNumberOfItems.Location = New System.Drawing.Point(9, 49)
        Me.labelNumberOfItems.Name = "labelNumberOfItems"
        Me.labelNumberOfItems.Size = New System.Drawing.Size(86, 13)
        Me.labelNumberOfItems.TabIndex = 12
        Me.labelNumberOfItems.Text = "No. of items pack"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me._postage)
        Me.GroupBox5.Controls.Add(Me.parcelForcePricesLinkLabel)
        Me.GroupBox5.Controls.Add(Me.royalMailPricesLinkLabel)
        Me.GroupBox5.Controls.Add(Me.labelCurrency4)
        Me.GroupBox5.Controls.Add(Me.labelPaymentAmount)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 283)
        Me.GroupBox5.Name = "groupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(556, 50)
        Me.GroupBox5.TabIndex = 36
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Postage & Packing amount"
        '
        '_postage
        '
        Me._postage.DecimalPlaces = 2
        Me._postage.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me._postage.Location = New System.Drawing.Point(123, 24)
        Me._postage.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me._postage.Name = "postageNumericUpDown"
        Me._postage.Size = New System.Drawing.Size(104, 20)
        Me._postage.TabIndex = 14
        Me._postage.ThousandsSeparator = True
        AddHandler Me._postage.Validating, New System.ComponentModel.CancelEventHandler(AddressOf Me.postage_Validating)
        '
        'parcelForcePricesLinkLabel
        '
        Me.parcelForcePricesLinkLabel.AutoSize = True
        Me.parcelForcePricesLinkLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.parcelForcePricesLinkLabel.Location = New System.Drawing.Point(394, 26)
        Me.parcelForcePricesLinkLabel.Name = "parcelForcePricesLinkLabel"
        Me.parcelForcePricesLinkLabel.Size = New System.Drawing.Size(144, 13)
        Me.parcelForcePricesLinkLabel.TabIndex = 22
        Me.parcelForcePricesLinkLabel.TabStop = True
        Me.parcelForcePricesLinkLabel.Text = "Get ParcelForce's price here"
        AddHandler Me.parcelForcePricesLinkLabel.LinkClicked, New System.Windows.Forms.LinkLabelLinkClickedEventHandler(AddressOf Me.parcelForcePricesLinkLabel_LinkClicked)
        '
        'royalMailPricesLinkLabel
        '
        Me.royalMailPricesLinkLabel.AutoSize = True
        Me.royalMailPricesLinkLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.royalMailPricesLinkLabel.Location = New System.Drawing.Point(245, 26)
        Me.royalMailPricesLinkLabel.Name = "royalMailPricesLinkLabel"
        Me.royalMailPricesLinkLabel.Size = New System.Drawing.Size(133, 13)
        Me.royalMailPricesLinkLabel.TabIndex = 21
        Me.royalMailPricesLinkLabel.TabStop = True
        Me.royalMailPricesLinkLabel.Text = "Get Royal Mail's price here"
        AddHandler Me.royalMailPricesLinkLabel.LinkClicked, New System.Windows.Forms.LinkLabelLinkClickedEventHandler(AddressOf Me.royalMailPricesLinkLabel_LinkClicked)
        '
        'labelCurrency4
        '
        Me.labelCurrency4.AutoSize = True
        Me.labelCurrency4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelCurrency4.Location = New System.Drawing.Point(108, 24)
        Me.labelCurrency4.Name = "labelCurrency4"
        Me.labelCurrency4.Size = New System.Drawing.Size(10, 17)
        Me.labelCurrency4.TabIndex = 20
        Me.labelCurrency4.Text = "£"
        Me.labelCurrency4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelCurrency4.UseCompatibleTextRendering = True
        '
        'labelPaymentAmount
        '
        Me.labelPaymentAmount.AutoSize = True
        Me.labelPaymentAmount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelPaymentAmount.Location = New System.Drawing.Point(11, 26)
        Me.labelPaymentAmount.Name = "labelPaymentAmount"
        Me.labelPaymentAmount.Size = New System.Drawing.Size(90, 13)
        Me.labelPaymentAmount.TabIndex = 19
        Me.labelPaymentAmount.Text = "Payment amount"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.auctionTypeComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "groupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(209, 73)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Type Of Auction"
        '
        'auctionTypeComboBox
        '
        Me.auctionTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.auctionTypeComboBox.Items.AddRange(New Object() {"United Kingdom eBay", "Germany eBay"})
        Me.auctionTypeComboBox.Location = New System.Drawing.Point(28, 27)
        Me.auctionTypeComboBox.Name = "auctionTypeComboBox"
        Me.auctionTypeComboBox.Size = New System.Drawing.Size(151, 21)
        Me.auctionTypeComboBox.TabIndex = 5
        '
        'clearAllButton
        '
        Me.clearAllButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.clearAllButton.ForeColor = System.Drawing.Color.Blue
        Me.clearAllButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.clearAllButton.Location = New System.Drawing.Point(461, 470)
        Me.clearAllButton.Name = "clearAllButton"
        Me.clearAllButton.Size = New System.Drawing.Size(107, 27)
        Me.clearAllButton.TabIndex = 35
        Me.clearAllButton.Text = "&Clear all"
        AddHandler Me.clearAllButton.Click, New System.EventHandler(AddressOf Me.UnSelectAllCheckBoxes)
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.overrideListingFeeCheckBox)
        Me.GroupBox6.Controls.Add(Me.labelCurrency11)
        Me.GroupBox6.Controls.Add(Me.labelCurrency10)
        Me.GroupBox6.Controls.Add(Me.labelCurrency9)
        Me.GroupBox6.Controls.Add(Me.labelCurrency8)
        Me.GroupBox6.Controls.Add(Me.labelCurrency7)
        Me.GroupBox6.Controls.Add(Me.labelCurrency6)
        Me.GroupBox6.Controls.Add(Me.labelCurrency5)
        Me.GroupBox6.Controls.Add(Me.labelGrossProfit)
        Me.GroupBox6.Controls.Add(Me.postageAmountCalTextBox)
        Me.GroupBox6.Controls.Add(Me.labelPostageAndPacking)
        Me.GroupBox6.Controls.Add(Me.netProfitCalTextBox)
        Me.GroupBox6.Controls.Add(Me.labelTotalProfit)
        Me.GroupBox6.Controls.Add(Me.finalValueFeeCalTextBox)
        Me.GroupBox6.Controls.Add(Me.labelFinalValueFee)
        Me.GroupBox6.Controls.Add(Me.listingFeeCalTextBox)
        Me.GroupBox6.Controls.Add(Me.labelListingFee)
        Me.GroupBox6.Controls.Add(Me.extraFeaturesCalTextBox)
        Me.GroupBox6.Controls.Add(Me.labelExtraFeatures)
        Me.GroupBox6.Controls.Add(Me.labelTotalFees)
        Me.GroupBox6.Controls.Add(Me.totalEbayFeesCalTextBox)
        Me.GroupBox6.Controls.Add(Me.grossProfitCalTextBox)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 339)
        Me.GroupBox6.Name = "groupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(443, 158)
        Me.GroupBox6.TabIndex = 33
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Total"
        '
        'overrideListingFeeCheckBox
        '
        Me.overrideListingFeeCheckBox.AutoSize = True
        Me.overrideListingFeeCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.overrideListingFeeCheckBox.Location = New System.Drawing.Point(83, 23)
        Me.overrideListingFeeCheckBox.Name = "overrideListingFeeCheckBox"
        Me.overrideListingFeeCheckBox.Size = New System.Drawing.Size(120, 17)
        Me.overrideListingFeeCheckBox.TabIndex = 59
        Me.overrideListingFeeCheckBox.Text = "Override listing fee"
        Me._toolTip.SetToolTip(Me.overrideListingFeeCheckBox, "Used for testing eBay's listing fee.")
        Me.overrideListingFeeCheckBox.UseVisualStyleBackColor = True
        AddHandler Me.overrideListingFeeCheckBox.CheckedChanged, New System.EventHandler(AddressOf Me.EnableListingCosts)
        '
        'labelCurrency11
        '
        Me.labelCurrency11.AutoSize = True
        Me.labelCurrency11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelCurrency11.Location = New System.Drawing.Point(326, 130)
        Me.labelCurrency11.Name = "labelCurrency11"
        Me.labelCurrency11.Size = New System.Drawing.Size(10, 17)
        Me.labelCurrency11.TabIndex = 58
        Me.labelCurrency11.Text = "£"
        Me.labelCurrency11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelCurrency11.UseCompatibleTextRendering = True
        '
        'labelCurrency10
        '
        Me.labelCurrency10.AutoSize = True
        Me.labelCurrency10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelCurrency10.Location = New System.Drawing.Point(326, 104)
        Me.labelCurrency10.Name = "labelCurrency10"
        Me.labelCurrency10.Size = New System.Drawing.Size(10, 17)
        Me.labelCurrency10.TabIndex = 57
        Me.labelCurrency10.Text = "£"
        Me.labelCurrency10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelCurrency10.UseCompatibleTextRendering = True
        '
        'labelCurrency9
        '
        Me.labelCurrency9.AutoSize = True
        Me.labelCurrency9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelCurrency9.Location = New System.Drawing.Point(326, 60)
        Me.labelCurrency9.Name = "labelCurrency9"
        Me.labelCurrency9.Size = New System.Drawing.Size(10, 17)
        Me.labelCurrency9.TabIndex = 56
        Me.labelCurrency9.Text = "£"
        Me.labelCurrency9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelCurrency9.UseCompatibleTextRendering = True
        '
        'labelCurrency8
        '
        Me.labelCurrency8.AutoSize = True
        Me.labelCurrency8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelCurrency8.Location = New System.Drawing.Point(97, 104)
        Me.labelCurrency8.Name = "labelCurrency8"
        Me.labelCurrency8.Size = New System.Drawing.Size(10, 17)
        Me.labelCurrency8.TabIndex = 55
        Me.labelCurrency8.Text = "£"
        Me.labelCurrency8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelCurrency8.UseCompatibleTextRendering = True
        '
        'labelCurrency7
        '
        Me.labelCurrency7.AutoSize = True
        Me.labelCurrency7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelCurrency7.Location = New System.Drawing.Point(97, 130)
        Me.labelCurrency7.Name = "labelCurrency7"
        Me.labelCurrency7.Size = New System.Drawing.Size(10, 17)
        Me.labelCurrency7.TabIndex = 54
        Me.labelCurrency7.Text = "£"
        Me.labelCurrency7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelCurrency7.UseCompatibleTextRendering = True
        '
        'labelCurrency6
        '
        Me.labelCurrency6.AutoSize = True
        Me.labelCurrency6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelCurrency6.Location = New System.Drawing.Point(97, 78)
        Me.labelCurrency6.Name = "labelCurrency6"
        Me.labelCurrency6.Size = New System.Drawing.Size(10, 17)
        Me.labelCurrency6.TabIndex = 53
        Me.labelCurrency6.Text = "£"
        Me.labelCurrency6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelCurrency6.UseCompatibleTextRendering = True
        '
        'labelCurrency5
        '
        Me.labelCurrency5.AutoSize = True
        Me.labelCurrency5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelCurrency5.Location = New System.Drawing.Point(97, 48)
        Me.labelCurrency5.Name = "labelCurrency5"
        Me.labelCurrency5.Size = New System.Drawing.Size(10, 17)
        Me.labelCurrency5.TabIndex = 52
        Me.labelCurrency5.Text = "£"
        Me.labelCurrency5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelCurrency5.UseCompatibleTextRendering = True
        '
        'labelGrossProfit
        '
        Me.labelGrossProfit.AutoSize = True
        Me.labelGrossProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.labelGrossProfit.ForeColor = System.Drawing.Color.Purple
        Me.labelGrossProfit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelGrossProfit.Location = New System.Drawing.Point(239, 104)
        Me.labelGrossProfit.Name = "labelGrossProfit"
        Me.labelGrossProfit.Size = New System.Drawing.Size(86, 15)
        Me.labelGrossProfit.TabIndex = 51
        Me.labelGrossProfit.Text = "Projected profit"
        '
        'postageAmountCalTextBox
        '
        Me.postageAmountCalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.postageAmountCalTextBox.Location = New System.Drawing.Point(113, 103)
        Me.postageAmountCalTextBox.Name = "postageAmountCalTextBox"
        Me.postageAmountCalTextBox.ReadOnly = True
        Me.postageAmountCalTextBox.Size = New System.Drawing.Size(90, 20)
        Me.postageAmountCalTextBox.TabIndex = 46
        Me.postageAmountCalTextBox.Text = "0.00"
        '
        'labelPostageAndPacking
        '
        Me.labelPostageAndPacking.AutoSize = True
        Me.labelPostageAndPacking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.labelPostageAndPacking.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelPostageAndPacking.Location = New System.Drawing.Point(10, 97)
        Me.labelPostageAndPacking.Name = "labelPostageAndPacking"
        Me.labelPostageAndPacking.Size = New System.Drawing.Size(67, 26)
        Me.labelPostageAndPacking.TabIndex = 45
        Me.labelPostageAndPacking.Text = "Postage and Packing"
        '
        'netProfitCalTextBox
        '
        Me.netProfitCalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.netProfitCalTextBox.Location = New System.Drawing.Point(342, 129)
        Me.netProfitCalTextBox.Name = "netProfitCalTextBox"
        Me.netProfitCalTextBox.ReadOnly = True
        Me.netProfitCalTextBox.Size = New System.Drawing.Size(90, 20)
        Me.netProfitCalTextBox.TabIndex = 36
        Me.netProfitCalTextBox.Text = "0.00"
        AddHandler Me.netProfitCalTextBox.TextChanged, New System.EventHandler(AddressOf Me.HighlightOnTextChanged)
        '
        'labelTotalProfit
        '
        Me.labelTotalProfit.AutoSize = True
        Me.labelTotalProfit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.labelTotalProfit.ForeColor = System.Drawing.Color.Purple
        Me.labelTotalProfit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelTotalProfit.Location = New System.Drawing.Point(239, 129)
        Me.labelTotalProfit.Name = "labelTotalProfit"
        Me.labelTotalProfit.Size = New System.Drawing.Size(71, 15)
        Me.labelTotalProfit.TabIndex = 35
        Me.labelTotalProfit.Text = "Net Profit"
        '
        'finalValueFeeCalTextBox
        '
        Me.finalValueFeeCalTextBox.Location = New System.Drawing.Point(113, 129)
        Me.finalValueFeeCalTextBox.Name = "finalValueFeeCalTextBox"
        Me.finalValueFeeCalTextBox.ReadOnly = True
        Me.finalValueFeeCalTextBox.Size = New System.Drawing.Size(90, 20)
        Me.finalValueFeeCalTextBox.TabIndex = 28
        Me.finalValueFeeCalTextBox.Text = "0.00"
        '
        'labelFinalValueFee
        '
        Me.labelFinalValueFee.AutoSize = True
        Me.labelFinalValueFee.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelFinalValueFee.Location = New System.Drawing.Point(10, 132)
        Me.labelFinalValueFee.Name = "labelFinalValueFee"
        Me.labelFinalValueFee.Size = New System.Drawing.Size(83, 13)
        Me.labelFinalValueFee.TabIndex = 29
        Me.labelFinalValueFee.Text = "Final Value Fee"
        '
        'listingFeeCalTextBox
        '
        Me.listingFeeCalTextBox.Location = New System.Drawing.Point(113, 47)
        Me.listingFeeCalTextBox.Name = "listingFeeCalTextBox"
        Me.listingFeeCalTextBox.ReadOnly = True
        Me.listingFeeCalTextBox.Size = New System.Drawing.Size(90, 20)
        Me.listingFeeCalTextBox.TabIndex = 12
        Me.listingFeeCalTextBox.Text = "0.00"
        AddHandler Me.listingFeeCalTextBox.Validating, New System.ComponentModel.CancelEventHandler(AddressOf Me.listingFees_Validating)
        '
        'labelListingFee
        '
        Me.labelListingFee.AutoSize = True
        Me.labelListingFee.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelListingFee.Location = New System.Drawing.Point(10, 50)
        Me.labelListingFee.Name = "labelListingFee"
        Me.labelListingFee.Size = New System.Drawing.Size(61, 13)
        Me.labelListingFee.TabIndex = 13
        Me.labelListingFee.Text = "Listing fee"
        '
        'extraFeaturesCalTextBox
        '
        Me.extraFeaturesCalTextBox.Location = New System.Drawing.Point(113, 77)
        Me.extraFeaturesCalTextBox.Name = "extraFeaturesCalTextBox"
        Me.extraFeaturesCalTextBox.ReadOnly = True
        Me.extraFeaturesCalTextBox.Size = New System.Drawing.Size(90, 20)
        Me.extraFeaturesCalTextBox.TabIndex = 16
        Me.extraFeaturesCalTextBox.Text = "0.00"
        '
        'labelExtraFeatures
        '
        Me.labelExtraFeatures.AutoSize = True
        Me.labelExtraFeatures.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelExtraFeatures.Location = New System.Drawing.Point(10, 80)
        Me.labelExtraFeatures.Name = "labelExtraFeatures"
        Me.labelExtraFeatures.Size = New System.Drawing.Size(78, 13)
        Me.labelExtraFeatures.TabIndex = 17
        Me.labelExtraFeatures.Text = "Extra Features"
        '
        'labelTotalFees
        '
        Me.labelTotalFees.AutoSize = True
        Me.labelTotalFees.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.labelTotalFees.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelTotalFees.Location = New System.Drawing.Point(239, 62)
        Me.labelTotalFees.Name = "labelTotalFees"
        Me.labelTotalFees.Size = New System.Drawing.Size(71, 13)
        Me.labelTotalFees.TabIndex = 21
        Me.labelTotalFees.Text = "Total eBay fees"
        '
        'totalEbayFeesCalTextBox
        '
        Me.totalEbayFeesCalTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.totalEbayFeesCalTextBox.Location = New System.Drawing.Point(342, 59)
        Me.totalEbayFeesCalTextBox.Name = "totalEbayFeesCalTextBox"
        Me.totalEbayFeesCalTextBox.ReadOnly = True
        Me.totalEbayFeesCalTextBox.Size = New System.Drawing.Size(90, 20)
        Me.totalEbayFeesCalTextBox.TabIndex = 20
        Me.totalEbayFeesCalTextBox.Text = "0.00"
        '
        'grossProfitCalTextBox
        '
        Me.grossProfitCalTextBox.Location = New System.Drawing.Point(342, 104)
        Me.grossProfitCalTextBox.Name = "grossProfitCalTextBox"
        Me.grossProfitCalTextBox.ReadOnly = True
        Me.grossProfitCalTextBox.Size = New System.Drawing.Size(90, 20)
        Me.grossProfitCalTextBox.TabIndex = 25
        Me.grossProfitCalTextBox.Text = "0.00"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.usingTurboListerCheckBox)
        Me.GroupBox3.Controls.Add(Me.highlightCheckBox)
        Me.GroupBox3.Controls.Add(Me.scheduledListingsCheckBox)
        Me.GroupBox3.Controls.Add(Me.boldCheckBox)
        Me.GroupBox3.Controls.Add(Me.itemSubtitleCheckBox)
        Me.GroupBox3.Controls.Add(Me.listingDesignerCheckBox)
        Me.GroupBox3.Controls.Add(Me.galleryCheckBox)
        Me.GroupBox3.Controls.Add(Me.usingSellerManagerProCheckBox)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 92)
        Me.GroupBox3.Name = "groupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(362, 164)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Enhancements"
        '
        'usingTurboListerCheckBox
        '
        Me.usingTurboListerCheckBox.AutoSize = True
        Me.usingTurboListerCheckBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.usingTurboListerCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.usingTurboListerCheckBox.Location = New System.Drawing.Point(232, 17)
        Me.usingTurboListerCheckBox.Name = "usingTurboListerCheckBox"
        Me.usingTurboListerCheckBox.Size = New System.Drawing.Size(112, 17)
        Me.usingTurboListerCheckBox.TabIndex = 13
        Me.usingTurboListerCheckBox.Text = "Using Turbo Lister"
        '
        'highlightCheckBox
        '
        Me.highlightCheckBox.AutoSize = True
        Me.highlightCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.highlightCheckBox.Location = New System.Drawing.Point(10, 138)
        Me.highlightCheckBox.Name = "highlightCheckBox"
        Me.highlightCheckBox.Size = New System.Drawing.Size(67, 17)
        Me.highlightCheckBox.TabIndex = 11
        Me.highlightCheckBox.Text = "Highlight"
        AddHandler Me.highlightCheckBox.MouseEnter, New System.EventHandler(AddressOf Me.highlightCheckBox_MouseEnter)
        '
        'scheduledListingsCheckBox
        '
        Me.scheduledListingsCheckBox.AutoSize = True
        Me.scheduledListingsCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.scheduledListingsCheckBox.Location = New System.Drawing.Point(232, 138)
        Me.scheduledListingsCheckBox.Name = "scheduledListingsCheckBox"
        Me.scheduledListingsCheckBox.Size = New System.Drawing.Size(115, 17)
        Me.scheduledListingsCheckBox.TabIndex = 4
        Me.scheduledListingsCheckBox.Text = "Scheduled listings"
        AddHandler Me.scheduledListingsCheckBox.MouseEnter, New System.EventHandler(AddressOf Me.scheduledListingsCheckBox_MouseEnter)
        '
        'boldCheckBox
        '
        Me.boldCheckBox.AutoSize = True
        Me.boldCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.boldCheckBox.Location = New System.Drawing.Point(10, 92)
        Me.boldCheckBox.Name = "boldCheckBox"
        Me.boldCheckBox.Size = New System.Drawing.Size(47, 17)
        Me.boldCheckBox.TabIndex = 3
        Me.boldCheckBox.Text = "Bold"
        AddHandler Me.boldCheckBox.MouseEnter, New System.EventHandler(AddressOf Me.boldCheckBox_MouseEnter)
        '
        'itemSubtitleCheckBox
        '
        Me.itemSubtitleCheckBox.AutoSize = True
        Me.itemSubtitleCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.itemSubtitleCheckBox.Location = New System.Drawing.Point(232, 92)
        Me.itemSubtitleCheckBox.Name = "itemSubtitleCheckBox"
        Me.itemSubtitleCheckBox.Size = New System.Drawing.Size(84, 17)
        Me.itemSubtitleCheckBox.TabIndex = 8
        Me.itemSubtitleCheckBox.Text = "Item subtitle"
        AddHandler Me.itemSubtitleCheckBox.MouseEnter, New System.EventHandler(AddressOf Me.itemSubtitleCheckBox_MouseEnter)
        '
        'listingDesignerCheckBox
        '
        Me.listingDesignerCheckBox.AutoSize = True
        Me.listingDesignerCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.listingDesignerCheckBox.Location = New System.Drawing.Point(232, 115)
        Me.listingDesignerCheckBox.Name = "listingDesignerCheckBox"
        Me.listingDesignerCheckBox.Size = New System.Drawing.Size(101, 17)
        Me.listingDesignerCheckBox.TabIndex = 7
        Me.listingDesignerCheckBox.Text = "Listing Designer"
        AddHandler Me.listingDesignerCheckBox.MouseEnter, New System.EventHandler(AddressOf Me.listingDesignerCheckBox_MouseEnter)
        '
        'galleryCheckBox
        '
        Me.galleryCheckBox.AutoSize = True
        Me.galleryCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.galleryCheckBox.Location = New System.Drawing.Point(10, 115)
        Me.galleryCheckBox.Name = "galleryCheckBox"
        Me.galleryCheckBox.Size = New System.Drawing.Size(58, 17)
        Me.galleryCheckBox.TabIndex = 6
        Me.galleryCheckBox.Text = "Gallery"
        AddHandler Me.galleryCheckBox.MouseEnter, New System.EventHandler(AddressOf Me.galleryCheckBox_MouseEnter)
        '
        'usingSellerManagerProCheckBox
        '
        Me.usingSellerManagerProCheckBox.AutoSize = True
        Me.usingSellerManagerProCheckBox.ForeColor = System.Drawing.Color.Red
        Me.usingSellerManagerProCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.usingSellerManagerProCheckBox.Location = New System.Drawing.Point(10, 17)
        Me.usingSellerManagerProCheckBox.Name = "usingSellerManagerProCheckBox"
        Me.usingSellerManagerProCheckBox.Size = New System.Drawing.Size(146, 17)
        Me.usingSellerManagerProCheckBox.TabIndex = 4
        Me.usingSellerManagerProCheckBox.Text = "Using Seller Manager Pro"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me._numberOfItems)
        Me.GroupBox2.Controls.Add(Me.labelNumberOfItems)
        Me.GroupBox2.Controls.Add(Me._startingBid)
        Me.GroupBox2.Controls.Add(Me.labelCurrency1)
        Me.GroupBox2.Controls.Add(Me.itemSoldRadioButton)
        Me.GroupBox2.Controls.Add(Me.itemNotSoldRadioButton)
        Me.GroupBox2.Controls.Add(Me.labelStartingBid)
        Me.GroupBox2.Location = New System.Drawing.Point(227, 12)
        Me.GroupBox2.Name = "groupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(341, 73)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Before Auction"
        '
        '_startingBid
        '
        Me._startingBid.DecimalPlaces = 2
        Me._startingBid.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me._startingBid.Location = New System.Drawing.Point(113, 17)
        Me._startingBid.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me._startingBid.Name = "startingBidNumericUpDown"
        Me._startingBid.Size = New System.Drawing.Size(104, 20)
        Me._startingBid.TabIndex = 23
        Me._startingBid.ThousandsSeparator = True
        AddHandler Me._startingBid.Validating, New System.ComponentModel.CancelEventHandler(AddressOf Me.startingBid_Validating)
        '
        'labelCurrency1
        '
        Me.labelCurrency1.AutoSize = True
        Me.labelCurrency1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelCurrency1.Location = New System.Drawing.Point(97, 17)
        Me.labelCurrency1.Name = "labelCurrency1"
        Me.labelCurrency1.Size = New System.Drawing.Size(10, 17)
        Me.labelCurrency1.TabIndex = 18
        Me.labelCurrency1.Text = "£"
        Me.labelCurrency1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.labelCurrency1.UseCompatibleTextRendering = True
        '
        'itemSoldRadioButton
        '
        Me.itemSoldRadioButton.AutoSize = True
        Me.itemSoldRadioButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.itemSoldRadioButton.Location = New System.Drawing.Point(239, 27)
        Me.itemSoldRadioButton.Name = "itemSoldRadioButton"
        Me.itemSoldRadioButton.Size = New System.Drawing.Size(80, 17)
        Me.itemSoldRadioButton.TabIndex = 28
        Me.itemSoldRadioButton.Text = "Item sold"
        Me.itemSoldRadioButton.UseVisualStyleBackColor = True
        AddHandler Me.itemSoldRadioButton.Click, New System.EventHandler(AddressOf Me.itemSoldRadioButton_Click)
        '
        'itemNotSoldRadioButton
        '
        Me.itemNotSoldRadioButton.AutoSize = True
        Me.itemNotSoldRadioButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.itemNotSoldRadioButton.Location = New System.Drawing.Point(239, 10)
        Me.itemNotSoldRadioButton.Name = "itemNotSoldRadioButton"
        Me.itemNotSoldRadioButton.Size = New System.Drawing.Size(92, 17)
        Me.itemNotSoldRadioButton.TabIndex = 27
        Me.itemNotSoldRadioButton.Text = "Item not sold"
        Me.itemNotSoldRadioButton.UseVisualStyleBackColor = True
        AddHandler Me.itemNotSoldRadioButton.Click, New System.EventHandler(AddressOf Me.itemNotSoldRadioButton_Click)
        '
        'labelStartingBid
        '
        Me.labelStartingBid.AutoSize = True
        Me.labelStartingBid.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.labelStartingBid.Location = New System.Drawing.Point(9, 19)
        Me.labelStartingBid.Name = "labelStartingBid"
        Me.labelStartingBid.Size = New System.Drawing.Size(57, 13)
        Me.labelStartingBid.TabIndex = 11
        Me.labelStartingBid.Text = "Starting bid"
        '
        'calculateButton
        '
        Me.calculateButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.calculateButton.ForeColor = System.Drawing.Color.Blue
        Me.calculateButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.calculateButton.Location = New System.Drawing.Point(461, 343)
        Me.calculateButton.Name = "calculateButton"
        Me.calculateButton.Size = New System.Drawing.Size(107, 89)
        Me.calculateButton.TabIndex = 32
        Me.calculateButton.Text = "&Calculate"
        AddHandler Me.calculateButton.Click, New System.EventHandler(AddressOf Me.CalculateFees)
        '
        '_errorProvider
        '
        Me._errorProvider.ContainerControl = Me
        '
        '_toolTip
        '
        Me._toolTip.IsBalloon = True
        '
        'groupBox7
        '
        Me.groupBox7.Controls.Add(Me._pictureCostLabel)
        Me.groupBox7.Controls.Add(Me._pictureFeesLabel)
        Me.groupBox7.Controls.Add(Me._picturePanel)
        Me.groupBox7.Controls.Add(Me._label)
        Me.groupBox7.Controls.Add(Me._addPictures)
        Me.groupBox7.Controls.Add(Me._numberOfPictures)
        Me.groupBox7.Location = New System.Drawing.Point(381, 92)
        Me.groupBox7.Name = "groupBox7"
        Me.groupBox7.Size = New System.Drawing.Size(187, 164)
        Me.groupBox7.TabIndex = 37
        Me.groupBox7.TabStop = False
        Me.groupBox7.Text = "Picture Options"
        '
        '_pictureCostLabel
        '
        Me._pictureCostLabel.AutoSize = True
        Me._pictureCostLabel.ForeColor = System.Drawing.Color.Blue
        Me._pictureCostLabel.Location = New System.Drawing.Point(119, 61)
        Me._pictureCostLabel.Name = "pictureCostLabel"
        Me._pictureCostLabel.Size = New System.Drawing.Size(46, 13)
        Me._pictureCostLabel.TabIndex = 28
        Me._pictureCostLabel.Text = "label1"
        '
        '_pictureFeesLabel
        '
        Me._pictureFeesLabel.AutoSize = True
        Me._pictureFeesLabel.Location = New System.Drawing.Point(88, 43)
        Me._pictureFeesLabel.Name = "pictureFeesLabel"
        Me._pictureFeesLabel.Size = New System.Drawing.Size(93, 13)
        Me._pictureFeesLabel.TabIndex = 27
        Me._pictureFeesLabel.Text = "Estimated no. days"
        '
        '_picturePanel
        '
        Me._picturePanel.Controls.Add(Me.picturePackCheckBox)
        Me._picturePanel.Controls.Add(Me.superSizeImageCheckBox)
        Me._picturePanel.Controls.Add(Me.pictureShowCheckBox)
        Me._picturePanel.Enabled = False
        Me._picturePanel.Location = New System.Drawing.Point(6, 89)
        Me._picturePanel.Name = "panel1"
        Me._picturePanel.Size = New System.Drawing.Size(116, 69)
        Me._picturePanel.TabIndex = 23
        '
        'picturePackCheckBox
        '
        Me.picturePackCheckBox.AutoSize = True
        Me.picturePackCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picturePackCheckBox.Location = New System.Drawing.Point(5, 3)
        Me.picturePackCheckBox.Name = "picturePackCheckBox"
        Me.picturePackCheckBox.Size = New System.Drawing.Size(87, 17)
        Me.picturePackCheckBox.TabIndex = 23
        Me.picturePackCheckBox.Text = "Picture pack"
        AddHandler Me.picturePackCheckBox.MouseEnter, New System.EventHandler(AddressOf Me.picturePackCheckBox_MouseEnter)
        AddHandler Me.picturePackCheckBox.CheckedChanged, New System.EventHandler(AddressOf Me.picturePackCheckBox_CheckedChanged)
        '
        'superSizeImageCheckBox
        '
        Me.superSizeImageCheckBox.AutoSize = True
        Me.superSizeImageCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.superSizeImageCheckBox.Location = New System.Drawing.Point(5, 49)
        Me.superSizeImageCheckBox.Name = "superSizeImageCheckBox"
        Me.superSizeImageCheckBox.Size = New System.Drawing.Size(109, 17)
        Me.superSizeImageCheckBox.TabIndex = 13
        Me.superSizeImageCheckBox.Text = "Super-size image"
        AddHandler Me.superSizeImageCheckBox.MouseEnter, New System.EventHandler(AddressOf Me.superSizeImageCheckBox_MouseEnter)
        '
        'pictureShowCheckBox
        '
        Me.pictureShowCheckBox.AutoSize = True
        Me.pictureShowCheckBox.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.pictureShowCheckBox.Location = New System.Drawing.Point(5, 26)
        Me.pictureShowCheckBox.Name = "pictureShowCheckBox"
        Me.pictureShowCheckBox.Size = New System.Drawing.Size(89, 17)
        Me.pictureShowCheckBox.TabIndex = 12
        Me.pictureShowCheckBox.Text = "Picture show"
        AddHandler Me.pictureShowCheckBox.MouseEnter, New System.EventHandler(AddressOf Me.pictureShowCheckBox_MouseEnter)
        '
        '_label
        '
        Me._label.AutoSize = True
        Me._label.Location = New System.Drawing.Point(8, 53)
        Me._label.Name = "or price of"
        Me._label.Size = New System.Drawing.Size(56, 26)
        Me._label.TabIndex = 16
        Me._label.Text = "+"
        '
        '_addPictures
        '
        Me._addPictures.AutoSize = True
        Me._addPictures.ForeColor = System.Drawing.Color.DeepPink
        Me._addPictures.Location = New System.Drawing.Point(9, 17)
        Me._addPictures.Name = "addPicturesCheckBox"
        Me._addPictures.Size = New System.Drawing.Size(134, 17)
        Me._addPictures.TabIndex = 15
        Me._addPictures.Text = "Add Pictures to  Listing"
        Me._addPictures.UseVisualStyleBackColor = True
        AddHandler Me._addPictures.CheckedChanged, New System.EventHandler(AddressOf Me.addPicturesCheckBox_CheckedChanged)
        '
        '_numberOfPictures
        '
        Me._numberOfPictures.Location = New System.Drawing.Point(70, 59)
        Me._numberOfPictures.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me._numberOfPictures.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me._numberOfPictures.Name = "numericUpDown5"
        Me._numberOfPictures.Size = New System.Drawing.Size(41, 20)
        Me._numberOfPictures.TabIndex = 14
        Me._numberOfPictures.Value = New Decimal(New Integer() {1, 0, 0, 0})
        AddHandler Me._numberOfPictures.ValueChanged, New System.EventHandler(AddressOf Me.numberOfPictures_ValueChanged)
        '
        'FeeCalculatorForm
        '
        Me.AcceptButton = Me.calculateButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(581, 506)
        Me.Controls.Add(Me.groupBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.clearAllButton)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.calculateButton)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ManualForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fee Calculator - manually"
        Me.TopMost = True
        CType(Me._numberOfItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me._postage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me._startingBid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._errorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBox7.ResumeLayout(False)
        Me.groupBox7.PerformLayout()
        Me._picturePanel.ResumeLayout(False)
        Me._picturePanel.PerformLayout()
        CType(Me._numberOfPictures, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
