Public Class XmlSettingsStoreTests
    Implements IDisposable

    Private ReadOnly _folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        IO.Directory.CreateDirectory(_folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(_folder, True)
    End Sub

    <Fact>
    Public Sub SaveThenLoadPutsEveryEntryBackIntoItsOwnTable()
        Dim saved As New XmlSettingsStore()
        saved.PrimaryValues("picturePresentationFee") = 0.12D
        saved.PrimaryValues("freePictureLimit") = 1.5D
        saved.SecondaryValues("boldFee") = 0.75D
        saved.SecondaryValues("boldFeeDE") = 2D
        Dim file As String = IO.Path.Combine(_folder, "saved.xml")
        saved.Save(file)

        Dim loaded As New XmlSettingsStore()
        loaded.Load(file)

        Assert.Equal(2, loaded.PrimaryValues.Count)
        Assert.Equal(0.12D, loaded.PrimaryValues("picturePresentationFee"))
        Assert.Equal(1.5D, loaded.PrimaryValues("freePictureLimit"))
        Assert.Equal(2, loaded.SecondaryValues.Count)
        Assert.Equal(0.75D, loaded.SecondaryValues("boldFee"))
        Assert.Equal(2D, loaded.SecondaryValues("boldFeeDE"))
    End Sub

    <Fact>
    Public Sub ShippedRateFileHoldsEveryRateTheFeeCalculatorReads()
        Dim store As XmlSettingsStore = Program.LoadSettingsStore(AppDomain.CurrentDomain.BaseDirectory, NewSettingsForm())

        For Each key As String In {"picturePresentationFee", "freePictureLimit"}
            Assert.IsType(Of Decimal)(store.PrimaryValues(key))
        Next
        For Each fee As String In {"boldFee", "highLightFee", "subtitleFee", "listingDesignerFee", "scheduledListingFee", "pictureShowFee", "pictureShowFullScaleFee", "superSizeFee", "picturePackFee"}
            Assert.IsType(Of Decimal)(store.SecondaryValues(fee))
            Assert.IsType(Of Decimal)(store.SecondaryValues(fee & "DE"))
        Next
        For Each feature As String In {"scheduledListings", "highlight", "itemSubtitle", "listingDesigner", "gallery", "picturePack", "pictureShow", "superSizeImage"}
            Assert.IsType(Of Decimal)(store.SecondaryValues(feature & "ADDITIONAL"))
            Assert.IsType(Of Decimal)(store.SecondaryValues(feature & "INSERTION"))
        Next
    End Sub

    <Fact>
    Public Sub SavedSettingsFileWinsOverTheShippedRates()
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Program.RatesFileName), IO.Path.Combine(_folder, Program.RatesFileName))
        Dim saved As New XmlSettingsStore()
        saved.SecondaryValues("boldFee") = 9.99D
        saved.Save(IO.Path.Combine(_folder, Program.SettingsFileName))

        Dim store As XmlSettingsStore = Program.LoadSettingsStore(_folder, NewSettingsForm())

        Assert.Equal(9.99D, store.SecondaryValues("boldFee"))
        Assert.Equal(1D, store.SecondaryValues("boldFeeDE"))
    End Sub

    <Fact>
    Public Sub MalformedFileWarnsAndKeepsTheEntriesReadBeforeTheError()
        Dim file As String = IO.Path.Combine(_folder, "broken.xml")
        IO.File.WriteAllText(file, "<Settings><Payments count=""2""><boldFee>0.75</boldFee><highLightFee>2.5</Payments>")
        Dim store As New XmlSettingsStore()

        Dim caption As String = CloseMessageBox(Sub() store.Load(file))

        Assert.Equal(CharCodeConverter.LOAD_ERROR_TITLE, caption)
        Assert.Equal(0.75D, store.SecondaryValues("boldFee"))
        Assert.Equal(2.5D, store.SecondaryValues("highLightFee"))
    End Sub

End Class
