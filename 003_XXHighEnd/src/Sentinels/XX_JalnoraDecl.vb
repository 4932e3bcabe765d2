' Holds the state and the native cdrip.dll entry points used to read and rip audio CDs, split
' across a table-of-contents and CD-Text reader, a rip settings holder, and a driver wrapper. Each
' class seeds its fields from Constants.GetInt and StringTable.GetString lookups. Integer lookups
' become flags by comparing the result with zero. The classes declare fields, constants,
' structures and external functions only, with no method bodies.
Imports XXHighEnd
Namespace Global.Sentinels
    Friend NotInheritable Class CdTocReader
        Private _state As Integer = Constants.GetInt(24648)
        Public _cdTextData As Object = StringTable.GetString(61847)
        ''' <summary>
        ''' Each of these flags is True when its looked-up integer is nonzero, and it is held boxed
        ''' in an Object field rather than as a Boolean.
        ''' </summary>
        Public _useErrorCorrection As Object = Constants.GetInt(24652) <> 0
        Public _useJitterCorrection As Object = Constants.GetInt(24656) <> 0
        Public _useCache As Object = Constants.GetInt(24660) <> 0
        Public _verifyRips As Object = Constants.GetInt(24664) <> 0
        ''' <summary>
        ''' Reader states are plain integer constants from 0 to 5, while _state is seeded from a
        ''' lookup rather than from one of these constants.
        ''' </summary>
        Public Const StateIdle As Integer = 0, StateReading As Integer = 1, StateRipping As Integer = 2, StatePaused As Integer = 3, StateDone As Integer = 4, StateError As Integer = 5
        Private Const ReadBufferSize As Integer = 29500
        Private _activeDrive As Long
        Private _tracks As Collection
        Private _firstTrack As Long
        Private _lastTrack As Long
        Private _trackCount As Long
        ''' <summary>
        ''' The array length equals the looked-up count, because the VB bound is the count minus
        ''' one; a lookup of 100 gives indices 0 through 99.
        ''' </summary>
        Private _trackOffsets As Long() = New Long(Constants.GetInt(24668) - 1) {}

        ''' <summary>
        ''' Alias binds each managed name to the cdrip.dll export of that name, so renaming the VB
        ''' identifier leaves the native call unchanged.
        ''' </summary>
        Private Declare Function ReadCdText Lib "cdrip.dll" Alias "CR_ReadCDText" (ByVal p0 As String, ByVal p1 As Long, ByVal p2 As Integer) As Long
        Private Declare Function ReadToc Lib "cdrip.dll" Alias "CR_ReadToc" () As Long
        Private Declare Function GetNumTocEntries Lib "cdrip.dll" Alias "CR_GetNumTocEntries" () As Long
        Private Declare Function GetTocEntry Lib "cdrip.dll" Alias "CR_GetTocEntry" (ByVal p0 As Long) As Decimal
        Private Declare Sub SetActiveCdRom Lib "cdrip.dll" Alias "CR_SetActiveCDROM" (ByVal p0 As Long)
        ''' <summary>
        ''' RtlMoveMemory copies the given byte count from the second argument into the first and
        ''' tolerates overlapping regions.
        ''' </summary>
        Private Declare Sub CopyMemory Lib "kernel32" Alias "RtlMoveMemory" (ByVal p0 As String, ByVal p1 As String, ByVal p2 As Long)
        Private Declare Function VarPtr Lib "msvbvm60.dll" Alias "VarPtr" (ByVal p0 As Long) As Long

        ''' <summary>
        ''' The field order follows a CD-Text pack: four header bytes, then a text byte array, then
        ''' two CRC bytes. Text is a reference array, so it is not laid out inline.
        ''' </summary>
        Private Structure TocEntryRecord
            Public PackType As Byte
            Public TrackNumber As Byte
            Public SequenceNumber As Byte
            Public CharacterPosition As Byte
            Public Text() As Byte
            Public Crc0 As Byte
            Public Crc1 As Byte
        End Structure

        Private Structure SubchannelRecord
            Public StartSector As Long
            Public Flags As Byte
            Public TrackNumber As Byte
        End Structure
    End Class
End Namespace

Namespace Global.Sentinels
    Friend NotInheritable Class CdRipOptions
        Private _state As Integer = Constants.GetInt(24788)
        Public _fileNameTemplate As String = StringTable.GetString(61874)
        Public _createPlaylist As Boolean = Constants.GetInt(24792) <> 0
        Public _normalizeVolume As Boolean = Constants.GetInt(24796) <> 0
        Public _ejectWhenDone As Boolean = Constants.GetInt(24800) <> 0
        Public _overwriteExisting As Boolean = Constants.GetInt(24804) <> 0
        Private _startSector As Long
        Private _endSector As Long
        Private _currentSector As Long
        Private _currentTrack As Byte
        Private _readMode As ReadMode
        Private _bytesRead As Long

        ''' <summary>
        ''' The ReadMode members are explicitly 4 and 16, so _readMode starts at 0, which matches
        ''' neither member until it is assigned.
        ''' </summary>
        Public Enum ReadMode As Integer
            Standard = 4
            Extended = 16
        End Enum
    End Class
End Namespace

Namespace Global.Sentinels
    Friend NotInheritable Class CdRipDriver
        ''' <summary>
        ''' The result codes run contiguously from ResultOk at 0 to ResultUnknown at 5.
        ''' </summary>
        Public Const ResultOk As Integer = 0, ResultBusy As Integer = 1, ResultNoDrive As Integer = 2, ResultReadError As Integer = 3, ResultTimeout As Integer = 4, ResultUnknown As Integer = 5
        Private _state As Integer = Constants.GetInt(24816)
        Public _libraryPath As String = StringTable.GetString(61912)
        Public _enableJitter As Boolean = Constants.GetInt(24820) <> 0
        Public _enableC2 As Boolean = Constants.GetInt(24824) <> 0
        Public _enableCache As Boolean = Constants.GetInt(24828) <> 0
        Public _enableVerify As Boolean = Constants.GetInt(24832) <> 0
        Private _versionText As String
        ''' <summary>
        ''' _initialized starts False and _versionText starts as Nothing until they are set.
        ''' </summary>
        Private _initialized As Boolean

        Private Declare Function Init Lib "cdrip.dll" Alias "CR_Init" (ByVal p0 As String) As Long
        Private Declare Function GetCdRipVersion Lib "cdrip.dll" Alias "CR_GetCDRipVersion" () As Long
        Private Declare Function GetNumCdRom Lib "cdrip.dll" Alias "CR_GetNumCDROM" () As Long
        Private Declare Function GetActiveCdRom Lib "cdrip.dll" Alias "CR_GetActiveCDROM" () As Long
    End Class
End Namespace
