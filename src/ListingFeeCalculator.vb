' Works out the charges for one listing from values fixed at construction plus options passed to
' each call, and spreads the result over five public totals. The Calculate methods do not depend
' on each other and may be called in any subset. ListingFee is assigned rather than added to, so
' whichever of CalculateListingCreationFees and CalculateListingDurationFee sets it last wins.
' OptionFees, ImageFees and FeatureFees are only ever added to, and ShippingFees mostly so, and
' nothing resets them, so each calculation needs its own instance. Per-option prices come from a
' caller-supplied Hashtable keyed by Fees members, while banded prices are written into the code.
Option Strict On
Option Explicit On

Public NotInheritable Class ListingFeeCalculator


#Region " Class Constructor "

    ''' <summary>
    ''' Only copies the arguments into read-only fields; no value is checked, so a zero item count
    ''' or a zero or negative price reaches the Calculate methods unchanged.
    ''' </summary>
    Public Sub New(ByVal vListingType As String, ByVal vListingDuration As String, ByVal vFinalPrice As Decimal, ByVal vProductPrice As Decimal, ByVal vIsUsingPayPal As Boolean, ByVal vItemCount As Integer, ByVal vStartOfListingPrice As Decimal, ByVal vListingHasGalleryImage As Boolean)
        m_ListingType = vListingType
        m_ListingDuration = vListingDuration
        m_FinalPrice = vFinalPrice
        m_ProductPrice = vProductPrice
        m_IsUsingPayPal = vIsUsingPayPal
        m_ItemCount = vItemCount
        m_StartOfListingPrice = vStartOfListingPrice
        m_HasGalleryImage = vListingHasGalleryImage
    End Sub

#End Region


#Region " Fields "

    ''' <summary>
    ''' Compared against ListingDuration members, and read only by the creation and duration fee
    ''' methods.
    ''' </summary>
    Private ReadOnly m_ListingDuration As String

    ''' <summary>
    ''' Compared against ListingType members, and read by every Calculate method to pick its branch.
    ''' </summary>
    Private ReadOnly m_ListingType As String

    ''' <summary>
    ''' Read only by the Buy It Now surcharge in CalculateFeaturedFees.
    ''' </summary>
    Private ReadOnly m_FinalPrice As Decimal

    ''' <summary>
    ''' Read only by CalculatePayPalFees, which bands its charge on this price.
    ''' </summary>
    Private ReadOnly m_ProductPrice As Decimal

    ''' <summary>
    ''' Chooses between the two branches of CalculatePayPalFees and between the two key sets for the
    ''' featured-plus category in CalculateFeaturedFees.
    ''' </summary>
    Private ReadOnly m_IsUsingPayPal As Boolean

    ''' <summary>
    ''' Scales the duration fee for several listing types, and multiplies the rounded charge in the
    ''' PayPal branch of CalculatePayPalFees.
    ''' </summary>
    Private ReadOnly m_ItemCount As Integer

    ''' <summary>
    ''' Drives the price bands of the creation, signature and duration fees.
    ''' </summary>
    Private ReadOnly m_StartOfListingPrice As Decimal

    ''' <summary>
    ''' When set, waives the listing designer and scheduled listing charges in
    ''' CalculateFeaturedFees.
    ''' </summary>
    Private ReadOnly m_HasGalleryImage As Boolean

#End Region


#Region " Properties "

    ''' <summary>
    ''' Added to by CalculateFeaturedFees and then doubled there for a listing in two categories.
    ''' </summary>
    Public Property FeatureFees() As Decimal

    ''' <summary>
    ''' Added to only by CalculatePictureManagerFees.
    ''' </summary>
    Public Property ImageFees() As Decimal

    ''' <summary>
    ''' Filled only by CalculatePayPalFees from m_ProductPrice.
    ''' </summary>
    Public Property ShippingFees() As Decimal

    ''' <summary>
    ''' Overwritten, not accumulated, by both the creation and the duration fee methods; branches
    ''' that set nothing leave the earlier value.
    ''' </summary>
    Public Property ListingFee() As Decimal

    ''' <summary>
    ''' Added to only by CalculateListingSignatureFees.
    ''' </summary>
    Public Property OptionFees() As Decimal

#End Region


#Region " Methods "

#Region " Private Methods "

    ''' <summary>
    ''' Decimal Math.Round with two places uses banker's rounding, so 3.845 becomes 3.84 and 3.855
    ''' becomes 3.86.
    ''' </summary>
    Private Shared Function RoundToTwoPlaces(ByVal value As Decimal) As Decimal
        Return Math.Round(value, 2)
    End Function

#End Region


#Region " Public Methods "

    ' Calculate Listing Creation Fees
    Public Sub CalculateListingCreationFees(ByVal listingInTwoCategories As Boolean, ByVal overRideListingFee As Boolean, ByVal listingFeeOvr As Decimal)

        ' A thirty-day duration fixes the fee at 12.99 for every listing type and skips both the
        ' two-category doubling and the override, so listingFeeOvr has no effect in that case.
        If m_ListingDuration = ListingDuration.thirtyDay Then
            ListingFee = 12.99D
        Else
            ' Listing types with no Case here, such as PropertyAd, leave ListingFee at whatever it
            ' held before.
            Select Case m_ListingType

                Case ListingType.Auction
                    ' For a seven-day auction every band gives 0.1; a ten-day auction differs only
                    ' in its lowest band, which gives 0.05. Any other auction duration sets
                    ' nothing.
                    Select Case m_ListingDuration

                        Case ListingDuration.sevenDay
                            ' Bands are closed ranges with cent edges, so a price carrying
                            ' fractions of a cent between two bands, such as 99.995, or a price
                            ' below 0.01 matches no branch and leaves ListingFee unchanged.
                            If m_StartOfListingPrice >= 100 Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 30 And m_StartOfListingPrice <= 99.99D Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 15 And m_StartOfListingPrice <= 29.99D Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 5 And m_StartOfListingPrice <= 14.99D Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 1 And m_StartOfListingPrice <= 4.99D Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 0.01D And m_StartOfListingPrice <= 0.99D Then
                                ListingFee = 0.1D
                            End If

                        Case ListingDuration.tenDay
                            If m_StartOfListingPrice >= 100 Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 30 And m_StartOfListingPrice <= 99.99D Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 15 And m_StartOfListingPrice <= 29.99D Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 5 And m_StartOfListingPrice <= 14.99D Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 1 And m_StartOfListingPrice <= 4.99D Then
                                ListingFee = 0.1D
                            ElseIf m_StartOfListingPrice >= 0.01D And m_StartOfListingPrice <= 0.99D Then
                                ListingFee = 0.05D
                            End If
                    End Select

                Case ListingType.ClassifiedAd
                    ListingFee = 7.95D

                Case ListingType.Property
                    ListingFee = 35D

                Case ListingType.Motors
                    ' Only one-, three- and five-day Motors listings get the flat 8; other
                    ' durations leave ListingFee unchanged.
                    If m_ListingDuration = ListingDuration.oneDay OrElse m_ListingDuration = ListingDuration.threeDay OrElse m_ListingDuration = ListingDuration.fiveDay Then
                        ListingFee = 8D
                    End If

                Case ListingType.FixedPrice
                    ' Example: a start price of 20 falls in the 15 to 29.99 band and gives 0.75,
                    ' while 150 gives 2.
                    If m_StartOfListingPrice >= 100 Then
                        ListingFee = 2D
                    ElseIf m_StartOfListingPrice >= 30 And m_StartOfListingPrice <= 99.99D Then
                        ListingFee = 1.5D
                    ElseIf m_StartOfListingPrice >= 15 And m_StartOfListingPrice <= 29.99D Then
                        ListingFee = 0.75D
                    ElseIf m_StartOfListingPrice >= 5 And m_StartOfListingPrice <= 14.99D Then
                        ListingFee = 0.35D
                    ElseIf m_StartOfListingPrice >= 1 And m_StartOfListingPrice <= 4.99D Then
                        ListingFee = 0.2D
                    ElseIf m_StartOfListingPrice >= 0.01D And m_StartOfListingPrice <= 0.99D Then
                        ListingFee = 0.15D
                    End If

                ' Uses the same price table as FixedPrice.
                Case ListingType.BestOffer
                    If m_StartOfListingPrice >= 100 Then
                        ListingFee = 2D
                    ElseIf m_StartOfListingPrice >= 30 And m_StartOfListingPrice <= 99.99D Then
                        ListingFee = 1.5D
                    ElseIf m_StartOfListingPrice >= 15 And m_StartOfListingPrice <= 29.99D Then
                        ListingFee = 0.75D
                    ElseIf m_StartOfListingPrice >= 5 And m_StartOfListingPrice <= 14.99D Then
                        ListingFee = 0.35D
                    ElseIf m_StartOfListingPrice >= 1 And m_StartOfListingPrice <= 4.99D Then
                        ListingFee = 0.2D
                    ElseIf m_StartOfListingPrice >= 0.01D And m_StartOfListingPrice <= 0.99D Then
                        ListingFee = 0.15D
                    End If
            End Select

            ' Doubling runs after the type switch, so a 0.75 fee becomes 1.5; it also doubles a
            ' value left from an earlier call when no band matched.
            If listingInTwoCategories = True Then
                ' Set amount to two times, yes there could be auto fees for 2 items, but it just takes the fee twice
                ListingFee *= 2D
            End If

            ' Runs last, so the override replaces even a doubled fee.
            If overRideListingFee = True Then
                ListingFee = listingFeeOvr
            End If

        End If

    End Sub


    ' Calculate Reserve Fees
    Public Sub CalculateListingSignatureFees()

        ' Motors and Property are tested before the price, so a Motors listing starting at 6000
        ' adds 2, not 100.
        If m_ListingType = ListingType.Motors Then
            OptionFees += 2D
        ElseIf m_ListingType = ListingType.Property Then
            OptionFees += 3D
        ElseIf m_StartOfListingPrice >= 5000 Then
            OptionFees += 100D
        ElseIf m_StartOfListingPrice >= 50D And m_StartOfListingPrice <= 4999.99D Then
            ' Two percent of the start price, left unrounded: 200 adds 4.00 and 123.45 adds 2.469.
            ' A price below 50 adds nothing.
            OptionFees += m_StartOfListingPrice * 0.02D
        End If

    End Sub


    ' Calculate listing duration Fees
    Public Sub CalculateListingDurationFee()

        ' Assigns ListingFee, replacing any creation fee already set; ClassifiedAd and any type
        ' with no Case here keep the earlier value.
        Select Case m_ListingType
            Case ListingType.Auction
                ' A start price of 0.99 or less gives 0.05 whatever m_ItemCount is. A
                ' total of 1 or less with a higher price sets nothing.
                If m_StartOfListingPrice <= 0.99D Then
                    ListingFee = 0.05D
                ElseIf m_ItemCount >= 51 Then
                    ListingFee = 3D
                ElseIf m_ItemCount >= 41 And m_ItemCount <= 50 Then
                    ListingFee = 2.5D
                ElseIf m_ItemCount >= 31 And m_ItemCount <= 40 Then
                    ListingFee = 2D
                ElseIf m_ItemCount >= 21 And m_ItemCount <= 30 Then
                    ListingFee = 1.5D
                ElseIf m_ItemCount >= 11 And m_ItemCount <= 20 Then
                    ListingFee = 1D
                ElseIf m_ItemCount >= 6 And m_ItemCount <= 10 Then
                    ListingFee = 0.5D
                ElseIf m_ItemCount >= 2 And m_ItemCount <= 5 Then
                    ListingFee = 0.25D
                End If

            Case ListingType.FixedPrice
                ' Bands on total value, item count times start price: 4 items at 9.50 make 38,
                ' which gives 1.5.
                If m_ItemCount * m_StartOfListingPrice >= 100 Then
                    ListingFee = 3D
                ElseIf m_ItemCount * m_StartOfListingPrice >= 30 And m_ItemCount * m_StartOfListingPrice <= 99.99D Then
                    ListingFee = 1.5D
                ElseIf m_ItemCount * m_StartOfListingPrice >= 15 And m_ItemCount * m_StartOfListingPrice <= 29.99D Then
                    ListingFee = 0.75D
                ElseIf m_ItemCount * m_StartOfListingPrice >= 5 And m_ItemCount * m_StartOfListingPrice <= 14.99D Then
                    ListingFee = 0.35D
                ElseIf m_ItemCount * m_StartOfListingPrice >= 1 And m_ItemCount * m_StartOfListingPrice <= 4.99D Then
                    ListingFee = 0.2D
                ElseIf m_ItemCount * m_StartOfListingPrice >= 0.01D And m_ItemCount * m_StartOfListingPrice <= 0.99D Then
                    ListingFee = 0.15D
                End If

            Case ListingType.BestOffer
                ' Only seven- and ten-day Best Offer listings are charged; other durations keep
                ' the earlier ListingFee.
                If m_ListingDuration = ListingDuration.sevenDay OrElse m_ListingDuration = ListingDuration.tenDay Then
                    If m_ItemCount * m_StartOfListingPrice >= 100 Then
                        ListingFee = 3D
                    ElseIf m_ItemCount * m_StartOfListingPrice >= 30 And m_ItemCount * m_StartOfListingPrice <= 99.99D Then
                        ListingFee = 1.5D
                    ElseIf m_ItemCount * m_StartOfListingPrice >= 15 And m_ItemCount * m_StartOfListingPrice <= 29.99D Then
                        ListingFee = 0.75D
                    ElseIf m_ItemCount * m_StartOfListingPrice >= 5 And m_ItemCount * m_StartOfListingPrice <= 14.99D Then
                        ListingFee = 0.35D
                    ElseIf m_ItemCount * m_StartOfListingPrice >= 1 And m_ItemCount * m_StartOfListingPrice <= 4.99D Then
                        ListingFee = 0.2D
                    ElseIf m_ItemCount * m_StartOfListingPrice >= 0.01D And m_ItemCount * m_StartOfListingPrice <= 0.99D Then
                        ListingFee = 0.15D
                    End If
                End If

            Case ListingType.Property
                ' The product is formed as an Integer before widening to Decimal: 3 items give
                ' 105.
                ListingFee = 35 * m_ItemCount

            Case ListingType.Motors
                ' A one-day listing is a flat 8 whatever the count, a three-day listing is 8 per
                ' item (2 items give 16), and other durations set nothing.
                If m_ListingDuration = ListingDuration.oneDay Then
                    ListingFee = 8D
                ElseIf m_ListingDuration = ListingDuration.threeDay Then
                    ListingFee = 8 * m_ItemCount
                End If

            Case ListingType.PropertyAd
                ' PropertyAd is priced only here and has no creation fee.
                ListingFee = 19.95D
        End Select

    End Sub


    Public Sub CalculatePictureManagerFees(ByVal additionalImages As Integer, ByVal usingPictureManager As Boolean, ByVal pictureShow As Boolean, ByVal superSizeImage As Boolean, ByVal priceHashTable As System.Collections.Hashtable)

        ' Of the two methods that take the table, only this one rejects a null one up front.
        If priceHashTable Is Nothing Then
            Throw New ArgumentNullException("priceHashTable")
        End If

        ' Extra images are charged only when the picture manager is off and the type is not
        ' FixedPrice, and the first image is free: 4 images cost three times the
        ' ExtraPictureManager price.
        If usingPictureManager = False Then

            If m_ListingType <> ListingType.FixedPrice Then
                If additionalImages > 1 Then
                    ' A key missing from the table yields Nothing, which CType turns into 0, so an
                    ' unpriced option adds nothing.
                    ImageFees += (CType(priceHashTable(Fees.ExtraPictureManager), Decimal) * (additionalImages - 1D))
                End If
            End If

        End If

        If pictureShow Then
            ' Only Auction uses the auction key; every other type, including Motors and Property,
            ' uses the fixed-price key.
            Select Case m_ListingType
                Case ListingType.Auction
                    ImageFees += CType(priceHashTable(Fees.PictureShowAuction), Decimal)
                Case Else
                    ImageFees += CType(priceHashTable(Fees.PictureShowFixed), Decimal)
            End Select
        End If

        If superSizeImage Then
            ' Same split as the picture show: auction key for Auction, fixed-price key for every
            ' other type.
            Select Case m_ListingType
                Case ListingType.Auction
                    ImageFees += CType(priceHashTable(Fees.SuperSizeImageAuction), Decimal)
                Case Else
                    ImageFees += CType(priceHashTable(Fees.SuperSizeImageFixed), Decimal)
            End Select
        End If

    End Sub


    ' Calculate Featured Fees
    Public Sub CalculateFeaturedFees(ByVal bold As Boolean, ByVal isBuyItNow As Boolean, ByVal featuredPlusCategory As String, ByVal gallery As Boolean, ByVal galleryNormal As Boolean, ByVal galleryFeatured As Boolean, ByVal galleryPlus As Boolean, ByVal scheduledListings As Boolean, ByVal highlight As Boolean, ByVal itemSubtitle As Boolean, ByVal listingDesigner As Boolean, ByVal listingDesignerUsingTurboLister As Boolean, ByVal listingInTwoCategories As Boolean, ByVal priceHashTable As System.Collections.Hashtable)

        If bold Then

            ' Charged at the auction rate for Auction listings and at the fixed rate for all
            ' others.
            If m_ListingType = ListingType.Auction Then
                FeatureFees += CType(priceHashTable(Fees.BoldPrice), Decimal)
            Else
                FeatureFees += CType(priceHashTable(Fees.BoldPriceFixed), Decimal)
            End If
        End If

        If isBuyItNow Then
            ' Bands on the final price: 20 adds 0.15 and 30 or more adds 0.25. A price of zero or
            ' less, or one with fractions of a cent between two ranges such as 29.995, adds
            ' nothing.
            Select Case m_FinalPrice
                Case Is >= 30D
                    FeatureFees += 0.25D
                Case 15D To 29.99D
                    FeatureFees += 0.15D
                Case 5D To 14.99D
                    FeatureFees += 0.1D
                Case 0.01D To 4.99D
                    FeatureFees += 0.05D
            End Select
        End If

        If m_IsUsingPayPal = False Then
            ' Without PayPal the ASE keys are used; musicInstruments is priced only here and
            ' musicCDVinyl only in the PayPal list. Any category string not listed adds nothing.
            Select Case featuredPlusCategory
                Case FeaturedPlusCategories.anitiquesArt
                    FeatureFees += CType(priceHashTable(Fees.ASEArtAnt), Decimal)
                Case FeaturedPlusCategories.books
                    FeatureFees += CType(priceHashTable(Fees.ASEBooks), Decimal)
                Case FeaturedPlusCategories.cams_Dvd_Video
                    FeatureFees += CType(priceHashTable(Fees.ASECamDVD), Decimal)
                Case FeaturedPlusCategories.coins
                    FeatureFees += CType(priceHashTable(Fees.ASECoins), Decimal)
                Case FeaturedPlusCategories.computing
                    FeatureFees += CType(priceHashTable(Fees.ASEComp), Decimal)
                Case FeaturedPlusCategories.electronics
                    FeatureFees += CType(priceHashTable(Fees.ASEElec), Decimal)
                Case FeaturedPlusCategories.musicInstruments
                    FeatureFees += CType(priceHashTable(Fees.ASEMus), Decimal)
                Case FeaturedPlusCategories.stampsPostcards
                    FeatureFees += CType(priceHashTable(Fees.ASEStamps), Decimal)
                Case FeaturedPlusCategories.allOthers
                    FeatureFees += CType(priceHashTable(Fees.ASEOther), Decimal)
            End Select
        Else
            Select Case featuredPlusCategory
                Case FeaturedPlusCategories.anitiquesArt
                    FeatureFees += CType(priceHashTable(Fees.GalleryArtAnt), Decimal)
                Case FeaturedPlusCategories.books
                    FeatureFees += CType(priceHashTable(Fees.GalleryBooks), Decimal)
                Case FeaturedPlusCategories.cams_Dvd_Video
                    FeatureFees += CType(priceHashTable(Fees.GalleyDVDCam), Decimal)
                Case FeaturedPlusCategories.coins
                    FeatureFees += CType(priceHashTable(Fees.GalleryCoins), Decimal)
                Case FeaturedPlusCategories.computing
                    FeatureFees += CType(priceHashTable(Fees.GalleryComp), Decimal)
                Case FeaturedPlusCategories.electronics
                    FeatureFees += CType(priceHashTable(Fees.GalleryElec), Decimal)
                Case FeaturedPlusCategories.musicCDVinyl
                    FeatureFees += CType(priceHashTable(Fees.GalleyMusVinyl), Decimal)
                Case FeaturedPlusCategories.stampsPostcards
                    FeatureFees += CType(priceHashTable(Fees.GalleryStamps), Decimal)
                Case FeaturedPlusCategories.allOthers
                    FeatureFees += CType(priceHashTable(Fees.GalleryOther), Decimal)
            End Select
        End If

        ' At most one gallery charge applies, chosen in the order normal, featured, plus; when
        ' gallery is off the three sub-flags are ignored.
        If gallery Then
            If galleryNormal Then
                FeatureFees += CType(priceHashTable(Fees.Gallery), Decimal)
            Else
                If galleryFeatured Then
                    FeatureFees += CType(priceHashTable(Fees.GalleryFeatured), Decimal)
                Else
                    If galleryPlus Then
                        If m_ListingType = ListingType.Auction Then
                            FeatureFees += CType(priceHashTable(Fees.GalleryPlusAuction), Decimal)
                        Else
                            FeatureFees += CType(priceHashTable(Fees.GalleryPlusFixed), Decimal)
                        End If
                    End If
                End If
            End If
        End If

        If highlight Then
            ' Auction listings use the auction highlight key; all other types use the fixed key.
            If m_ListingType = ListingType.Auction Then
                FeatureFees += CType(priceHashTable(Fees.HightLightAuction), Decimal)
            Else
                FeatureFees += CType(priceHashTable(Fees.HightLightFixed), Decimal)
            End If
        End If

        If itemSubtitle Then
            ' Same auction-or-fixed split as the highlight.
            If m_ListingType = ListingType.Auction Then
                FeatureFees += CType(priceHashTable(Fees.ItemSubtitleAuction), Decimal)
            Else
                FeatureFees += CType(priceHashTable(Fees.ItemSubtitleFixed), Decimal)
            End If
        End If

        If listingDesigner Then
            ' The designer charge is waived when the listing has a gallery image or the designer
            ' flag for the lister tool is set.
            If m_HasGalleryImage OrElse listingDesignerUsingTurboLister Then
                FeatureFees += 0D
            Else
                FeatureFees += CType(priceHashTable(Fees.ListingDesignerCharge), Decimal)
            End If
        End If

        If scheduledListings Then
            ' The scheduled listing charge is waived only by a gallery image.
            If m_HasGalleryImage Then
                FeatureFees += 0D
            Else
                FeatureFees += CType(priceHashTable(Fees.ScheduledListings), Decimal)
            End If
        End If

        ' The doubling covers the whole FeatureFees total, including amounts from earlier calls on
        ' this instance. One ScheduledListingsSecond price is then taken off, even when the
        ' scheduled charge itself was waived.
        If listingInTwoCategories Then
            ' Because they are two listings double the Featured Fees
            FeatureFees = FeatureFees * 2D
            If scheduledListings Then
                FeatureFees = FeatureFees - CType(priceHashTable(Fees.ScheduledListingsSecond), Decimal)
            End If
        End If

    End Sub


    Public Sub CalculatePayPalFees()

        ' The PayPal branch rounds and multiplies by item count at the end; the other branch does
        ' neither.
        If m_IsUsingPayPal Then
            Select Case m_ListingType
                Case ListingType.Auction
                    If m_ProductPrice >= 600D Then
                        ShippingFees += 20.09915D + ((m_ProductPrice - 599.99D) * 0.0175D)
                        ' Writes the running total to standard output.
                        Console.Write(ShippingFees)
                    ElseIf m_ProductPrice >= 30D And m_ProductPrice <= 599.99D Then
                        ' Example: 100 gives 1.574475 + 70.01 × 0.0325 = 3.8498, which is rounded
                        ' below.
                        ShippingFees += 1.574475D + ((m_ProductPrice - 29.99D) * 0.0325D)
                    ElseIf m_ProductPrice >= 0.01D And m_ProductPrice <= 29.99D Then
                        ' Example: 20 gives 20 × 0.0525 = 1.05.
                        ShippingFees += m_ProductPrice * 0.0525D
                    End If

                Case ListingType.Motors
                    ' With PayPal the Motors bands break at 1700 and 3000, not at 2000 and 4000 as
                    ' in the other branch, so 1800 adds 18 here but 17 without PayPal.
                    If m_ProductPrice >= 3000D Then
                        ShippingFees += 30D
                    ElseIf m_ProductPrice >= 1700D And m_ProductPrice <= 2999.99D Then
                        ShippingFees += m_ProductPrice * 0.01D
                    ElseIf m_ProductPrice >= 0.01D And m_ProductPrice <= 1699.99D Then
                        ShippingFees += 17D
                    End If

                Case ListingType.FixedPrice
                    If m_ProductPrice >= 600D Then
                        ' Each tier is a base plus a rate on the amount above the band's lower
                        ' edge less one cent. Example: 250 gives 6.173925 + 50.01 × 0.02 =
                        ' 7.174125.
                        ShippingFees += 12.673575D + ((m_ProductPrice - 599.99D) * 0.01D)
                    ElseIf m_ProductPrice >= 300D And m_ProductPrice <= 599.99D Then
                        ShippingFees += 8.173725D + ((m_ProductPrice - 299.99D) * 0.015D)
                    ElseIf m_ProductPrice >= 200D And m_ProductPrice <= 299.99D Then
                        ShippingFees += 6.173925D + ((m_ProductPrice - 199.99D) * 0.02D)
                    ElseIf m_ProductPrice >= 100D And m_ProductPrice <= 199.99D Then
                        ShippingFees += 3.674175D + ((m_ProductPrice - 99.99D) * 0.025D)
                    ElseIf m_ProductPrice >= 30D And m_ProductPrice <= 99.99D Then
                        ShippingFees += 1.574475D + ((m_ProductPrice - 29.99D) * 0.03D)
                    ElseIf m_ProductPrice >= 0.01D And m_ProductPrice <= 29.99D Then
                        ShippingFees += m_ProductPrice * 0.0525D
                    End If

                Case ListingType.BestOffer
                    If m_ProductPrice >= 600D Then
                        ' All three bands charge nine percent, so any price from 0.01 up gives 9
                        ' percent: 50 adds 4.5.
                        ShippingFees += m_ProductPrice * 0.09D
                    ElseIf m_ProductPrice >= 30D And m_ProductPrice <= 599.99D Then
                        ShippingFees += m_ProductPrice * 0.09D
                    ElseIf m_ProductPrice >= 0.01D And m_ProductPrice <= 29.99D Then
                        ShippingFees += m_ProductPrice * 0.09D
                    End If
            End Select

            ' Rounds the whole total, including any earlier additions, before scaling: 3.8498 for
            ' 2 items becomes 3.85 × 2 = 7.70. Listing types with no Case above still pass through
            ' this step.
            ShippingFees = RoundToTwoPlaces(ShippingFees) * m_ItemCount
        Else
            ' This branch leaves the total unrounded and does not scale it by item count.
            Select Case m_ListingType
                Case ListingType.FixedPrice
                    If m_ProductPrice >= 600D Then
                        ShippingFees += 12.673575D + ((m_ProductPrice - 599.99D) * 0.01D)
                    ElseIf m_ProductPrice >= 300D And m_ProductPrice <= 599.99D Then
                        ShippingFees += 8.173725D + ((m_ProductPrice - 299.99D) * 0.015D)
                    ElseIf m_ProductPrice >= 200D And m_ProductPrice <= 299.99D Then
                        ShippingFees += 6.173925D + ((m_ProductPrice - 199.99D) * 0.02D)
                    ElseIf m_ProductPrice >= 100D And m_ProductPrice <= 199.99D Then
                        ShippingFees += 3.674175D + ((m_ProductPrice - 99.99D) * 0.025D)
                    ElseIf m_ProductPrice >= 30D And m_ProductPrice <= 99.99D Then
                        ShippingFees += 1.574475D + ((m_ProductPrice - 29.99D) * 0.03D)
                    ElseIf m_ProductPrice >= 0.01D And m_ProductPrice <= 29.99D Then
                        ShippingFees += m_ProductPrice * 0.0525D
                    End If

                Case ListingType.BestOffer
                    If m_ProductPrice >= 600D Then
                        ShippingFees += m_ProductPrice * 0.09D
                    ElseIf m_ProductPrice >= 30D And m_ProductPrice <= 599.99D Then
                        ShippingFees += m_ProductPrice * 0.09D
                    ElseIf m_ProductPrice >= 0.01D And m_ProductPrice <= 29.99D Then
                        ShippingFees += m_ProductPrice * 0.09D
                    End If

                Case ListingType.Property
                    ' Assigns zero, discarding anything already in ShippingFees, and does the same
                    ' for ClassifiedAd.
                    ShippingFees = 0D

                Case ListingType.ClassifiedAd
                    ShippingFees = 0D

                Case ListingType.Motors
                    ' Example: 2500 falls in the 2000 to 3999.99 band and adds 25.
                    If m_ProductPrice >= 4000D Then
                        ShippingFees += 30D
                    ElseIf m_ProductPrice >= 2000D And m_ProductPrice <= 3999.99D Then
                        ShippingFees += m_ProductPrice * 0.01D
                    ElseIf m_ProductPrice >= 0.01D And m_ProductPrice <= 1999.99D Then
                        ShippingFees += 17D
                    End If

                Case ListingType.Auction
                    ' Same formulas as the Auction case of the PayPal branch, but without the
                    ' console output or the rounding.
                    If m_ProductPrice >= 600D Then
                        ShippingFees += 20.09915D + ((m_ProductPrice - 599.99D) * 0.0175D)
                    ElseIf m_ProductPrice >= 30D And m_ProductPrice <= 599.99D Then
                        ShippingFees += 1.574475D + ((m_ProductPrice - 29.99D) * 0.0325D)
                    ElseIf m_ProductPrice >= 0.01D And m_ProductPrice <= 29.99D Then
                        ShippingFees += m_ProductPrice * 0.0525D
                    End If
            End Select
        End If

    End Sub


#End Region

#End Region

End Class
