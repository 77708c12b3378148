''' <summary>
''' The start. With no argument it runs the fee calculator; a first argument of currency,
''' settings or about runs that screen instead.
''' </summary>
Public Module Program

    Public Const SettingsFileName As String = "Settings.xml"

    Public Const RatesFileName As String = "Rates.xml"

    ''' <summary>
    ''' Loads the saved settings file in the folder where it exists, then the shipped rates. Load
    ''' keeps the first value for a name, so saved values win.
    ''' </summary>
    Public Function LoadSettingsStore(ByVal folder As String, ByVal settings As SettingsForm) As XmlSettingsStore
        Dim store As New XmlSettingsStore()
        Dim settingsFile As String = IO.Path.Combine(folder, settings.TargetFileName)
        If IO.File.Exists(settingsFile) Then
            store.Load(settingsFile)
        End If
        store.Load(IO.Path.Combine(folder, RatesFileName))
        Return store
    End Function

    Public Sub Main(ByVal args As String())
        Application.EnableVisualStyles()

        Dim settings As New SettingsForm()
        settings.TargetFileName = SettingsFileName
        Dim store As XmlSettingsStore = LoadSettingsStore(Application.StartupPath, settings)

        Select Case If(args.Length > 0, args(0), String.Empty)
            Case "currency"
                Application.Run(New CurrencyCalculatorForm())
            Case "settings"
                Application.Run(settings)
            Case "about"
                Application.Run(New AboutForm())
            Case Else
                Application.Run(New FeeCalculatorForm(settings, store))
        End Select

        If settings.UseFile Then
            store.Save(IO.Path.Combine(Application.StartupPath, settings.TargetFileName))
        End If
    End Sub

End Module
