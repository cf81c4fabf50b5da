' Holds a two-level configuration of sections and named keys, each key carrying a min, max and
' step. SetupSys, Section and Cle map onto XML through XmlSerializer attributes: a setupsys root,
' section elements named by a section_name attribute, and cle elements whose name and range are
' attributes. SetupSys.Add creates a section on first use and rejects a repeated key within it,
' and Item finds a key by section and key name or throws. The Old classes keep the same data for
' binary serialization, each level pairing a list of entries with a parallel list of names used as
' its index.
Option Strict On
<System.Xml.Serialization.XmlRoot("setupsys")> _
Public Class SetupSys

    Public Sub New()
    End Sub


    <System.Xml.Serialization.XmlElement("section")> _
    Public Property Section As New List(Of Section)

    ''' <summary>
    ''' Searches sections in list order, and inside each section whose name matches, its keys in
    ''' order. A section with that name but no such key does not end the search, so a later section
    ''' of the same name is still tried. Names compare case-sensitively under the default binary
    ''' string comparison.
    ''' </summary>
    Public Function Item(SectionName As String, KeyName As String) As Cle
        For Each SectionElement In Me.Section
            If SectionElement.Section_name = SectionName Then
                For Each SectionKeyElement In SectionElement.Cle
                    If SectionKeyElement.Cle_name = KeyName Then
                        Return SectionKeyElement
                    End If
                Next
            End If
        Next
        Throw New Exception("Section/clé introuvable")
    End Function

    ''' <summary>
    ''' Builds the Cle from its parts and defers to the other overload, so the section and duplicate
    ''' rules are the same for both.
    ''' </summary>
    Public Sub Add(SectionName As String, KeyName As String, ValMin As Integer, ValMax As Integer, ValPas As Integer)
        Me.Add(SectionName, New Cle(KeyName, ValMin, ValMax, ValPas))
    End Sub

    ''' <summary>
    ''' Only the first section with a matching name is considered: a key with the same name there
    ''' throws, otherwise the key is appended and the method returns. When no section matches, a new
    ''' one is created holding just this key. Example: Add("susp", k1) then Add("susp", k2) gives
    ''' one section with two keys, while adding another key named like k1 to "susp" throws.
    ''' </summary>
    Public Sub Add(SectionName As String, cl As Cle)
        For Each SectionElement In Me.Section
            If SectionElement.Section_name = SectionName Then
                For Each SectionKeyElement In SectionElement.Cle
                    If SectionKeyElement.Cle_name = cl.Cle_name Then
                        Throw New Exception("Section/cle existant.")
                    End If
                Next
                SectionElement.Cle.Add(cl)
                Return
            End If
        Next

        Dim newSection As New Section
        newSection.Section_name = SectionName
        newSection.Cle.Add(cl)
        Me.Section.Add(newSection)
    End Sub

End Class
Public Class Section

    <System.Xml.Serialization.XmlAttribute("section_name")> _
    Public Property Section_name As String = ""

    <System.Xml.Serialization.XmlElement("cle")> _
    Public Property Cle As New List(Of Cle)


End Class

Public Class Cle

    <System.Xml.Serialization.XmlAttribute("cle_name")> _
    Public Property Cle_name As String = ""

    <System.Xml.Serialization.XmlAttribute("min")> _
    Public Property Min As Integer = 0

    <System.Xml.Serialization.XmlAttribute("max")> _
    Public Property Max As Integer = 0

    <System.Xml.Serialization.XmlAttribute("pas")> _
    Public Property Pas As Integer = 0

    ''' <summary>
    ''' Keeps code from creating a Cle without naming its key and range; the public constructor
    ''' takes all four values.
    ''' </summary>
    Private Sub New()
    End Sub
    Public Sub New(ByVal NomCle As String, ValMin As Integer, ValMax As Integer, ValPas As Integer)
        Me.Cle_name = NomCle
        Me.Min = ValMin
        Me.Max = ValMax
        Me.Pas = ValPas
    End Sub

End Class


<System.Serializable()>
Public Class OldSetupSys

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Add keeps these two lists in step: the name at position i in _SectionsIndex belongs to the
    ''' section at position i in _Sections, and IndexOf on the names locates the section.
    ''' </summary>
    Private _Sections As New List(Of OldSetupSysKeys)
    Private _SectionsIndex As New List(Of String)

    ''' <summary>
    ''' Appends to an existing section or creates a new one; a key name already in that section
    ''' throws from OldSetupSysKeys.Add.
    ''' </summary>
    Public Sub Add(ByVal SectionName As String, ByVal Key As OldSetupSysKey)
        If Not _SectionsIndex.Contains(SectionName) Then
            Dim oSetupSysKeys As New OldSetupSysKeys
            oSetupSysKeys.SectionName = SectionName
            oSetupSysKeys.Add(Key)
            _Sections.Add(oSetupSysKeys)
            _SectionsIndex.Add(SectionName)
        Else
            Dim oSetupSysKeys As OldSetupSysKeys = _Sections(_SectionsIndex.IndexOf(SectionName))
            oSetupSysKeys.Add(Key)
        End If
    End Sub
    ''' <summary>
    ''' Stamps the given key list's SectionName with the name passed here, overwriting whatever it
    ''' held; an existing section name throws instead of merging.
    ''' </summary>
    Public Sub Add(ByVal SectionName As String, ByVal Keys As OldSetupSysKeys)
        If Not _SectionsIndex.Contains(SectionName) Then
            Keys.SectionName = SectionName
            _Sections.Add(Keys)
            _SectionsIndex.Add(SectionName)
        Else
            Throw New Exception(String.Format("La section {0} existe déja et ne peux pas être ajouté", SectionName))
        End If
    End Sub
    Default Public ReadOnly Property Item(ByVal SectionName As String, ByVal KeyName As String) As OldSetupSysKey
        Get
            Return Me.GetKey(SectionName, KeyName)
        End Get
    End Property
    ''' <summary>
    ''' A missing section throws here, and a missing key throws from the section's own lookup rather
    ''' than coming back as Nothing.
    ''' </summary>
    Private Function GetKey(ByVal SectionName As String, ByVal KeyName As String) As OldSetupSysKey
        If _SectionsIndex.Contains(SectionName) Then
            Dim oSetupSysKeys As OldSetupSysKeys = _Sections(_SectionsIndex.IndexOf(SectionName))
            Dim oSetupSysKey As OldSetupSysKey = oSetupSysKeys(KeyName)
            If Not oSetupSysKey Is Nothing Then Return oSetupSysKey
        Else
            Throw New Exception(String.Format("La Section {0} n'a pas été trouvé", SectionName))
        End If
        Return Nothing
    End Function

    Public Property Sections As List(Of OldSetupSysKeys)
        Get
            Return _Sections
        End Get
        Set(value As List(Of OldSetupSysKeys))
            _Sections = value
        End Set
    End Property

End Class
<System.Serializable()>
Public Class OldSetupSysKeys

    Private _SectionName As String
    ''' <summary>
    ''' Same parallel-list scheme as OldSetupSys: the name recorded at Add time indexes the key at
    ''' the same position, so renaming a key afterwards does not change how it is found.
    ''' </summary>
    Private _Keys As New List(Of OldSetupSysKey)
    Private _KeysIndex As New List(Of String)

    Public Sub New()
    End Sub

    Public Sub Add(ByVal Key As OldSetupSysKey)
        If Not _KeysIndex.Contains(Key.KeyName) Then
            _Keys.Add(Key)
            _KeysIndex.Add(Key.KeyName)
        Else
            Throw New Exception(String.Format("La clé {0} existe déja et ne peux pas être ajouté", Key.KeyName))
        End If

    End Sub

    Public Property Keys As List(Of OldSetupSysKey)
        Get
            Return _Keys
        End Get
        Set(value As List(Of OldSetupSysKey))
            _Keys = value
        End Set
    End Property
    Default Public ReadOnly Property Item(ByVal KeyName As String) As OldSetupSysKey
        Get
            Return Me.GetKey(KeyName)
        End Get
    End Property
    Private Function GetKey(ByVal KeyName As String) As OldSetupSysKey
        If _KeysIndex.Contains(KeyName) Then
            Dim oSetupSysKey As OldSetupSysKey = _Keys(_KeysIndex.IndexOf(KeyName))
            Return oSetupSysKey
        Else
            Throw New Exception(String.Format("La clé {0} n'a pas été trouvé", KeyName))
        End If
    End Function

    Public Property SectionName As String
        Get
            Return _SectionName
        End Get
        Set(value As String)
            _SectionName = value
        End Set
    End Property

End Class
<System.Serializable()>
Public Class OldSetupSysKey

    Private Sub New()
    End Sub
    Public Sub New(ByVal KeyName As String)
        _KeyName = KeyName
    End Sub
    ''' <summary>
    ''' Chains to the one-argument constructor for the name, then sets the range; omitted values
    ''' stay 0.
    ''' </summary>
    Public Sub New(ByVal KeyName As String, Optional ByVal Min As Integer = 0, Optional ByVal Max As Integer = 0, Optional ByVal Pas As Integer = 0)
        Me.New(KeyName)
        _Min = Min
        _Max = Max
        _Pas = Pas
    End Sub

    Private _KeyName As String
    Private _Min, _Max, _Pas As Integer


    Public Property KeyName() As String
        Get
            Return _KeyName
        End Get
        Set(ByVal value As String)
            _KeyName = value
        End Set
    End Property
    Public Property Min() As Integer
        Get
            Return _Min
        End Get
        Set(ByVal value As Integer)
            _Min = value
        End Set
    End Property
    Public Property Max() As Integer
        Get
            Return _Max
        End Get
        Set(ByVal value As Integer)
            _Max = value
        End Set
    End Property
    Public Property Pas() As Integer
        Get
            Return _Pas
        End Get
        Set(ByVal value As Integer)
            _Pas = value
        End Set
    End Property

End Class
