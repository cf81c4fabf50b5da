' Keeps an INI-style file in memory as a table of sections, each a table of string keys and
' values, and writes the whole file back after every change made through the public methods. The
' constructor picks the text encoding and loads the file if it exists; Load parses [name] headers
' and key=value lines, and Save rewrites every section. Typed reads go through GetValueINI, which
' converts the stored string to the requested type or reports a missing key. Item creates a
' section on demand, and because AddSection saves, merely reading an absent section also writes
' the file.
Option Strict On
Public Class clsFileINI

    Public Class Section
        ''' <summary>
        ''' Keys and values are strings; a later SetKey with the same key replaces the value.
        ''' </summary>
        Private clefs As New Hashtable

        Public Sub SetKey(key As String, value As String)
            ' Load splits each line at its first '=', so a key may not contain one while a value
            ' may: "a=b=c" reads back as key "a" and value "b=c".
            If key.IndexOf("=") >= 0 Then
                Throw New Exception("Caractère '=' interdit")
            End If
            If clefs.ContainsKey(key) Then
                clefs(key) = value
            Else
                clefs.Add(key, value)
            End If
        End Sub

        Public Function GetKey(key As String) As String
            If clefs.ContainsKey(key) Then Return CStr(clefs(key))
            Return Nothing
        End Function

        ''' <summary>
        ''' Reading an absent key inserts it with an empty value, so a plain read can grow the
        ''' section, and the empty entry is written out at the next save. GetKey tests for a key
        ''' without adding it.
        ''' </summary>
        Default Public Property Item(key As String) As String
            Get
                If clefs.ContainsKey(key) Then
                    Return clefs(key).ToString
                Else
                    Me.SetKey(key, "")
                    Return ""
                End If
            End Get
            Set(value As String)
                SetKey(key, value)
            End Set
        End Property

        ''' <summary>
        ''' Get Section's keys
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks>Use in For Each loop.
        ''' For Each obj As Object In Section.Keys</remarks>
        Public ReadOnly Property Keys() As ICollection
            Get
                ' The Hashtable's live key collection, in hash order rather than insertion order;
                ' changing the section while looping over it throws.
                Return clefs.Keys
            End Get
        End Property
        Public Sub DeleteKey(key As String)
            ' In VB, comparing a String to Nothing is also true for "", so an empty key is
            ' rejected here too.
            If key = Nothing Then Throw New Exception("Un argument ne peut pas être 'Null'")

            If clefs.ContainsKey(key) Then
                clefs.Remove(key)
            End If
        End Sub

    End Class
    ''' <summary>
    ''' NotAllow and Allow are what a caller passes to GetValueINI; IsNull and IsNotNull are what it
    ''' writes back.
    ''' </summary>
    Public Enum NullValueINI
        NotAllow
        Allow
        IsNull
        IsNotNull
    End Enum
    Private _Sections As New Hashtable
    Private _strFileName As String
    Dim _TextEncoding As System.Text.Encoding
    Public Sub New(fileName As String, Optional TextEncoding As System.Text.Encoding = Nothing)

        _TextEncoding = TextEncoding
        ' The same encoding serves both Load and Save, so a file has to be read back with the
        ' encoding it was written in.
        If _TextEncoding Is Nothing Then _TextEncoding = System.Text.Encoding.Unicode


        If fileName = Nothing Or fileName = "" Then Throw New Exception("Un argument 'fileName' n'est pas valide")

        _strFileName = fileName
        ' A missing file leaves the section table empty, and nothing is written until the first
        ' change saves.
        If System.IO.File.Exists(fileName) Then Load(fileName)
    End Sub
    Public Sub AddSection(section As String)
        If section = Nothing Then Throw New Exception("Un argument ne peut pas être 'Null'")
        Me._AddSection(section)
        Me.Save()
    End Sub
    ''' <summary>
    ''' Adds without saving, so Load can register headers without rewriting the file it is reading.
    ''' </summary>
    Private Sub _AddSection(section As String)
        If (Not _Sections.ContainsKey(section)) Then
            _Sections.Add(section, New Section)
        End If
    End Sub
    Public Sub RemoveSection(section As String)
        If section = Nothing Then Throw New Exception("Un argument ne peut pas être 'Null'")
        If _Sections.ContainsKey(section) Then
            _Sections.Remove(section)
        End If
        Me.Save()

    End Sub
    Public Sub RemoveKey(section As String, key As String)
        If section = Nothing Or key = Nothing Then Throw New Exception("Un argument ne peut pas être 'Null'")
        Me.Item(section).DeleteKey(key)
        ' Me.Item recreates an absent section before the key is deleted, and the section is
        ' dropped once it holds no keys.
        If Me.Item(section).Keys.Count = 0 Then
            _Sections.Remove(section)
        End If

        Me.Save()
    End Sub
    ''' <summary>
    ''' Returns False instead of throwing when the value is Nothing or the save fails; a failed save
    ''' still leaves the new value in memory. The argument is stored as its ToString text.
    ''' </summary>
    Public Function SetValueINI(section As String, key As String, value As Object) As Boolean
        If section = Nothing Or key = Nothing Then Throw New Exception("Un argument ne peut pas être 'Null'")
        Try
            Me.Item(section).SetKey(key, value.ToString)
            Me.Save()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' NullValue is read, then overwritten. For a missing key or section, NotAllow throws
    ''' INIExceptionUnableToGetValue and any other value becomes IsNull; a found key sets IsNotNull.
    ''' Example: a variable holding Allow, passed for an absent key, holds IsNull afterwards, so
    ''' reusing it on the next call still permits a missing key.
    ''' </summary>
    Public Function GetValueINI(Of T)(section As String, key As String, Optional ByRef NullValue As NullValueINI = NullValueINI.NotAllow) As T
        If section = Nothing Or key = Nothing Then Throw New Exception("Un argument ne peut pas être 'Null'")
        Dim obj As Object = Nothing
        Dim _Type As Type = GetType(T)
        ' Checking for the section first avoids Item, which would create and save an empty
        ' section.
        If _Sections.ContainsKey(section) Then
            obj = Me.Item(section).GetKey(key)
        Else
            obj = Nothing
        End If
        If obj Is Nothing Then
            If NullValue = clsFileINI.NullValueINI.NotAllow Then
                Throw New INIExceptionUnableToGetValue("INI Error Exception : Impossible d'obtenir la valeur correspondante à la clé spécifiée : " & section & "/" & key)
            Else
                NullValue = NullValueINI.IsNull
            End If
        Else
            NullValue = NullValueINI.IsNotNull
        End If
        Dim GetData As T = Nothing
        Try
            ' Convert.ChangeType parses with the current culture, so a decimal separator that is
            ' valid in one locale may fail in another. A missing key allowed as null returns the
            ' default of T.
            If obj IsNot Nothing Then GetData = CType(Convert.ChangeType(obj, _Type), T)
        Catch ex As Exception
            Throw New INIExceptionUnableToConvertValue("INI Error Exception : La valeur obtenue ne peux pas être convertie vers le type attendue !")
        End Try

        Return GetData

    End Function
    Public Function GetValueINI(Of T)(section As String, key As String, Defaut As T) As T
        If section = Nothing Or key = Nothing Then Throw New Exception("Un argument ne peut pas être 'Null'")

        Dim obj As Object = Nothing
        If _Sections.ContainsKey(section) Then
            obj = Me.Item(section).GetKey(key)
        End If

        ' For a missing key, the default is stored in memory as its ToString text and returned.
        ' Me.Item here creates and saves the section when it is absent, but the new key itself
        ' reaches the file only with a later save.
        If obj Is Nothing Then
            Me.Item(section).SetKey(key, Defaut.ToString)
            Return Defaut
        End If
        Dim GetData As T = Nothing

        Try
            GetData = CType(obj, T)
        Catch ex As Exception
            Throw New INIExceptionUnableToConvertValue("INI Error Exception : La valeur obtenue ne peux pas être convertie vers le type attendue !")
        End Try

        Return GetData

    End Function
    Default Public Property Item(section As String) As Section
        Get
            ' AddSection writes the file, so the first read of an unknown section saves it with an
            ' empty [section] header.
            If (Not _Sections.ContainsKey(section)) Then AddSection(section)
            Return DirectCast(_Sections(section), Section)
        End Get
        Set(value As Section)
            ' The placeholder from AddSection is what gets saved; the assigned Section replaces it
            ' only in memory until the next save.
            If (Not _Sections.ContainsKey(section)) Then AddSection(section)
            _Sections(section) = value
        End Set
    End Property
    ''' <summary>
    ''' Ends every line Save writes, header and key lines alike.
    ''' </summary>
    Private newline As String = System.Environment.NewLine

    Private Sub Save()
        ' The file is written where it was read, a bare file name in the working folder.
        Dim aStreamWriter As New System.IO.StreamWriter(_strFileName, False, _TextEncoding)
        Try
            Dim Key As Object
            Dim o As Section
            Dim ColKey As String
            ' Sections come out in the Hashtable's enumeration order, so their order in the file
            ' can differ from the order they were read or added.
            For Each Key In _Sections.Keys
                aStreamWriter.Write("[" & Key.ToString() & "]" & newline)
                o = DirectCast(_Sections(Key.ToString), Section)
                For Each ColKey In o.Keys
                    aStreamWriter.Write(ColKey & "=" & o(ColKey) & newline)
                Next

            Next

            aStreamWriter.Flush()
            aStreamWriter.Close()
        Catch ex As Exception
            ' The file is closed first, so it stays free for the next save or load. A write error
            ' surfaces as a bare IOException without the original exception, unless closing fails
            ' again with its own.
            aStreamWriter.Close()
            Throw New System.IO.IOException
        End Try
    End Sub

    Private Sub Load(fileName As String)
        _Sections = New Hashtable

        Dim _read As String
        ' Opened for reading only, so a read-only file, or one in a read-only folder, loads too.
        Dim read As New System.IO.StreamReader(System.IO.File.Open(fileName, IO.FileMode.OpenOrCreate, IO.FileAccess.Read), _TextEncoding)
        _read = read.ReadToEnd
        ' Closed before parsing, so a malformed line leaves the file free.
        read.Close()

        ' Splitting on CR and LF separately turns each CRLF into an extra empty entry, which the
        ' empty-row check below skips.
        Dim arrstr() As String = _read.Split(New Char() {Convert.ToChar(13), Convert.ToChar(10)})

        Dim CurrentSection As String = ""
        For o As Integer = 0 To arrstr.Length - 1
            Dim currentRow As String = arrstr(o)
            ' A header is any line that starts with '[' and ends with ']', taken without trimming,
            ' so leading or trailing spaces make it a key line instead.
            If (currentRow.StartsWith("[") AndAlso currentRow.EndsWith("]")) Then
                CurrentSection = currentRow.Substring(1, (currentRow.Length - 2))

                Me._AddSection(CurrentSection)
            Else
                If currentRow <> "" Then
                    Dim splitData As String() = currentRow.Split(New Char() {"="c}, 2)
                    Dim key As String = splitData(0)
                    Dim value As String = splitData(1)
                    ' Each key line goes to the section of the most recent header.
                    Me.Item(CurrentSection).SetKey(key, value)
                End If
            End If
        Next


        ' Save writes to this name, so a loaded file is rewritten in place.
        _strFileName = fileName

    End Sub

End Class
''' <summary>
''' Raised by GetValueINI; being Friend, these can only be caught as ApplicationException outside
''' the assembly.
''' </summary>
Friend Class INIExceptionUnableToGetValue
    Inherits ApplicationException

    Public Sub New()
    End Sub

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
    Public Sub New(message As String, inner As Exception)
        MyBase.New(message, inner)
    End Sub
End Class
Friend Class INIExceptionUnableToConvertValue
    Inherits ApplicationException

    Public Sub New()
    End Sub

    Public Sub New(message As String)
        MyBase.New(message)
    End Sub
    Public Sub New(message As String, inner As Exception)
        MyBase.New(message, inner)
    End Sub
End Class
