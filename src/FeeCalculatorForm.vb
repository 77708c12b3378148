' Turns a listing's starting bid, item count, postage, selected site and ticked options into fee
' and profit figures on the form. CalculateFees runs the three validators in order, then builds a
' listing fee, an extra-features total, picture fees and a final value fee from banded rules and
' values in _settingsStore. It writes each figure to a read-only text box through
' FormatAsCurrency. The per-site branches match ItemAuctionType against two exact strings, so any
' other selection leaves those fees at zero. Handlers keep the picture options consistent, record
' whether the item sold, and show fee tooltips when the mouse enters an option.
Partial Public Class FeeCalculatorForm
#Region "Declarations"

    Private ReadOnly _settingsForm As SettingsForm
    Private ReadOnly _settingsStore As XmlSettingsStore

    ''' <summary>
    ''' The store must be assigned before RefreshPictureFees runs, and that call also needs the
    ''' controls that InitializeComponent creates, so these steps cannot be reordered.
    ''' </summary>
    Public Sub New(ByVal settingsForm As SettingsForm, ByVal settingsStore As XmlSettingsStore)
        _settingsForm = settingsForm
        _settingsStore = settingsStore
        InitializeComponent()
        RefreshPictureFees()
    End Sub

    ''' <summary>
    ''' Starts as False, so an item counts as unsold until one of the radio buttons is clicked. Only
    ''' the Click handlers change it.
    ''' </summary>
    Private _isItemSold As Boolean 'Set by the item sold / item not sold radio buttons

    Private ReadOnly Property ItemAuctionType() As String
        Get
            ' With nothing selected, Convert.ToString gives an empty string, which matches neither
            ' site name, so every site-dependent fee stays 0.
            Return Convert.ToString(Me.auctionTypeComboBox.SelectedItem)
        End Get
    End Property

    Private Property PostageFee() As Decimal
        Get
            Return Me._postage.Value
        End Get
        Set(ByVal value As Decimal)
            Me._postage.Value = value
        End Set
    End Property

    Private Property StartingAmount() As Decimal
        Get
            Return Me._startingBid.Value
        End Get
        Set(ByVal value As Decimal)
            Me._startingBid.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Every figure goes through this format, and HighlightOnTextChanged later parses the net
    ''' profit text with Decimal.Parse, so CurrencyFormat must produce text that Decimal.Parse
    ''' accepts.
    ''' </summary>
    Private Shared Function FormatAsCurrency(ByVal value As Decimal) As String
        Return String.Format(CharCodeConverter.CurrencyFormat, value)
    End Function

#End Region

#Region "Methods"

    ''' <summary>
    ''' Validate input.
    ''' </summary>
    ''' <returns>True or False.</returns>
    Private Function IsStartingAmountValid() As Boolean
        ' Only zero is rejected; any other value the control allows passes.
        Dim output As Boolean = False

        ' Do not allow zero bids.
        If _startingBid.Value = 0 Then
            _errorProvider.SetError(_startingBid, CharCodeConverter.ZeroBidError)
        Else
            _errorProvider.SetError(_startingBid, "")
            StartingAmount = _startingBid.Value

            output = True
        End If

        Return output
    End Function

    ''' <summary>
    ''' Validate input.
    ''' </summary>
    ''' <returns>True or False.</returns>
    Private Function IsPostageAmountValid() As Boolean
        ' May be used later on to apply rules
        '   e.g. postage cannot be greater than x value
        _errorProvider.SetError(_postage, "")
        ' No rule can fail yet, so postage never blocks a calculation; the call only clears any
        ' earlier error icon.
        PostageFee = _postage.Value

        Return True
    End Function

    ''' <summary>
    ''' Validate input.
    ''' </summary>
    ''' <returns>True or False.</returns>
    Private Function IsListingFeeValid() As Boolean
        ' With the override unticked the box is not checked at all and the result is True.
        Dim output As Boolean = False

        Dim amount As Decimal ' dummy variable. Used by TryParse function
        If overrideListingFeeCheckBox.Checked Then
            If String.IsNullOrEmpty(listingFeeCalTextBox.Text) Then
                _errorProvider.SetError(listingFeeCalTextBox, CharCodeConverter.ListingFeeRequiredError)
            ElseIf Not Decimal.TryParse(listingFeeCalTextBox.Text, amount) Then
                _errorProvider.SetError(listingFeeCalTextBox, CharCodeConverter.ListingFeeFormatError)
            ElseIf Decimal.Parse(listingFeeCalTextBox.Text) < 0 Then
                _errorProvider.SetError(listingFeeCalTextBox, CharCodeConverter.ListingFeeNegativeError)
            Else
                _errorProvider.SetError(listingFeeCalTextBox, "")

                output = True
            End If

            Return output
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Shows a balloon which displays information on how the price is calculated.
    ''' </summary>
    ''' <param name="sender">The sender of the event.</param>
    Private Sub ShowPriceInfo(ByVal sender As Object)
        'determines if the information is shown to the user or not
        If _settingsForm.ShowDetails = False Then
            ' Tooltips are only shown when the settings form's ShowDetails flag is set.
            Exit Sub
        End If

        _toolTip.RemoveAll()
        _toolTip.ReshowDelay = 500

        ' The sender must be a Control, or reading item.Name throws. cmb is Nothing for every
        ' non-ComboBox sender and is only used in the ComboBox branch.
        Dim item As Control = TryCast(sender, Control)
        Dim cmb As ComboBox = TryCast(sender, ComboBox)

        Dim ctrlName As String = item.Name
        Dim typeName As String = sender.GetType().Name
        Dim selText As String = item.Text
        ' Derives the settings key stem by cutting the control name at its type name, e.g.
        ' "boldCheckBox" with type "CheckBox" gives "bold". If the type name is absent from the
        ' control name, IndexOf returns -1 and Substring throws.
        Dim itemName As String = ctrlName.Substring(0, ctrlName.IndexOf(typeName))

        'these are the values to be displayed to the user. Initialized as 0.
        Dim install As Decimal = 0
        Dim insert As Decimal = 0

        Select Case typeName
            Case "ComboBox"
                Try
                    ' A numeric selection is treated as a size count, e.g. "3" gives three times
                    ' each per-unit size fee. Text that is not a number throws FormatException,
                    ' which sends control to the named-item lookup instead.
                    Convert.ToInt32(cmb.SelectedItem) 'If the value is a number execute, if not go to catch block and look for the given item.
                    install = DirectCast(_settingsStore.SecondaryValues(CharCodeConverter.SizeInstallFeeKey), Decimal) * Convert.ToInt16(cmb.SelectedItem)
                    insert = DirectCast(_settingsStore.SecondaryValues(CharCodeConverter.SizeInsertFeeKey), Decimal) * Convert.ToInt16(cmb.SelectedItem)
                Catch ex As FormatException
                    ' Only the super-size entry has its own fees; any other non-numeric entry
                    ' shows both costs as 0.
                    Select Case cmb.SelectedItem.ToString()
                        Case CharCodeConverter.SuperSizeItemName
                            install = DirectCast(_settingsStore.SecondaryValues(CharCodeConverter.SuperSizeInstallFeeKey), Decimal)
                            insert = DirectCast(_settingsStore.SecondaryValues(CharCodeConverter.SuperSizeInsertFeeKey), Decimal)
                    End Select
                Finally
                    ' Finally runs after either path, so the tooltip is shown for numeric and
                    ' named selections alike, with the amounts left at 0 when nothing matched.
                    _toolTip.ToolTipTitle = cmb.SelectedItem.ToString()
                    _toolTip.SetToolTip(item, ".")
                    'Sets the message and displays it to the user
                    _toolTip.Show(CharCodeConverter.InstallationCostCaption & String.Format(CharCodeConverter.InstallationCostFormat, install) & CharCodeConverter.InsertionCostCaption & String.Format(CharCodeConverter.InsertionCostFormat, insert), item, 2500)
                End Try
            Case Else
                Dim value As String = ""
                Select Case selText
                    Case CharCodeConverter.BoldItemText
                        _toolTip.ToolTipTitle = "Information" 'Sets the title to the user
                        _toolTip.SetToolTip(item, "Hover over the 'Bold' box to bold the item title in search results." & Environment.NewLine & "No fee will be applied.") 'Sets the message 
                    Case Else
                        ' Each part of the message is added only if its key exists, so an option
                        ' with no stored fees gets a tooltip with an empty message.
                        If _settingsStore.SecondaryValues.ContainsKey(itemName & CharCodeConverter.AdditionalFeeSuffix) Then
                            value = CharCodeConverter.AdditionalFeeCaption & String.Format(CharCodeConverter.AdditionalFeeFormat, _settingsStore.SecondaryValues(itemName & CharCodeConverter.AdditionalFeeSuffix))
                        End If
                        If _settingsStore.SecondaryValues.ContainsKey(itemName & CharCodeConverter.InsertionFeeSuffix) Then
                            value = value & CharCodeConverter.InsertionFeeCaption & String.Format(CharCodeConverter.InsertionFeeFormat, _settingsStore.SecondaryValues(itemName & CharCodeConverter.InsertionFeeKeySuffix))
                        End If
                        'Sets the title of user as the name of checkbox
                        _toolTip.ToolTipTitle = item.Text
                        'Sets the strings as a message and displays it to the user
                        _toolTip.SetToolTip(item, value)
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Updates the picture fee information from the stored fee values.
    ''' </summary>
    Public Sub RefreshPictureFees()
        ' Public so the label can be rebuilt after the stored values change. It also calls the
        ' picture-count handler directly, so the cost label is refreshed without waiting for a
        ' value change.
        _pictureFeesLabel.Text = CharCodeConverter.PictureFeesPrefix & DirectCast(_settingsStore.PrimaryValues(CharCodeConverter.PicturePriceKey), Decimal) & CharCodeConverter.PictureFeesSeparator & DirectCast(_settingsStore.PrimaryValues(CharCodeConverter.FreePicturesKey), Decimal) & CharCodeConverter.PictureFeesSuffix
        numberOfPictures_ValueChanged(Me, New EventArgs())
    End Sub

    ''' <summary>
    ''' Calculates the listing fee, extra features, final value fee, total eBay fees and profit.
    ''' </summary>
    ''' <param name="sender">The sender</param>
    ''' <param name="e">Event arguments</param>
    Private Sub CalculateFees(ByVal sender As Object, ByVal e As EventArgs)
        Dim amount, listingFee, pictureFees, extraFeatures, finalValueFee, totalFees As Decimal

        ' AndAlso stops at the first failure, so when the starting bid is zero the postage and
        ' listing-fee checks do not run and their error icons keep their previous state.
        Dim isValid As Boolean = IsStartingAmountValid() AndAlso IsPostageAmountValid() AndAlso IsListingFeeValid()
        If Not isValid Then
            MessageBox.Show(CharCodeConverter.ValidationErrorMessage, CharCodeConverter.ValidationErrorTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Else
            ' Every band below is picked from the pack total, not the unit price: a bid of 20.00
            ' for 3 items gives 60.00, which falls in the 50 to 499.99 band, so a UK listing fee
            ' of 0.09.
            amount = StartingAmount * _numberOfItems.Value
            listingFee = 0
            pictureFees = 0
            extraFeatures = 0
            finalValueFee = 0

            ' The listing fee depends on how much the starting bid is,
            '   and total number of items on sale
            If amount >= 500 Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    listingFee = 0.11D
                ElseIf ItemAuctionType = "Germany eBay" Then
                    listingFee = 0.33D
                End If
            ElseIf amount >= 50 And amount <= 499.99D Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    listingFee = 0.09D
                ElseIf ItemAuctionType = "Germany eBay" Then
                    listingFee = 0.27D
                End If
            ElseIf amount >= 10 And amount <= 49.99D Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    listingFee = 0.07D
                ElseIf ItemAuctionType = "Germany eBay" Then
                    listingFee = 0.21D
                End If
            ElseIf amount >= 5 And amount <= 9.99D Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    listingFee = 0.05D
                ElseIf ItemAuctionType = "Germany eBay" Then
                    listingFee = 0.15D
                End If
            ElseIf amount >= 0.01D And amount <= 4.99D Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    listingFee = 0.03D
                ElseIf ItemAuctionType = "Germany eBay" Then
                    listingFee = 0.09D
                End If
            End If

            ' The override replaces the banded fee with the typed value, which IsListingFeeValid
            ' has already checked, and rewrites the box in currency format.
            If overrideListingFeeCheckBox.Checked Then
                listingFee = Decimal.Parse(listingFeeCalTextBox.Text)
                listingFeeCalTextBox.Text = FormatAsCurrency(listingFee)
            Else
                listingFeeCalTextBox.Text = FormatAsCurrency(listingFee)
            End If

            ' Fees which are charged by extra features,
            '   if the auctioneers decide to go for those
            If boldCheckBox.Checked Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("boldFee"), Decimal)
                ElseIf ItemAuctionType = "Germany eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("boldFeeDE"), Decimal)
                End If
            End If
            ' The gallery charge uses the same bands as the listing fee, with the same amount for
            ' both sites.
            If galleryCheckBox.Checked Then
                If amount >= 500 Then
                    If ItemAuctionType = "United Kingdom eBay" Then
                        extraFeatures += 0.11D
                    ElseIf ItemAuctionType = "Germany eBay" Then
                        extraFeatures += 0.11D
                    End If
                ElseIf amount >= 50 And amount <= 499.99D Then
                    If ItemAuctionType = "United Kingdom eBay" Then
                        extraFeatures += 0.09D
                    ElseIf ItemAuctionType = "Germany eBay" Then
                        extraFeatures += 0.09D
                    End If
                ElseIf amount >= 10 And amount <= 49.99D Then
                    If ItemAuctionType = "United Kingdom eBay" Then
                        extraFeatures += 0.07D
                    ElseIf ItemAuctionType = "Germany eBay" Then
                        extraFeatures += 0.07D
                    End If
                ElseIf amount >= 5 And amount <= 9.99D Then
                    If ItemAuctionType = "United Kingdom eBay" Then
                        extraFeatures += 0.05D
                    ElseIf ItemAuctionType = "Germany eBay" Then
                        extraFeatures += 0.05D
                    End If
                ElseIf amount >= 0.01D And amount <= 4.99D Then
                    If ItemAuctionType = "United Kingdom eBay" Then
                        extraFeatures += 0.03D
                    ElseIf ItemAuctionType = "Germany eBay" Then
                        extraFeatures += 0.03D
                    End If
                End If
            End If

            If highlightCheckBox.Checked Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("highLightFee"), Decimal)
                ElseIf ItemAuctionType = "Germany eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("highLightFeeDE"), Decimal)
                End If
            End If
            If itemSubtitleCheckBox.Checked Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("subtitleFee"), Decimal)
                ElseIf ItemAuctionType = "Germany eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("subtitleFeeDE"), Decimal)
                End If
            End If
            If listingDesignerCheckBox.Checked Then
                ' Listing designer is free when either seller tool box is ticked, whatever the
                ' site.
                If usingSellerManagerProCheckBox.Checked OrElse usingTurboListerCheckBox.Checked Then
                    extraFeatures += 0
                ElseIf ItemAuctionType = "United Kingdom eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("listingDesignerFee"), Decimal)
                ElseIf ItemAuctionType = "Germany eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("listingDesignerFeeDE"), Decimal)
                End If
            End If
            If scheduledListingsCheckBox.Checked Then
                ' Scheduling is free only with usingSellerManagerProCheckBox ticked; the other
                ' tool box does not waive it.
                If usingSellerManagerProCheckBox.Checked Then
                    extraFeatures += 0
                ElseIf ItemAuctionType = "United Kingdom eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("scheduledListingFee"), Decimal)
                ElseIf ItemAuctionType = "Germany eBay" Then
                    extraFeatures += DirectCast(_settingsStore.SecondaryValues("scheduledListingFeeDE"), Decimal)
                End If
            End If

            If _addPictures.Checked Then
                ' The first picture carries no charge: 4 pictures cost 3 times the per-picture
                ' fee, and 0 or 1 picture costs nothing.
                If _numberOfPictures.Value > 1 Then
                    If ItemAuctionType = "United Kingdom eBay" Then
                        pictureFees += DirectCast(_settingsStore.SecondaryValues("pictureShowFee"), Decimal) * (_numberOfPictures.Value - 1)
                    ElseIf ItemAuctionType = "Germany eBay" Then
                        pictureFees += DirectCast(_settingsStore.SecondaryValues("pictureShowFeeDE"), Decimal) * (_numberOfPictures.Value - 1)
                    End If
                End If
            End If

            ' These three options are not gated by _addPictures here; they rely on
            ' addPicturesCheckBox_CheckedChanged clearing them when pictures are turned off.
            If pictureShowCheckBox.Checked Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    pictureFees += DirectCast(_settingsStore.SecondaryValues("pictureShowFullScaleFee"), Decimal)
                ElseIf ItemAuctionType = "Germany eBay" Then
                    pictureFees += DirectCast(_settingsStore.SecondaryValues("pictureShowFullScaleFeeDE"), Decimal)
                End If
            End If
            If superSizeImageCheckBox.Checked Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    pictureFees += DirectCast(_settingsStore.SecondaryValues("superSizeFee"), Decimal)
                ElseIf ItemAuctionType = "Germany eBay" Then
                    pictureFees += DirectCast(_settingsStore.SecondaryValues("superSizeFeeDE"), Decimal)
                End If
            End If
            If picturePackCheckBox.Checked Then
                If ItemAuctionType = "United Kingdom eBay" Then
                    pictureFees += DirectCast(_settingsStore.SecondaryValues("picturePackFee"), Decimal)
                ElseIf ItemAuctionType = "Germany eBay" Then
                    pictureFees += DirectCast(_settingsStore.SecondaryValues("picturePackFeeDE"), Decimal)
                End If
            End If

            ' eBay charges for extra features activated by the auctioneers along with the listing fee's
            extraFeaturesCalTextBox.Text = FormatAsCurrency(extraFeatures + pictureFees)

            ' The final value fee is applied on the winning bid
            If _isItemSold Then
                ' The band is picked from the pack total, and each formula is worked on that total.
                ' For one UK item at 100.00 the fee is 0.8982 + 2.3994 + (100 - 49.99) * 0.04 =
                ' 5.298.
                If amount >= 500 Then
                    finalValueFee = 0.8982D + (20.399D + (amount - 499.99D) * 0.02D)
                ElseIf amount >= 50 And amount <= 499.99D Then
                    finalValueFee = 0.8982D + (2.3994D + (amount - 49.99D) * 0.04D)
                ElseIf amount >= 10 And amount <= 49.99D Then
                    ' Worked through, a total of 20.00 gives 0.8982 + 10.01 × 0.06 = 1.4988. A
                    ' total of 600.00 in the top band gives 0.8982 + 20.399 + 100.01 × 0.02 =
                    ' 23.2974.
                    finalValueFee = 0.8982D + (amount - 9.99D) * 0.06D
                ElseIf amount >= 5 And amount <= 9.99D Then
                    ' For example, 7.00 gives 0.499 + 2.01 × 0.08 = 0.6598.
                    finalValueFee = 0.499D + (amount - 4.99D) * 0.08D
                ElseIf amount >= 0.01D And amount <= 4.99D Then
                    ' In the lowest band the fee is a flat tenth of the total, so 3.00 gives 0.30.
                    finalValueFee = amount * 0.1D
                End If
            End If

            finalValueFeeCalTextBox.Text = FormatAsCurrency(finalValueFee)
            postageAmountCalTextBox.Text = FormatAsCurrency(PostageFee)

            ' Total fees that will be charged by eBay
            '   includes listing fee, final value fee, the cost of
            '   extra features and the postage
            totalFees = listingFee + finalValueFee + extraFeatures + pictureFees + PostageFee

            totalEbayFeesCalTextBox.Text = FormatAsCurrency(totalFees)

            ' An unsold item earns nothing, so the net profit is the fees as a negative figure.
            If Not _isItemSold Then
                grossProfitCalTextBox.Text = FormatAsCurrency(0)
                ' The amount user gets after deducting eBay fees from the profit 
                netProfitCalTextBox.Text = FormatAsCurrency(0 - totalFees)
            Else
                ' Gross profit is the same pack total used for the bands, and net profit subtracts
                ' every fee, postage included.
                grossProfitCalTextBox.Text = FormatAsCurrency(StartingAmount * _numberOfItems.Value)
                ' The amount user gets after deducting eBay fees from the profit
                netProfitCalTextBox.Text = FormatAsCurrency(StartingAmount * _numberOfItems.Value - totalFees)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only controls placed directly inside a top-level GroupBox are cleared; controls nested
    ''' deeper, or outside any GroupBox, keep their state.
    ''' </summary>
    Private Sub UnSelectAllCheckBoxes(ByVal sender As Object, ByVal e As EventArgs)
        'Resets extra features to unchecked state.
        For Each box As Control In Controls
            If TypeOf box Is GroupBox Then
                For Each ctrl As Control In box.Controls
                    Dim chk As CheckBox = TryCast(ctrl, CheckBox)
                    If ctrl IsNot Nothing Then
                        If chk IsNot Nothing Then
                            chk.Checked = False
                        End If
                    End If
                    If TypeOf ctrl Is TextBox Then
                        ' Text boxes are refilled with a formatted zero rather than emptied, so
                        ' the net profit text still parses when HighlightOnTextChanged reads it.
                        ctrl.Text = String.Format(CharCodeConverter.ClearedTextFormat, 0)
                    End If
                Next
            End If
            ' These resets run once for every top-level control, which ends with the same values
            ' as running them once.
            StartingAmount = 0
            PostageFee = 0
        Next
    End Sub

#End Region

#Region "Events"

    Private Sub royalMailPricesLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(CharCodeConverter.RoyalMailPricesUrl)
    End Sub

    Private Sub parcelForcePricesLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Process.Start(CharCodeConverter.ParcelForcePricesUrl)
    End Sub

    Private Sub EnableListingCosts(ByVal sender As Object, ByVal e As EventArgs)
        If overrideListingFeeCheckBox.Checked Then
            listingFeeCalTextBox.ReadOnly = False
        Else
            listingFeeCalTextBox.ReadOnly = True
            ' Unticking the override recalculates at once, which puts back the banded fee. The
            ' zero check skips this when no bid has been entered, so no validation message
            ' appears.
            If StartingAmount <> 0 Then
                calculateButton.PerformClick()
            End If
        End If
    End Sub

    Private Sub addPicturesCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If Not _addPictures.Checked Then
            ' Turning pictures off also clears every picture option in the panel, so their fees
            ' drop out of the next calculation.
            For Each ctrl As Control In _picturePanel.Controls
                Dim chk As CheckBox = TryCast(ctrl, CheckBox)
                If ctrl IsNot Nothing Then
                    If chk IsNot Nothing Then
                        chk.Checked = False
                    End If
                End If
            Next
            _picturePanel.Enabled = False
        Else
            _picturePanel.Enabled = True
        End If
    End Sub

    Private Sub picturePackCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Picture pack excludes super size and picture show: both are cleared and locked while it
        ' is ticked. Unticking re-enables them but does not tick them again.
        If picturePackCheckBox.Checked Then
            superSizeImageCheckBox.Checked = False
            superSizeImageCheckBox.Enabled = False
            pictureShowCheckBox.Enabled = False
            pictureShowCheckBox.Checked = False
        Else
            superSizeImageCheckBox.Enabled = True
            pictureShowCheckBox.Enabled = True
        End If
    End Sub

    Private Sub HighlightOnTextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The text must parse as a decimal, which holds while every writer uses FormatAsCurrency
        ' or ClearedTextFormat. Zero resets the colour to the default.
        If Decimal.Parse(netProfitCalTextBox.Text) > 0 Then
            netProfitCalTextBox.BackColor = Color.LightGreen
        ElseIf Decimal.Parse(netProfitCalTextBox.Text) < 0 Then
            netProfitCalTextBox.BackColor = Color.Tomato
        Else
            netProfitCalTextBox.BackColor = Color.Empty
        End If
    End Sub

    Private Sub itemNotSoldRadioButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        _isItemSold = False
    End Sub

    Private Sub itemSoldRadioButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        _isItemSold = True
    End Sub

    ''' <summary>
    ''' The results of these validators are ignored and no CancelEventArgs.Cancel is set, so focus
    ''' can always leave the field; they only update the error icons.
    ''' </summary>
    Private Sub listingFees_Validating(ByVal sender As Object, ByVal e As EventArgs)
        IsListingFeeValid()
    End Sub

    Private Sub startingBid_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        IsStartingAmountValid()
    End Sub

    Private Sub postage_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        IsPostageAmountValid()
    End Sub

    ''' <summary>
    ''' All these MouseEnter handlers pass the hovered control on unchanged, so each one's name must
    ''' contain its type name for ShowPriceInfo to find its settings keys.
    ''' </summary>
    Private Sub boldCheckBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowPriceInfo(sender)
    End Sub

    Private Sub scheduledListingsCheckBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowPriceInfo(sender)
    End Sub

    Private Sub highlightCheckBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowPriceInfo(sender)
    End Sub

    Private Sub itemSubtitleCheckBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowPriceInfo(sender)
    End Sub

    Private Sub listingDesignerCheckBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowPriceInfo(sender)
    End Sub

    Private Sub galleryCheckBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowPriceInfo(sender)
    End Sub

    Private Sub picturePackCheckBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowPriceInfo(sender)
    End Sub

    Private Sub pictureShowCheckBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowPriceInfo(sender)
    End Sub

    Private Sub superSizeImageCheckBox_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        ShowPriceInfo(sender)
    End Sub

    ''' <summary>
    ''' Updates the picture cost based on the number of pictures the user chooses to add on the listing.
    ''' </summary>
    ''' <param name="sender">The sender</param>
    ''' <param name="e">Event arguments</param>
    Private Sub numberOfPictures_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Multiplies the picture count by the stored price, then subtracts the stored
        ' free-pictures value as an amount rather than as a count of pictures.
        _pictureCostLabel.Text = CharCodeConverter.PictureCostPrefix & (_numberOfPictures.Value * DirectCast(_settingsStore.PrimaryValues(CharCodeConverter.PicturePriceKey), Decimal) - DirectCast(_settingsStore.PrimaryValues(CharCodeConverter.FreePicturesKey), Decimal))
    End Sub

#End Region

End Class
