#Region " Configuration Form "

Partial Public Class SettingsForm

    Private Const RegistryPath As String = "Software\eBay UK Fee Calculator"

    Private ReadOnly SettingsKey As Microsoft.Win32.RegistryKey

    Private _targetFileName As String

    Public Sub New()
        SettingsKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RegistryPath)
        InitializeComponent()

        ' The controls open on the stored options, since Cancel_Click writes them back. The
        ' keep/delete prompt of SaveSettings is for the user's clicks, not for opening.
        MajorSortOU.Checked = FirstOption
        XmlSort.Checked = SecondOption
        MiscSortCheckBox.Checked = ThirdOption
        EnableCCG.Checked = ShowDetails
        RemoveHandler SaveSettings.CheckedChanged, AddressOf SaveSettings_CheckedChanged
        SaveSettings.Checked = UseFile
        AddHandler SaveSettings.CheckedChanged, AddressOf SaveSettings_CheckedChanged
    End Sub

    Public Property TargetFileName() As String
        Get
            Return _targetFileName
        End Get
        Set(ByVal value As String)
            _targetFileName = value
        End Set
    End Property

    Public Property FirstOption() As Boolean
        Get
            Return Convert.ToBoolean(GetRegistryValue(CharCodeConverter.bd, 0))
        End Get
        Set(ByVal value As Boolean)
            SetRegistryValue(CharCodeConverter.bf, Convert.ToInt16(value))
        End Set
    End Property

    Public Property SecondOption() As Boolean
        Get
            Return Convert.ToBoolean(GetRegistryValue(CharCodeConverter.bh, 0))
        End Get
        Set(ByVal value As Boolean)
            SetRegistryValue(CharCodeConverter.bj, Convert.ToInt16(value))
        End Set
    End Property

    Public Property ThirdOption() As Boolean
        Get
            Return Convert.ToBoolean(GetRegistryValue(CharCodeConverter.bl, 0))
        End Get
        Set(ByVal value As Boolean)
            SetRegistryValue(CharCodeConverter.bn, Convert.ToInt16(value))
        End Set
    End Property

    Public Property UseFile() As Boolean
        Get
            Return Convert.ToBoolean(GetRegistryValue(CharCodeConverter.bp, 0))
        End Get
        Set(ByVal value As Boolean)
            SetRegistryValue(CharCodeConverter.br, Convert.ToInt16(value))
        End Set
    End Property

    Public Property LastSelection() As Integer
        Get
            Return GetRegistryValue(CharCodeConverter.bt, 0)
        End Get
        Set(ByVal value As Integer)
            SetRegistryValue(CharCodeConverter.bv, Convert.ToInt16(value))
        End Set
    End Property

    Public Property LastIndex() As Integer
        Get
            Return GetRegistryValue(CharCodeConverter.bx, 0)
        End Get
        Set(ByVal value As Integer)
            SetRegistryValue(CharCodeConverter.bz, Convert.ToInt16(value))
        End Set
    End Property

    Public Property FeePercent() As Integer
        Get
            Return GetRegistryValue(CharCodeConverter.cb, 100)
        End Get
        Set(ByVal value As Integer)
            SetRegistryValue(CharCodeConverter.cd, value)
        End Set
    End Property

    Public Property ShowDetails() As Boolean
        Get
            Return Convert.ToBoolean(GetRegistryValue(CharCodeConverter.cf, 1)) ' Defaults to 1 (on)
        End Get
        Set(ByVal value As Boolean)
            SetRegistryValue(CharCodeConverter.ch, Convert.ToInt16(value))
        End Set
    End Property

    Public Sub SetRegistryValue(ByVal valueName As String, ByVal value As Integer)
        SettingsKey.SetValue(valueName, value, Microsoft.Win32.RegistryValueKind.DWord)
    End Sub

    Public Function GetRegistryValue(ByVal valueName As String, ByVal defaultValue As Integer) As Object
        If CInt(SettingsKey.GetValue(valueName, 2)) = 2 Then
            SetRegistryValue(valueName, defaultValue)
        End If
        Return SettingsKey.GetValue(valueName, 0, Microsoft.Win32.RegistryValueOptions.DoNotExpandEnvironmentNames)
    End Function

    Private Sub AdjustScale_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DiscountLevelLabel.Text = AdjustScale.Value * 10 & "%"
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FirstOption = MajorSortOU.Checked

        SecondOption = XmlSort.Checked
        ThirdOption = MiscSortCheckBox.Checked
        ShowDetails = EnableCCG.Checked

        FeePercent = AdjustScale.Value * 10

        Close()
    End Sub

    Private Sub SaveSettings_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        UseFile = SaveSettings.Checked

        If Not SaveSettings.Checked Then
            If System.IO.File.Exists(Application.StartupPath & CharCodeConverter.cj & TargetFileName) Then
                If MessageBox.Show(CharCodeConverter.cl & System.IO.Path.GetFileName(TargetFileName) & CharCodeConverter.cn, CharCodeConverter.ᠾ, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    System.IO.File.Delete(Application.StartupPath & CharCodeConverter.cq & TargetFileName)
                End If
            End If
        Else
            If System.IO.File.Exists(Application.StartupPath & CharCodeConverter.cs & TargetFileName) Then
                If MessageBox.Show(CharCodeConverter.cu & System.IO.Path.GetFileName(TargetFileName) & CharCodeConverter.cv, CharCodeConverter.cx, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    System.IO.File.Delete(Application.StartupPath & CharCodeConverter.cz & TargetFileName)
                End If
            End If
        End If

    End Sub

End Class

#End Region
