''' <summary>
''' Holds program-wide shared state: the two INI file names with their clsFileINI objects, sorted
''' sets of car and track names, and the current setup.
''' </summary>
Module Main
    Public Const SYSCARS_INI = "SysCars.ini"
    Public SysCarsINI As clsFileINI

    Public Const GENERICSYSSETUP_INI = "GenericSysSetup.ini"
    Public SetupDataINI As clsFileINI

    Public Cars As New SortedSet(Of String)
    Public Tracks As New SortedSet(Of String)
    Public AvailableSetupsItemsForCurrentCar As New List(Of String)
    Public CurrentSetup As Setup

    Public Cars2 As New clsCars

End Module
