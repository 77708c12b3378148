Public Class ListingFeeCalculatorTests

    Private Shared Function Prices() As Hashtable
        Dim table As New Hashtable()
        table(Fees.BoldPrice) = 0.1D
        table(Fees.BoldPriceFixed) = 0.2D
        table(Fees.ExtraPictureManager) = 0.15D
        table(Fees.PictureShowAuction) = 0.25D
        table(Fees.PictureShowFixed) = 0.5D
        table(Fees.SuperSizeImageAuction) = 0.75D
        table(Fees.SuperSizeImageFixed) = 1D
        table(Fees.ASEBooks) = 3D
        table(Fees.GalleryBooks) = 4D
        table(Fees.Gallery) = 0.35D
        table(Fees.GalleryFeatured) = 15D
        table(Fees.GalleryPlusAuction) = 1.5D
        table(Fees.HightLightAuction) = 2.5D
        table(Fees.ItemSubtitleAuction) = 0.3D
        table(Fees.ListingDesignerCharge) = 0.07D
        table(Fees.ScheduledListings) = 0.06D
        table(Fees.ScheduledListingsSecond) = 0.04D
        Return table
    End Function

    Private Shared Function Listing(ByVal type As String, Optional ByVal duration As String = ListingDuration.sevenDay, Optional ByVal price As Decimal = 20D, Optional ByVal payPal As Boolean = False, Optional ByVal total As Integer = 1, Optional ByVal hasGalleryImage As Boolean = False) As ListingFeeCalculator
        Return New ListingFeeCalculator(type, duration, price, price, payPal, total, price, hasGalleryImage)
    End Function

    Private Shared Function FeatureFees(ByVal calculator As ListingFeeCalculator, Optional ByVal bold As Boolean = False, Optional ByVal category As String = "", Optional ByVal gallery As Boolean = False, Optional ByVal galleryNormal As Boolean = False, Optional ByVal galleryFeatured As Boolean = False, Optional ByVal galleryPlus As Boolean = False, Optional ByVal scheduled As Boolean = False, Optional ByVal designer As Boolean = False, Optional ByVal turboLister As Boolean = False, Optional ByVal twoCategories As Boolean = False) As Decimal
        calculator.CalculateFeaturedFees(bold, False, category, gallery, galleryNormal, galleryFeatured, galleryPlus, scheduled, False, False, designer, turboLister, twoCategories, Prices())
        Return calculator.FeatureFees
    End Function

#Region " One test a method "

    <Fact>
    Public Sub CreationFeeFollowsTheStartPriceBand()
        Dim calculator As ListingFeeCalculator = Listing(ListingType.FixedPrice, price:=20D)
        calculator.CalculateListingCreationFees(False, False, 0D)
        Assert.Equal(0.75D, calculator.ListingFee)
    End Sub

    <Fact>
    Public Sub DurationFeeBandIsTakenOnTotalTimesStartPrice()
        Dim calculator As ListingFeeCalculator = Listing(ListingType.FixedPrice, price:=7.5D, total:=4)
        calculator.CalculateListingDurationFee()
        Assert.Equal(1.5D, calculator.ListingFee)
    End Sub

    <Theory>
    <InlineData(ListingType.Motors, 20, 2)>
    <InlineData(ListingType.Property, 20, 3)>
    <InlineData(ListingType.Auction, 5000, 100)>
    <InlineData(ListingType.Auction, 250, 5)>
    <InlineData(ListingType.Auction, 49.99, 0)>
    Public Sub ReserveFeesGoByTypeAndStartPriceBand(ByVal type As String, ByVal startPrice As Decimal, ByVal expected As Decimal)
        Dim calculator As ListingFeeCalculator = Listing(type, price:=startPrice)
        calculator.CalculateListingSignatureFees()
        Assert.Equal(expected, calculator.OptionFees)
    End Sub

    <Fact>
    Public Sub PictureFeesChargeImagesAfterTheFirstAndTheTypesPrices()
        Dim auction As ListingFeeCalculator = Listing(ListingType.Auction)
        auction.CalculatePictureManagerFees(4, False, True, True, Prices())
        Assert.Equal(3 * 0.15D + 0.25D + 0.75D, auction.ImageFees)

        Dim fixedPrice As ListingFeeCalculator = Listing(ListingType.FixedPrice)
        fixedPrice.CalculatePictureManagerFees(4, False, True, True, Prices())
        Assert.Equal(0.5D + 1D, fixedPrice.ImageFees)
    End Sub

    <Fact>
    Public Sub FeaturedFeesAddEachChosenFeature()
        Dim calculator As ListingFeeCalculator = Listing(ListingType.Auction, price:=20D)
        calculator.CalculateFeaturedFees(True, True, FeaturedPlusCategories.books, False, False, False, False, False, True, True, False, False, False, Prices())
        Assert.Equal(0.1D + 0.15D + 3D + 2.5D + 0.3D, calculator.FeatureFees)
    End Sub

    <Fact>
    Public Sub PayPalFeesAreRoundedThenMultipliedByTheListingTotal()
        Dim calculator As ListingFeeCalculator = Listing(ListingType.Auction, price:=100D, payPal:=True, total:=2)
        calculator.CalculatePayPalFees()
        Assert.Equal(7.7D, calculator.ShippingFees)
    End Sub

#End Region

#Region " Listing fee rules "

    <Fact>
    Public Sub ThirtyDayFlatFeeSkipsDoublingAndOverride()
        Dim calculator As ListingFeeCalculator = Listing(ListingType.FixedPrice, ListingDuration.thirtyDay)
        calculator.CalculateListingCreationFees(True, True, 0.4D)
        Assert.Equal(12.99D, calculator.ListingFee)
    End Sub

    <Fact>
    Public Sub TwoCategoriesDoubleTheFeeBeforeTheOverrideReplacesIt()
        Dim doubled As ListingFeeCalculator = Listing(ListingType.FixedPrice, price:=20D)
        doubled.CalculateListingCreationFees(True, False, 0D)
        Assert.Equal(1.5D, doubled.ListingFee)

        Dim overridden As ListingFeeCalculator = Listing(ListingType.FixedPrice, price:=20D)
        overridden.CalculateListingCreationFees(True, True, 0.4D)
        Assert.Equal(0.4D, overridden.ListingFee)
    End Sub

    <Fact>
    Public Sub DurationFeeReplacesTheCreationFee()
        Dim calculator As ListingFeeCalculator = Listing(ListingType.FixedPrice, price:=20D, total:=4)
        calculator.CalculateListingCreationFees(False, False, 0D)
        calculator.CalculateListingDurationFee()
        Assert.Equal(1.5D, calculator.ListingFee)
    End Sub

    <Fact>
    Public Sub WithoutPayPalTheFeeIsNeitherRoundedNorMultiplied()
        Dim calculator As ListingFeeCalculator = Listing(ListingType.Auction, price:=100D, total:=2)
        calculator.CalculatePayPalFees()
        Assert.Equal(3.8498D, calculator.ShippingFees)
    End Sub

    <Fact>
    Public Sub NothingForAPriceTableIsRefused()
        Assert.Throws(Of ArgumentNullException)(Sub() Listing(ListingType.Auction).CalculatePictureManagerFees(2, False, False, False, Nothing))
    End Sub

#End Region

#Region " Feature fee rules "

    <Fact>
    Public Sub CategoryFeeReadsTheGalleryKeysWithPayPal()
        Assert.Equal(3D, FeatureFees(Listing(ListingType.Auction), category:=FeaturedPlusCategories.books))
        Assert.Equal(4D, FeatureFees(Listing(ListingType.Auction, payPal:=True), category:=FeaturedPlusCategories.books))
    End Sub

    <Theory>
    <InlineData(True, True, True, 0.35)>
    <InlineData(False, True, True, 15)>
    <InlineData(False, False, True, 1.5)>
    Public Sub OnlyTheFirstGalleryOptionSetIsCharged(ByVal normal As Boolean, ByVal featured As Boolean, ByVal plus As Boolean, ByVal expected As Decimal)
        Assert.Equal(expected, FeatureFees(Listing(ListingType.Auction), gallery:=True, galleryNormal:=normal, galleryFeatured:=featured, galleryPlus:=plus))
    End Sub

    <Fact>
    Public Sub GalleryImageMakesDesignerAndSchedulingFreeAndTurboListerTheDesigner()
        Assert.Equal(0D, FeatureFees(Listing(ListingType.Auction, hasGalleryImage:=True), scheduled:=True, designer:=True))
        Assert.Equal(0.06D, FeatureFees(Listing(ListingType.Auction), scheduled:=True, designer:=True, turboLister:=True))
    End Sub

    <Fact>
    Public Sub TwoCategoriesDoubleFeatureFeesLessOneSecondSchedulingPrice()
        Assert.Equal((0.1D + 0.06D) * 2 - 0.04D, FeatureFees(Listing(ListingType.Auction), bold:=True, scheduled:=True, twoCategories:=True))
    End Sub

#End Region

End Class
