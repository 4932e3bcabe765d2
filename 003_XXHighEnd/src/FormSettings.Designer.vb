Option Strict Off
Option Explicit On

Friend NotInheritable Class FormSettings
    Inherits System.Configuration.ApplicationSettingsBase

    Public Sub New()
        MyBase.New()
    End Sub
    <Global.System.Configuration.DefaultSettingValue("Artist\Year - Album"), Global.System.Configuration.UserScopedSetting()> _
    Public Property txtNamingScheme() As String
        Get
            Return CType(Me("txtNamingScheme"), String)
        End Get
        Set(ByVal value As String)
            Me("txtNamingScheme") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property btnFx() As Boolean
        Get
            Return CType(Me("btnFx"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("btnFx") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property HDCDDecodingWantedCheckbox() As Boolean
        Get
            Return CType(Me("HDCDDecodingWantedCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("HDCDDecodingWantedCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property btnArcPrediction() As Boolean
        Get
            Return CType(Me("btnArcPrediction"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("btnArcPrediction") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property btnLinear() As Boolean
        Get
            Return CType(Me("btnLinear"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("btnLinear") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property PresetUserSettings() As System.Collections.ArrayList
        Get
            Return CType(Me("PresetUserSettings"), System.Collections.ArrayList)
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            Me("PresetUserSettings") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property PresetSystemSettings() As System.Collections.ArrayList
        Get
            Return CType(Me("PresetSystemSettings"), System.Collections.ArrayList)
        End Get
        Set(ByVal value As System.Collections.ArrayList)
            Me("PresetSystemSettings") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property QLevelKnob1Position() As Double
        Get
            Return CType(Me("QLevelKnob1Position"), Double)
        End Get
        Set(ByVal value As Double)
            Me("QLevelKnob1Position") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("S01")> _
    Public Property FormPreset() As String
        Get
            Return CType(Me("FormPreset"), String)
        End Get
        Set(ByVal value As String)
            Me("FormPreset") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property IsPhasure384Checkbox() As Boolean
        Get
            Return CType(Me("IsPhasure384Checkbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("IsPhasure384Checkbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property IsPhasure768Checkbox() As Boolean
        Get
            Return CType(Me("IsPhasure768Checkbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("IsPhasure768Checkbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("9")> _
    Public Property RateSwitchSlider() As Integer
        Get
            Return CType(Me("RateSwitchSlider"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("RateSwitchSlider") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property UnderPoweredCheckbox() As Boolean
        Get
            Return CType(Me("UnderPoweredCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("UnderPoweredCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property txtIntermediateFilesFolder() As String
        Get
            Return CType(Me("txtIntermediateFilesFolder"), String)
        End Get
        Set(ByVal value As String)
            Me("txtIntermediateFilesFolder") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property UnevenOnlyCheckbox() As Boolean
        Get
            Return CType(Me("UnevenOnlyCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("UnevenOnlyCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("9")> _
    Public Property DevBufSizeCombobox() As Integer
        Get
            Return CType(Me("DevBufSizeCombobox"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("DevBufSizeCombobox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property KSModeCombobox() As Integer
        Get
            Return CType(Me("KSModeCombobox"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("KSModeCombobox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property PeakExtensionCheckbox() As Boolean
        Get
            Return CType(Me("PeakExtensionCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("PeakExtensionCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property SelectedDeviceName() As String
        Get
            Return CType(Me("SelectedDeviceName"), String)
        End Get
        Set(ByVal value As String)
            Me("SelectedDeviceName") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property UseNormalizedVolume() As Boolean
        Get
            Return CType(Me("UseNormalizedVolume"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("UseNormalizedVolume") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("999")> _
    Public Property VLevelNotches() As Integer
        Get
            Return CType(Me("VLevelNotches"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("VLevelNotches") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("999")> _
    Public Property VLevelDirect() As Integer
        Get
            Return CType(Me("VLevelDirect"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("VLevelDirect") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property txtDemoGalleryFolder() As String
        Get
            Return CType(Me("txtDemoGalleryFolder"), String)
        End Get
        Set(ByVal value As String)
            Me("txtDemoGalleryFolder") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("-")> _
    Public Property lblAvgVolumeText() As String
        Get
            Return CType(Me("lblAvgVolumeText"), String)
        End Get
        Set(ByVal value As String)
            Me("lblAvgVolumeText") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
     Public Property AlbumNormalize() As String
        Get
            Return CType(Me("AlbumNormalize"), String)
        End Get
        Set(ByVal value As String)
            Me("AlbumNormalize") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("-0")> _
    Public Property lblVLevelNormalized() As String
        Get
            Return CType(Me("lblVLevelNormalized"), String)
        End Get
        Set(ByVal value As String)
            Me("lblVLevelNormalized") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("Enter under limit in KB to show")> _
    Public Property EnterUnderLimitInMainCoverArtKBToShowToolStripMenuItem() As String
        Get
            Return CType(Me("EnterUnderLimitInMainCoverArtKBToShowToolStripMenuItem"), String)
        End Get
        Set(ByVal value As String)
            Me("EnterUnderLimitInMainCoverArtKBToShowToolStripMenuItem") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("3000")> _
    Public Property ResizeSize() As Integer
        Get
            Return CType(Me("ResizeSize"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ResizeSize") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("Enter under limit in KB to show")> _
    Public Property EnterUnderLimitInKBToShowToolStripMenuItem() As String
        Get
            Return CType(Me("EnterUnderLimitInKBToShowToolStripMenuItem"), String)
        End Get
        Set(ByVal value As String)
            Me("EnterUnderLimitInKBToShowToolStripMenuItem") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property txtNiceStuffGalleryFolder() As String
        Get
            Return CType(Me("txtNiceStuffGalleryFolder"), String)
        End Get
        Set(ByVal value As String)
            Me("txtNiceStuffGalleryFolder") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property UpsamplingCombobox() As Integer
        Get
            Return CType(Me("UpsamplingCombobox"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("UpsamplingCombobox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("500")> _
    Public Property ThumbCacheSize() As Integer
        Get
            Return CType(Me("ThumbCacheSize"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ThumbCacheSize") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property OSDTextCheckBox() As Boolean
        Get
            Return CType(Me("OSDTextCheckBox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("OSDTextCheckBox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("550")> _
    Public Property WallPaperHeight() As Integer
        Get
            Return CType(Me("WallPaperHeight"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("WallPaperHeight") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property WallPaperBackCheckBox() As Boolean
        Get
            Return CType(Me("WallPaperBackCheckBox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("WallPaperBackCheckBox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property WallPaperBackMirrorCheckBox() As Boolean
        Get
            Return CType(Me("WallPaperBackMirrorCheckBox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("WallPaperBackMirrorCheckBox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property WallPaperAtAttendedCheckBox() As Boolean
        Get
            Return CType(Me("WallPaperAtAttendedCheckBox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("WallPaperAtAttendedCheckBox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property comboBoxDACName() As Integer
        Get
            Return CType(Me("comboBoxDACName"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("comboBoxDACName") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property comboBoxCapture() As Integer
        Get
            Return CType(Me("comboBoxCapture"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("comboBoxCapture") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property InitialXXADirectory() As String
        Get
            Return CType(Me("InitialXXADirectory"), String)
        End Get
        Set(ByVal value As String)
            Me("InitialXXADirectory") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property LastItemVisibleRemote() As Integer
        Get
            Return CType(Me("LastItemVisibleRemote"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("LastItemVisibleRemote") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D0() As Boolean
        Get
            Return CType(Me("D0"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D0") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D1() As Boolean
        Get
            Return CType(Me("D1"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D1") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D2() As Boolean
        Get
            Return CType(Me("D2"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D2") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D3() As Boolean
        Get
            Return CType(Me("D3"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D3") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D4() As Boolean
        Get
            Return CType(Me("D4"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D4") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D5() As Boolean
        Get
            Return CType(Me("D5"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D5") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D6() As Boolean
        Get
            Return CType(Me("D6"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D6") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D7() As Boolean
        Get
            Return CType(Me("D7"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D7") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D8() As Boolean
        Get
            Return CType(Me("D8"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D8") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property D9() As Boolean
        Get
            Return CType(Me("D9"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("D9") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property RunningTime() As Boolean
        Get
            Return CType(Me("RunningTime"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("RunningTime") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property RunningTimeCheckbox() As Boolean
        Get
            Return CType(Me("RunningTimeCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("RunningTimeCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property StopServicesCheckbox() As Boolean
        Get
            Return CType(Me("StopServicesCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("StopServicesCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property RunThemes() As Boolean
        Get
            Return CType(Me("RunThemes"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("RunThemes") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property RunUxSms() As Boolean
        Get
            Return CType(Me("RunUxSms"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("RunUxSms") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property JustPressedPause() As Boolean
        Get
            Return CType(Me("JustPressedPause"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("JustPressedPause") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property StartAtPositionForGetTracks() As Integer
        Get
            Return CType(Me("StartAtPositionForGetTracks"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("StartAtPositionForGetTracks") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property QLevel2() As Integer
        Get
            Return CType(Me("QLevel2"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("QLevel2") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property QLevel3() As Integer
        Get
            Return CType(Me("QLevel3"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("QLevel3") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property QLevel4() As Integer
        Get
            Return CType(Me("QLevel4"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("QLevel4") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property QLevel5() As Integer
        Get
            Return CType(Me("QLevel5"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("QLevel5") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property CopyToXXDriveCheckbox() As Boolean
        Get
            Return CType(Me("CopyToXXDriveCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("CopyToXXDriveCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property AllowFormatChangeCheckbox() As Boolean
        Get
            Return CType(Me("AllowFormatChangeCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("AllowFormatChangeCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property ABStart() As Integer
        Get
            Return CType(Me("ABStart"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ABStart") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property ABEnd() As Integer
        Get
            Return CType(Me("ABEnd"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ABEnd") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("100")> _
    Public Property SplitFileAtSizeSpinner() As Integer
        Get
            Return CType(Me("SplitFileAtSizeSpinner"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("SplitFileAtSizeSpinner") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property StartImmediatelyCheckbox() As Boolean
        Get
            Return CType(Me("StartImmediatelyCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("StartImmediatelyCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property txtInSource() As String
        Get
            Return CType(Me("txtInSource"), String)
        End Get
        Set(ByVal value As String)
            Me("txtInSource") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property LogCheckbox() As Boolean
        Get
            Return CType(Me("LogCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("LogCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("6")> _
    Public Property AllAmazonSitesToolStripMenuItem() As Integer
        Get
            Return CType(Me("AllAmazonSitesToolStripMenuItem"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AllAmazonSitesToolStripMenuItem") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("1")> _
    Public Property ResultsPerSiteToolStripMenuItem() As Integer
        Get
            Return CType(Me("ResultsPerSiteToolStripMenuItem"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("ResultsPerSiteToolStripMenuItem") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property FastRenderingCheckbox() As Boolean
        Get
            Return CType(Me("FastRenderingCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("FastRenderingCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property SimpleSearchCoverArtCheckbox() As Boolean
        Get
            Return CType(Me("SimpleSearchCoverArtCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("SimpleSearchCoverArtCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("1")> _
     Public Property AddToTransactionsToolStripMenuItem() As Integer
        Get
            Return CType(Me("AddToTransactionsToolStripMenuItem"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AddToTransactionsToolStripMenuItem") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("1")> _
     Public Property AddToTransactionsPlayListMenuItem() As Integer
        Get
            Return CType(Me("AddToTransactionsPlayListMenuItem"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("AddToTransactionsPlayListMenuItem") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property ShowCoverArtCheckbox() As Boolean
        Get
            Return CType(Me("ShowCoverArtCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("ShowCoverArtCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("11")> _
    Public Property CoverArtPictureSize() As Integer
        Get
            Return CInt(CStr(Me("CoverArtPictureSize")))
        End Get
        Set(ByVal value As Integer)
            Me("CoverArtPictureSize") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property txtDataFolder() As String
        Get
            Return CType(Me("txtDataFolder"), String)
        End Get
        Set(ByVal value As String)
            Me("txtDataFolder") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property AACheckbox() As Boolean
        Get
            Return CType(Me("AACheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("AACheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property LessDynamicsCheckbox() As Boolean
        Get
            Return CType(Me("LessDynamicsCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("LessDynamicsCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property DisableCrackDetectCheckbox() As Boolean
        Get
            Return CType(Me("DisableCrackDetectCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("DisableCrackDetectCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property LowMemoryCheckbox() As Boolean
        Get
            Return CType(Me("LowMemoryCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("LowMemoryCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property QuattroCheckbox() As Boolean
        Get
            Return CType(Me("QuattroCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("QuattroCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property comboBoxSound() As Integer
        Get
            Return CType(Me("comboBoxSound"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("comboBoxSound") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property ToolTipsCheckbox() As Boolean
        Get
            Return CType(Me("ToolTipsCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("ToolTipsCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property DACNeeds24Bits() As Boolean
        Get
            Return CType(Me("DACNeeds24Bits"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("DACNeeds24Bits") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property DACNeeds32Bits() As Boolean
        Get
            Return CType(Me("DACNeeds32Bits"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("DACNeeds32Bits") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("DAC is 16 bits")> _
    Public Property comboBoxDACBits() As String
        Get
            Return CType(Me("comboBoxDACBits"), String)
        End Get
        Set(ByVal value As String)
            Me("comboBoxDACBits") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("48")> _
    Public Property VLevel() As Integer
        Get
            Return CType(Me("VLevel"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("VLevel") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property IconsHidden() As Boolean
        Get
            Return CType(Me("IconsHidden"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("IconsHidden") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property StandardWallPaperTile() As String
        Get
            Return CType(Me("StandardWallPaperTile"), String)
        End Get
        Set(ByVal value As String)
            Me("StandardWallPaperTile") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property StandardWallPaperStyle() As String
        Get
            Return CType(Me("StandardWallPaperStyle"), String)
        End Get
        Set(ByVal value As String)
            Me("StandardWallPaperStyle") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property StandardWallPaper() As String
        Get
            Return CType(Me("StandardWallPaper"), String)
        End Get
        Set(ByVal value As String)
            Me("StandardWallPaper") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property WallPaperCheckBox() As Boolean
        Get
            Return CType(Me("WallPaperCheckBox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("WallPaperCheckBox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0")> _
    Public Property LastItemVisible() As Integer
        Get
            Return CType(Me("LastItemVisible"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("LastItemVisible") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("No Appointment")> _
    Public Property ProcessorCoreAppointmentScheme() As String
        Get
            Return CType(Me("ProcessorCoreAppointmentScheme"), String)
        End Get
        Set(ByVal value As String)
            Me("ProcessorCoreAppointmentScheme") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
     Public Property PlayUnattendedCheckBox() As Boolean
        Get
            Return CType(Me("PlayUnattendedCheckBox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("PlayUnattendedCheckBox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
     Public Property CheckBoxLibrarySelectionCheckbox() As Boolean
        Get
            Return CType(Me("CheckBoxLibrarySelectionCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("CheckBoxLibrarySelectionCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("R")> _
    Public Property SettingsReset() As String
        Get
            Return CType(Me("SettingsReset"), String)
        End Get
        Set(ByVal value As String)
            Me("SettingsReset") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property txtSource() As String
        Get
            Return CType(Me("txtSource"), String)
        End Get
        Set(ByVal value As String)
            Me("txtSource") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property txtLibraryRoot() As String
        Get
            Return CType(Me("txtLibraryRoot"), String)
        End Get
        Set(ByVal value As String)
            Me("txtLibraryRoot") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("A")> _
    Public Property txtLibrarytime() As String
        Get
            Return CType(Me("txtLibrarytime"), String)
        End Get
        Set(ByVal value As String)
            Me("txtLibrarytime") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("False")> _
    Public Property AppointcoresCheckbox() As Boolean
        Get
            Return CType(Me("AppointcoresCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("AppointcoresCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("True")> _
    Public Property LibraryTestCheckbox() As Boolean
        Get
            Return CType(Me("LibraryTestCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("LibraryTestCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property LibraryGroupCheckbox() As Boolean
        Get
            Return CType(Me("LibraryGroupCheckbox"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("LibraryGroupCheckbox") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("TextUnder")> _
    Public Property ComboBoxLibraryViewSettings() As String
        Get
            Return CType(Me("ComboBoxLibraryViewSettings"), String)
        End Get
        Set(ByVal value As String)
            Me("ComboBoxLibraryViewSettings") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("8")> _
    Public Property LibraryPictureSize() As Integer
        Get
            Return CInt(CStr(Me("LibraryPictureSize")))
        End Get
        Set(ByVal value As Integer)
            Me("LibraryPictureSize") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("283, 29")> _
    Public Property SplitBarPosition() As Global.System.Drawing.Point
        Get
            Return CType(Me("SplitBarPosition"), Global.System.Drawing.Point)
        End Get
        Set(ByVal value As Global.System.Drawing.Point)
            Me("SplitBarPosition") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("336, 23")> _
    Public Property SplitBar2Position() As Global.System.Drawing.Point
        Get
            Return CType(Me("SplitBar2Position"), Global.System.Drawing.Point)
        End Get
        Set(ByVal value As Global.System.Drawing.Point)
            Me("SplitBar2Position") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property txtMusicRoot() As String
        Get
            Return CType(Me("txtMusicRoot"), String)
        End Get
        Set(ByVal value As String)
            Me("txtMusicRoot") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
     Public Property txtLibrarySearch() As String
        Get
            Return CType(Me("txtLibrarySearch"), String)
        End Get
        Set(ByVal value As String)
            Me("txtLibrarySearch") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting()> _
    Public Property FormText() As String
        Get
            Return CType(Me("FormText"), String)
        End Get
        Set(ByVal value As String)
            Me("FormText") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0, 0")> _
    Public Property FormLocation() As Global.System.Drawing.Point
        Get
            Return CType(Me("FormLocation"), Global.System.Drawing.Point)
        End Get
        Set(ByVal value As Global.System.Drawing.Point)
            Me("FormLocation") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property InitialTrackDirectory() As String
        Get
            Return CType(Me("InitialTrackDirectory"), String)
        End Get
        Set(ByVal value As String)
            Me("InitialTrackDirectory") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
    Public Property PlayerPrioText() As String
        Get
            Return CType(Me("PlayerPrioText"), String)
        End Get
        Set(ByVal value As String)
            Me("PlayerPrioText") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
     Public Property ThreadPrioText() As String
        Get
            Return CType(Me("ThreadPrioText"), String)
        End Get
        Set(ByVal value As String)
            Me("ThreadPrioText") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
     Public Property comboBoxQualityText() As Integer
        Get
            Return CType(Me("comboBoxQualityText"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("comboBoxQualityText") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
      Public Property DoubleCheckboxText() As Boolean
        Get
            Return CType(Me("DoubleCheckboxText"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("DoubleCheckboxText") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
     Public Property UpCheckboxText() As Boolean
        Get
            Return CType(Me("UpCheckboxText"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("UpCheckboxText") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("640, 480")> _
    Public Property FormSize() As Global.System.Drawing.Size
        Get
            Return CType(Me("FormSize"), Global.System.Drawing.Size)
        End Get
        Set(ByVal value As Global.System.Drawing.Size)
            Me("FormSize") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("0, 0")> _
    Public Property FormPosition() As Global.System.Drawing.Point
        Get
            Return CType(Me("FormPosition"), Global.System.Drawing.Point)
        End Get
        Set(ByVal value As Global.System.Drawing.Point)
            Me("FormPosition") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("LightGray")> _
    Public Property FormBackColor() As Global.System.Drawing.Color
        Get
            Return CType(Me("FormBackColor"), Global.System.Drawing.Color)
        End Get
        Set(ByVal value As Global.System.Drawing.Color)
            Me("FormBackColor") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
     Public Property InvertCheckboxText() As Boolean
        Get
            Return CType(Me("InvertCheckboxText"), Boolean)
        End Get
        Set(ByVal value As Boolean)
            Me("InvertCheckboxText") = value
        End Set
    End Property
    <Global.System.Configuration.UserScopedSetting(), Global.System.Configuration.DefaultSettingValue("")> _
     Public Property QLevel1Text() As String
        Get
            Return CType(Me("QLevel1Text"), String)
        End Get
        Set(ByVal value As String)
            Me("QLevel1Text") = value
        End Set
    End Property
End Class
