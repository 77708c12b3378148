Public Class FeeCalculatorFormTests
    Implements IDisposable

    Private ReadOnly _form As FeeCalculatorForm = NewFeeCalculatorForm()

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
    End Sub

    Private Function Box(Of T)(ByVal name As String) As T
        Return Member(Of T)(_form, name)
    End Function

    Private Function Text(ByVal name As String) As String
        Return Box(Of Control)(name).Text
    End Function

    Private Sub Tick(ByVal ParamArray names As String())
        For Each name As String In names
            Box(Of CheckBox)(name).Checked = True
        Next
    End Sub

    ''' <summary>Fills the bid, site, sale and pack, clicks Calculate and returns the caption of the MessageBox it showed, if any.</summary>
    Private Function Calculate(ByVal bid As Decimal, Optional ByVal site As Integer = 0, Optional ByVal sold As Boolean = True, Optional ByVal items As Integer = 1) As String
        Box(Of ComboBox)("auctionTypeComboBox").SelectedIndex = site
        Box(Of NumericUpDown)("_startingBid").Value = bid
        Box(Of NumericUpDown)("_numberOfItems").Value = items
        Box(Of RadioButton)(If(sold, "itemSoldRadioButton", "itemNotSoldRadioButton")).PerformClick()
        Return CloseMessageBox(Sub() Box(Of Button)("calculateButton").PerformClick())
    End Function

#Region " Calculate "

    <Fact>
    Public Sub SoldUkItemShowsFeesAndProfit()
        Assert.Null(Calculate(100D))

        Assert.Equal("0.09", Text("listingFeeCalTextBox"))
        Assert.Equal("5.30", Text("finalValueFeeCalTextBox"))
        Assert.Equal("5.39", Text("totalEbayFeesCalTextBox"))
        Assert.Equal("100.00", Text("grossProfitCalTextBox"))
        Assert.Equal("94.61", Text("netProfitCalTextBox"))
    End Sub

    <Fact>
    Public Sub GermanySiteTakesItsOwnListingAndFeatureFees()
        Tick("boldCheckBox", "highlightCheckBox")
        Calculate(100D, site:=1, sold:=False)

        Assert.Equal("0.27", Text("listingFeeCalTextBox"))
        Assert.Equal("3.00", Text("extraFeaturesCalTextBox"))
        Assert.Equal("3.27", Text("totalEbayFeesCalTextBox"))
    End Sub

    <Fact>
    Public Sub ExtraFeaturesAndPictureFeesComeFromTheRateFile()
        Tick("boldCheckBox", "galleryCheckBox", "highlightCheckBox", "itemSubtitleCheckBox", "listingDesignerCheckBox", "scheduledListingsCheckBox", "_addPictures", "pictureShowCheckBox", "superSizeImageCheckBox")
        Calculate(100D, sold:=False)

        Assert.Equal("4.57", Text("extraFeaturesCalTextBox"))
        Assert.Equal("4.66", Text("totalEbayFeesCalTextBox"))
    End Sub

    <Theory>
    <InlineData("usingSellerManagerProCheckBox", "0.00")>
    <InlineData("usingTurboListerCheckBox", "0.06")>
    Public Sub SellerToolsMakeListingDesignerAndSchedulingFree(ByVal tool As String, ByVal expected As String)
        Tick(tool, "listingDesignerCheckBox", "scheduledListingsCheckBox")
        Calculate(100D, sold:=False)

        Assert.Equal(expected, Text("extraFeaturesCalTextBox"))
    End Sub

    <Fact>
    Public Sub UnsoldItemNetsMinusTheFees()
        Calculate(100D, sold:=False)

        Assert.Equal("0.00", Text("grossProfitCalTextBox"))
        Assert.Equal("-0.09", Text("netProfitCalTextBox"))
    End Sub

    <Fact>
    Public Sub ItemsPerPackChooseTheBand()
        Calculate(20D, items:=3)

        Assert.Equal("0.09", Text("listingFeeCalTextBox"))
        Assert.Equal("3.70", Text("finalValueFeeCalTextBox"))
    End Sub

#End Region

#Region " Input checks "

    <Fact>
    Public Sub ZeroStartingBidIsFlaggedOnTheBidBox()
        Assert.Equal(CharCodeConverter.ValidationErrorTitle, Calculate(0D))
        Assert.Equal(CharCodeConverter.ZeroBidError, Box(Of ErrorProvider)("_errorProvider").GetError(Box(Of Control)("_startingBid")))
    End Sub

    <Theory>
    <InlineData("", CharCodeConverter.ListingFeeRequiredError)>
    <InlineData("abc", CharCodeConverter.ListingFeeFormatError)>
    <InlineData("-1", CharCodeConverter.ListingFeeNegativeError)>
    Public Sub OverriddenListingFeeIsFlaggedOnTheFeeBox(ByVal fee As String, ByVal expectedError As String)
        Tick("overrideListingFeeCheckBox")
        Box(Of TextBox)("listingFeeCalTextBox").Text = fee

        Assert.Equal(CharCodeConverter.ValidationErrorTitle, Calculate(100D))
        Assert.Equal(expectedError, Box(Of ErrorProvider)("_errorProvider").GetError(Box(Of Control)("listingFeeCalTextBox")))
    End Sub

    <Fact>
    Public Sub TypedListingFeeIsUsedInTheTotal()
        Tick("overrideListingFeeCheckBox")
        Box(Of TextBox)("listingFeeCalTextBox").Text = "0.5"

        Assert.Null(Calculate(100D, sold:=False))
        Assert.Equal("0.50", Text("listingFeeCalTextBox"))
        Assert.Equal("0.50", Text("totalEbayFeesCalTextBox"))
    End Sub

#End Region

#Region " Clear all "

    <Fact>
    Public Sub ClearAllUnticksBoxesAndResetsResults()
        Tick("boldCheckBox", "_addPictures")
        Box(Of NumericUpDown)("_postage").Value = 2D
        Calculate(100D)

        Box(Of Button)("clearAllButton").PerformClick()

        Assert.False(Box(Of CheckBox)("boldCheckBox").Checked)
        Assert.False(Box(Of CheckBox)("_addPictures").Checked)
        Assert.Equal("0.00", Text("totalEbayFeesCalTextBox"))
        Assert.Equal("0.00", Text("netProfitCalTextBox"))
        Assert.Equal(0D, Box(Of NumericUpDown)("_startingBid").Value)
        Assert.Equal(0D, Box(Of NumericUpDown)("_postage").Value)
    End Sub

#End Region

#Region " Picture options "

    <Fact>
    Public Sub PictureLabelsComeFromTheRateFileAndThePictureCount()
        Assert.Equal("£0.12 less £0.12", Text("_pictureFeesLabel"))

        Box(Of NumericUpDown)("_numberOfPictures").Value = 3D

        Assert.Equal("£0.24", Text("_pictureCostLabel"))
    End Sub

    <Fact>
    Public Sub AddPicturesEnablesThePicturePanel()
        Tick("_addPictures", "pictureShowCheckBox")
        Assert.True(Box(Of Panel)("_picturePanel").Enabled)

        Box(Of CheckBox)("_addPictures").Checked = False

        Assert.False(Box(Of Panel)("_picturePanel").Enabled)
        Assert.False(Box(Of CheckBox)("pictureShowCheckBox").Checked)
    End Sub

    <Fact>
    Public Sub PicturesAfterTheFirstAreChargedOnlyWhenPicturesAreAdded()
        Box(Of NumericUpDown)("_numberOfPictures").Value = 4D
        Calculate(100D, sold:=False)
        Assert.Equal("0.00", Text("extraFeaturesCalTextBox"))

        Tick("_addPictures")
        Calculate(100D, sold:=False)

        Assert.Equal("0.36", Text("extraFeaturesCalTextBox"))
    End Sub

    <Fact>
    Public Sub PicturePackFeeIsCharged()
        Tick("_addPictures", "picturePackCheckBox")
        Calculate(100D, site:=1, sold:=False)

        Assert.Equal("1.20", Text("extraFeaturesCalTextBox"))
    End Sub

    <Fact>
    Public Sub PicturePackClearsAndLocksTheOtherPictureOptions()
        Tick("_addPictures", "pictureShowCheckBox", "superSizeImageCheckBox", "picturePackCheckBox")

        For Each other As String In {"pictureShowCheckBox", "superSizeImageCheckBox"}
            Assert.False(Box(Of CheckBox)(other).Checked)
            Assert.False(Box(Of CheckBox)(other).Enabled)
        Next
    End Sub

#End Region

#Region " Balloons "

    <Fact>
    Public Sub HoveringAFeatureShowsItsFeesFromTheRateFile()
        Dim highlight As CheckBox = Box(Of CheckBox)("highlightCheckBox")
        Raise(highlight, "OnMouseEnter", EventArgs.Empty)

        Assert.Equal("Highlight", Box(Of ToolTip)("_toolTip").ToolTipTitle)
        Assert.Equal("Additional fee: £2.50" & vbCrLf & "Insertion fee: £2.00", Box(Of ToolTip)("_toolTip").GetToolTip(highlight))
    End Sub

    <Fact>
    Public Sub NoBalloonWhileShowDetailsIsOff()
        Member(Of SettingsForm)(_form, "_settingsForm").ShowDetails = False
        Dim highlight As CheckBox = Box(Of CheckBox)("highlightCheckBox")
        Raise(highlight, "OnMouseEnter", EventArgs.Empty)

        Assert.Equal(String.Empty, Box(Of ToolTip)("_toolTip").GetToolTip(highlight))
    End Sub

    <Fact>
    Public Sub BoldBoxShowsItsInformationBalloon()
        Dim bold As CheckBox = Box(Of CheckBox)("boldCheckBox")
        Raise(bold, "OnMouseEnter", EventArgs.Empty)

        Assert.Equal("Information", Box(Of ToolTip)("_toolTip").ToolTipTitle)
        Assert.EndsWith("No fee will be applied.", Box(Of ToolTip)("_toolTip").GetToolTip(bold))
    End Sub

#End Region

    <Fact>
    Public Sub NetProfitIsGreenAboveZeroRedBelowAndPlainAtZero()
        Dim netProfit As TextBox = Box(Of TextBox)("netProfitCalTextBox")
        Dim plain As Color = netProfit.BackColor

        netProfit.Text = "1.00"
        Assert.Equal(Color.LightGreen, netProfit.BackColor)
        netProfit.Text = "-1.00"
        Assert.Equal(Color.Tomato, netProfit.BackColor)
        netProfit.Text = "0.00"
        Assert.Equal(plain, netProfit.BackColor)
    End Sub

End Class
