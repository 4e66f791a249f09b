''' <summary>
''' Keeps two shared key/value tables, user settings and app settings, and saves or restores each
''' one to its own binary file in the current working directory. Saving copies each entry into a
''' list of DictionaryEntry and writes that list with BinaryFormatter. Loading reads the list back,
''' clears the table and re-adds each pair. If the file is missing, loading leaves the table as it
''' was, so callers should load before reading values and save after changing them.
''' </summary>
Public Class MySettings
    Private Const c_UserFile As String = "YsCalender.cfg"
    Private Const c_AppFile As String = "YsCalender.dat"

    ''' <summary>
    ''' Every key and value must be serializable, or BinaryFormatter fails when the table is saved.
    ''' </summary>
    Public Shared UserSettings As New Hashtable
    Public Shared AppSettings As New Hashtable

    Public Shared Sub Serialize_UserSettings()
        Dim SerializeTBL As New List(Of DictionaryEntry)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

        ' FileMode.Create truncates an existing file, so the file holds exactly the table's
        ' contents at save time.
        Using fs As New System.IO.FileStream(c_UserFile, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            For Each ds As DictionaryEntry In UserSettings
                SerializeTBL.Add(ds)
            Next
            ' The list, not the Hashtable, is what the matching load method casts back to.
            formatter.Serialize(fs, SerializeTBL)
        End Using
    End Sub

    Public Shared Sub Deserialize_UserSettings()
        Dim SerializeTBL As New List(Of DictionaryEntry)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

        If System.IO.File.Exists(c_UserFile) Then
            Using fs As New System.IO.FileStream(c_UserFile, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                SerializeTBL = CType(formatter.Deserialize(fs), List(Of DictionaryEntry))
                ' The table is cleared only after Deserialize succeeds, so a failed read keeps the
                ' old entries.
                UserSettings.Clear()
                For Each ds As DictionaryEntry In SerializeTBL
                    UserSettings.Add(ds.Key, ds.Value)
                Next
            End Using
        End If
    End Sub


    Public Shared Sub Serialize_AppSettings()
        Dim SerializeTBL As New List(Of DictionaryEntry)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

        Using fs As New System.IO.FileStream(c_AppFile, System.IO.FileMode.Create, System.IO.FileAccess.Write)
            For Each ds As DictionaryEntry In AppSettings
                SerializeTBL.Add(ds)
            Next
            formatter.Serialize(fs, SerializeTBL)
        End Using
    End Sub

    Public Shared Sub Deserialize_AppSettings()
        Dim SerializeTBL As New List(Of DictionaryEntry)
        Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

        If System.IO.File.Exists(c_AppFile) Then
            Using fs As New System.IO.FileStream(c_AppFile, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                SerializeTBL = CType(formatter.Deserialize(fs), List(Of DictionaryEntry))
                AppSettings.Clear()
                For Each ds As DictionaryEntry In SerializeTBL
                    AppSettings.Add(ds.Key, ds.Value)
                Next
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Prints in Hashtable enumeration order, which need not match the order the entries were
    ''' added.
    ''' </summary>
    Public Shared Sub ConsoleWrite()
        For Each ds As DictionaryEntry In UserSettings
            Console.WriteLine(String.Format("User:{0} - {1}", ds.Key, ds.Value))
        Next
        For Each ds As DictionaryEntry In AppSettings
            Console.WriteLine(String.Format("App:{0} - {1}", ds.Key, ds.Value))
        Next
    End Sub


End Class
