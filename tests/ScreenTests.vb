Public Class ScreenTests

    <Fact>
    Public Sub AboutShowsItsTextsAndLogoAndOkClosesIt()
        Using about As New AboutForm()
            about.Show()

            Assert.Equal(CharCodeConverter.TitleLabelText, Member(Of Label)(about, "lblTitle").Text)
            ' Under Mono a label draws no text when one line of its font is taller than the label.
            For Each name As String In {"lblTitle", "lblVersion", "lblDetails", "lblInfo", "lblFooter"}
                Dim label As Label = Member(Of Label)(about, name)
                Assert.True(label.Font.GetHeight() <= label.Height, name)
            Next
            Assert.NotNull(Member(Of PictureBox)(about, "picLogo").Image)
            Member(Of Button)(about, "btnOK").PerformClick()

            Assert.False(about.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EscapeClosesAbout()
        Using about As New AboutForm()
            about.Show()

            Dim handled As Object = GetType(AboutForm).GetMethod("ProcessDialogKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(about, New Object() {Keys.Escape})

            Assert.True(CBool(handled))
            Assert.False(about.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub SettingsOpenOnTheStoredOptions(ByVal stored As Boolean)
        Dim earlier As SettingsForm = NewSettingsForm()
        earlier.ShowDetails = stored
        earlier.UseFile = stored

        Using settings As SettingsForm = NewSettingsForm()
            Assert.Equal(stored, Member(Of CheckBox)(settings, "EnableCCG").Checked)
            Assert.Equal(stored, Member(Of CheckBox)(settings, "SaveSettings").Checked)
        End Using
    End Sub

End Class
