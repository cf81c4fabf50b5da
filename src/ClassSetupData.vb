' Describes setup files found on disk and the named items read from them. SetupFileInfo takes a
' full path under Setup.SetupsPath and derives the file name parts, plus car and track names from
' the two folders below that root. Setup pairs such a file with its SetupData and copies the car
' and track names when built from both. SetupData holds SetupItem values sorted by name and
' accepts only names on its shared list; each item carries a range, step, value and text lines.
Option Strict On
Public Class Setup
    Public Sub New()
    End Sub
    Public Sub New(ByVal CarName As String)
        _CarName = CarName
    End Sub
    Public Sub New(ByVal CarName As String, ByVal TrackName As String)
        _CarName = CarName
        _TrackName = TrackName
    End Sub
    ''' <summary>
    ''' Car and track names are copied once from the file info here; replacing SetupFileInfo later
    ''' does not update CarName or TrackName.
    ''' </summary>
    Public Sub New(ByVal SetupFileInfo As SetupFileInfo, SetupData As SetupData)
        _SetupFileInfo = SetupFileInfo
        _SetupData = SetupData
        _CarName = SetupFileInfo.CarName
        _TrackName = SetupFileInfo.TrackName
    End Sub


    ''' <summary>
    ''' A fixed folder below the user's Documents, computed once per process; SetupFileInfo measures
    ''' paths against its length.
    ''' </summary>
    Private Shared _SetupsPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Assetto Corsa\Setups"
    Public Shared ReadOnly Property SetupsPath As String
        Get
            Return _SetupsPath
        End Get
    End Property

    Private _SetupFileInfo As SetupFileInfo
    Public Property SetupFileInfo As SetupFileInfo
        Get
            Return _SetupFileInfo
        End Get
        Set(value As SetupFileInfo)
            _SetupFileInfo = value
        End Set
    End Property

    Private _CarName As String
    Public Property CarName() As String
        Get
            Return _CarName
        End Get
        Set(ByVal value As String)
            _CarName = value
        End Set
    End Property
    Private _TrackName As String
    Public Property TrackName() As String
        Get
            Return _TrackName
        End Get
        Set(ByVal value As String)
            _TrackName = value
        End Set
    End Property
    Private _SetupData As SetupData
    Public Property SetupData() As SetupData
        Get
            Return _SetupData
        End Get
        Set(ByVal value As SetupData)
            _SetupData = value
        End Set
    End Property
End Class
Public Class SetupFileInfo
    ''' <summary>
    ''' Every property is fixed here from the path string alone; the file is not opened, so the path
    ''' need not exist yet.
    ''' </summary>
    Public Sub New(ByVal FullPath As String)
        _FullPath = FullPath
        _FileNameWithExtension = System.IO.Path.GetFileName(FullPath)
        _FileNameWithoutExtension = System.IO.Path.GetFileNameWithoutExtension(FullPath)
        ' Lowercased so that case differences in extensions compare equal: "Fast.INI" gives
        ' ".ini".
        _Extension = System.IO.Path.GetExtension(FullPath).ToLower
        ' Element 0 of the split path is the car folder and element 1 the track folder; the path
        ' is parsed twice, once for each.
        _CarName = GetMetaDataFromPath(FullPath)(0)
        _TrackName = GetMetaDataFromPath(FullPath)(1)
    End Sub

    Private _FullPath As String
    Public ReadOnly Property FullPath As String
        Get
            Return _FullPath
        End Get
    End Property

    Private _FileNameWithExtension As String
    Public ReadOnly Property FileNameWithExtension As String
        Get
            Return _FileNameWithExtension
        End Get
    End Property

    Private _FileNameWithoutExtension As String
    Public ReadOnly Property FileNameWithoutExtension As String
        Get
            Return _FileNameWithoutExtension
        End Get
    End Property

    Private _Extension As String
    Public ReadOnly Property Extension As String
        Get
            Return _Extension
        End Get
    End Property

    Private _CarName As String
    Public ReadOnly Property CarName As String
        Get
            Return _CarName
        End Get
    End Property

    Private _TrackName As String
    Public ReadOnly Property TrackName As String
        Get
            Return _TrackName
        End Get
    End Property

    Private Function GetMetaDataFromPath(Path As String) As String()
        Dim CheminRelatif As String
        ' Skips the root and its separator without checking that the path starts with it. Example:
        ' SetupsPath & "\car1\track1\fast.ini" gives "car1\track1\fast.ini", then {"car1",
        ' "track1", "fast.ini"}. "/" separates too, as Mono lists SetupsPath\car1\track1/fast.ini.
        ' A path shorter than the root throws.
        CheminRelatif = Path.Substring(Setup.SetupsPath.Length + 1)
        Dim Parties As String() = CheminRelatif.Split("\"c, "/"c)
        ' Only a file sitting exactly two folders below the root passes; a file directly in a car
        ' folder, or one nested deeper, yields Nothing.
        If Parties.Length = 3 Then
            Return Parties
        End If
        Return Nothing
    End Function

End Class

Public Class SetupData
    Public Sub New()
        _SortedListesItems = New SortedList(Of String, SetupItem)
    End Sub

    ''' <summary>
    ''' Shared by all instances, so adding a name here makes it valid for every SetupData.
    ''' </summary>
    Public Shared DicoSetupItems As New List(Of String) From {"ARB_FRONT",
        "ARB_REAR",
        "BUMP_STOP_RATE_LF",
        "BUMP_STOP_RATE_RF",
        "BUMP_STOP_RATE_LR",
        "BUMP_STOP_RATE_RR",
        "CAMBER_LF",
        "CAMBER_RF",
        "CAMBER_LR",
        "CAMBER_RR",
        "DAMP_BUMP_LF",
        "DAMP_BUMP_RF",
        "DAMP_BUMP_LR",
        "DAMP_BUMP_RR",
        "DAMP_REBOUND_LF",
        "DAMP_REBOUND_RF",
        "DAMP_REBOUND_LR",
        "DAMP_REBOUND_RR",
        "DAMP_FAST_BUMP_LF",
        "DAMP_FAST_BUMP_RF",
        "DAMP_FAST_BUMP_LR",
        "DAMP_FAST_BUMP_RR",
        "DAMP_FAST_REBOUND_LF",
        "DAMP_FAST_REBOUND_RF",
        "DAMP_FAST_REBOUND_LR",
        "DAMP_FAST_REBOUND_RR",
        "DIFF_POWER",
        "DIFF_COAST",
        "ENGINE_LIMITER",
        "FF_FEEDBACK",
        "FF_DAMPER",
        "FINAL_RATIO",
        "FRONT_BIAS",
        "FUEL",
        "GEARSET",
        "INTERNAL_GEAR_2",
        "INTERNAL_GEAR_3",
        "INTERNAL_GEAR_4",
        "INTERNAL_GEAR_5",
        "INTERNAL_GEAR_6",
        "INTERNAL_GEAR_7",
        "PACKER_RANGE_LF",
        "PACKER_RANGE_RF",
        "PACKER_RANGE_LR",
        "PACKER_RANGE_RR",
        "PRESSURE_LF",
        "PRESSURE_RF",
        "PRESSURE_LR",
        "PRESSURE_RR",
        "ROD_LENGTH_LF",
        "ROD_LENGTH_RF",
        "ROD_LENGTH_LR",
        "ROD_LENGTH_RR",
        "ROD_LENGTH_HF",
        "SPRING_RATE_LF",
        "SPRING_RATE_RF",
        "SPRING_RATE_LR",
        "SPRING_RATE_RR",
        "TOE_OUT_LF",
        "TOE_OUT_RF",
        "TOE_OUT_LR",
        "TOE_OUT_RR",
        "TYRES",
        "WING_1",
        "WING_2"}

    ''' <summary>
    ''' Keyed by ItemName under the default string comparer, so Items enumerate in name order rather
    ''' than insertion order.
    ''' </summary>
    Private _SortedListesItems As SortedList(Of String, SetupItem)
    ''' <summary>
    ''' Names are matched case-sensitively against the shared list. An unknown name throws, and a
    ''' name already present throws from SortedList.Add.
    ''' </summary>
    Public Sub Add(SetupItem As SetupItem)
        If DicoSetupItems.Contains(SetupItem.ItemName) Then
            _SortedListesItems.Add(SetupItem.ItemName, SetupItem)
        Else
            Throw New Exception("Le nom du setup Item n'est pas valide")
        End If
    End Sub

    ''' <summary>
    ''' Returns Nothing for an absent name rather than throwing.
    ''' </summary>
    Public Function Item(ItemName As String) As SetupItem
        If _SortedListesItems.ContainsKey(ItemName) Then
            Return _SortedListesItems(ItemName)
        End If
        Return Nothing
    End Function

    Public Property Items As SortedList(Of String, SetupItem)
        Get
            Return _SortedListesItems
        End Get
        Set(value As SortedList(Of String, SetupItem))
            ' Assigning a list here bypasses the name check in Add.
            _SortedListesItems = value
        End Set
    End Property


End Class
''' <summary>
''' The name is fixed at construction, while range, step, value and text lines are public fields
''' filled by the caller. The numbers start at 0, and each item gets its own empty DataText list.
''' </summary>
Public Class SetupItem
    Public Sub New(ByVal ItemName As String)
        Me.ItemName = ItemName
    End Sub
    Public ItemName As String
    Public Min, Max, Pas, Value As Integer
    Public DataText As New List(Of String)
End Class
