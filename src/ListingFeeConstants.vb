Option Strict On
Option Explicit On

''' <summary>
''' The listing types that ListingFeeCalculator takes as its vListingType.
''' </summary>
Public NotInheritable Class ListingType

    Public Const Auction As String = "Auction"
    Public Const BestOffer As String = "BestOffer"
    Public Const ClassifiedAd As String = "ClassifiedAd"
    Public Const FixedPrice As String = "FixedPrice"
    Public Const Motors As String = "Motors"
    Public Const [Property] As String = "Property"
    Public Const PropertyAd As String = "PropertyAd"

End Class


''' <summary>
''' The listing durations that ListingFeeCalculator takes as its vListingDuration.
''' </summary>
Public NotInheritable Class ListingDuration

    Public Const oneDay As String = "oneDay"
    Public Const threeDay As String = "threeDay"
    Public Const fiveDay As String = "fiveDay"
    Public Const sevenDay As String = "sevenDay"
    Public Const tenDay As String = "tenDay"
    Public Const thirtyDay As String = "thirtyDay"

End Class


''' <summary>
''' The categories that CalculateFeaturedFees takes as its featuredPlusCategory.
''' </summary>
Public NotInheritable Class FeaturedPlusCategories

    Public Const allOthers As String = "allOthers"
    Public Const anitiquesArt As String = "anitiquesArt"
    Public Const books As String = "books"
    Public Const cams_Dvd_Video As String = "cams_Dvd_Video"
    Public Const coins As String = "coins"
    Public Const computing As String = "computing"
    Public Const electronics As String = "electronics"
    Public Const musicCDVinyl As String = "musicCDVinyl"
    Public Const musicInstruments As String = "musicInstruments"
    Public Const stampsPostcards As String = "stampsPostcards"

End Class


''' <summary>
''' The keys of the price table that a caller hands to CalculatePictureManagerFees and
''' CalculateFeaturedFees; each key's value is a Decimal price.
''' </summary>
Public NotInheritable Class Fees

    Public Const ASEArtAnt As String = "ASEArtAnt"
    Public Const ASEBooks As String = "ASEBooks"
    Public Const ASECamDVD As String = "ASECamDVD"
    Public Const ASECoins As String = "ASECoins"
    Public Const ASEComp As String = "ASEComp"
    Public Const ASEElec As String = "ASEElec"
    Public Const ASEMus As String = "ASEMus"
    Public Const ASEOther As String = "ASEOther"
    Public Const ASEStamps As String = "ASEStamps"
    Public Const BoldPrice As String = "BoldPrice"
    Public Const BoldPriceFixed As String = "BoldPriceFixed"
    Public Const ExtraPictureManager As String = "ExtraPictureManager"
    Public Const Gallery As String = "Gallery"
    Public Const GalleryArtAnt As String = "GalleryArtAnt"
    Public Const GalleryBooks As String = "GalleryBooks"
    Public Const GalleryCoins As String = "GalleryCoins"
    Public Const GalleryComp As String = "GalleryComp"
    Public Const GalleryElec As String = "GalleryElec"
    Public Const GalleryFeatured As String = "GalleryFeatured"
    Public Const GalleryOther As String = "GalleryOther"
    Public Const GalleryPlusAuction As String = "GalleryPlusAuction"
    Public Const GalleryPlusFixed As String = "GalleryPlusFixed"
    Public Const GalleryStamps As String = "GalleryStamps"
    Public Const GalleyDVDCam As String = "GalleyDVDCam"
    Public Const GalleyMusVinyl As String = "GalleyMusVinyl"
    Public Const HightLightAuction As String = "HightLightAuction"
    Public Const HightLightFixed As String = "HightLightFixed"
    Public Const ItemSubtitleAuction As String = "ItemSubtitleAuction"
    Public Const ItemSubtitleFixed As String = "ItemSubtitleFixed"
    Public Const ListingDesignerCharge As String = "ListingDesignerCharge"
    Public Const PictureShowAuction As String = "PictureShowAuction"
    Public Const PictureShowFixed As String = "PictureShowFixed"
    Public Const ScheduledListings As String = "ScheduledListings"
    Public Const ScheduledListingsSecond As String = "ScheduledListingsSecond"
    Public Const SuperSizeImageAuction As String = "SuperSizeImageAuction"
    Public Const SuperSizeImageFixed As String = "SuperSizeImageFixed"

End Class
