' Reads, writes and deletes string values and whole keys in the Windows registry, by default under
' a per-user application path that a constructor may replace. Each value method first builds a
' path from SubKey: either appended to the default path with one backslash, or, with
' bNotDefaultPath, taken as a full path whose "HKLM" or "HKCU" prefix selects the hive. It then
' opens the key, and the write and delete methods create the key when it is missing. Profiles are
' numbered child keys whose names are read back through GetStrValue. Renaming copies a key tree
' value by value and then deletes the source, and diagnostic text goes through Log, which raises
' Info only after SetLogStyle has chosen style 0.
Imports Microsoft.Win32


''' <summary>
''' Wraps HKCU access below LandatorDefaultPath. With bNotDefaultPath the SubKey is a full path
''' instead, and a leading "HKLM" or "HKCU" picks the hive. Without a prefix the path is opened in
''' HKCU.
''' </summary>
Public Class ClsRegistry

    ''' <summary>
    ''' Receives each diagnostic line that Log builds, already prefixed with "ClsRegistry - Info : "
    ''' or "ClsRegistry - Error: ".
    ''' </summary>
    Public Delegate Sub InfoEventHandler(ByVal InfoText As String)
    Public Event Info As InfoEventHandler

    ''' <summary>
    ''' Relative to HKEY_CURRENT_USER and without a trailing backslash, because every default-path
    ''' method joins SubKey to it with at most one added backslash.
    ''' </summary>
    Private LandatorDefaultPath As String = "Software\Telratro\landator5\landator-explorer"
    ''' <summary>
    ''' Selects what Log does: -1, the start value, drops every message, 0 raises Info, and any
    ''' other value also drops everything.
    ''' </summary>
    Private m_LogStyle As Integer = -1

    ''' <summary>
    ''' Removes the key together with all of its descendants; a SubKey with a leading backslash is
    ''' appended as is, otherwise one is inserted. Any exception, including a missing key, leaves
    ''' Result False. CInt turns True into -1 in Visual Basic, so the caller gets -1 on success and
    ''' 0 on failure.
    ''' </summary>
    Public Function DeleteRegistryFolder(ByVal SubKey As String) As Integer
        Dim Result As Boolean = False
        Try
            If SubKey.StartsWith("\") Then
                Registry.CurrentUser.DeleteSubKeyTree(LandatorDefaultPath + SubKey)
            Else
                Registry.CurrentUser.DeleteSubKeyTree(LandatorDefaultPath + "\" + SubKey)
            End If
            Result = True
        Catch
            'Result=false because no subkey was existing
        End Try
        Return CInt(Result)
    End Function

    ''' <summary>
    ''' Returns DefaultValue both when the key cannot be opened and when the key exists but lacks
    ''' ValueName, because GetValue receives the same fallback. An empty SubKey reads straight from
    ''' the default path. The key is opened read-only and closed before returning.
    ''' </summary>
    Public Function GetStrValue(ByVal SubKey As String, ByVal ValueName As String, ByVal DefaultValue As String, Optional ByVal bNotDefaultPath As Boolean = False) As String

        Dim myResult As String
        Dim myKey As RegistryKey

        If bNotDefaultPath = False Then
            If SubKey.Length = 0 Then
                myKey = Registry.CurrentUser.OpenSubKey(LandatorDefaultPath)
            ElseIf SubKey.StartsWith("\") Then
                myKey = Registry.CurrentUser.OpenSubKey(LandatorDefaultPath + SubKey)
            Else
                myKey = Registry.CurrentUser.OpenSubKey(LandatorDefaultPath + "\" + SubKey)
            End If
        Else
            ' The prefix test is case-sensitive, so a path starting with "hkcu" falls to the last
            ' branch and is opened with the prefix still in it.
            If SubKey.StartsWith("HKLM") Then
                ' Substring(5) drops the four hive letters and the backslash, e.g.
                ' "HKCU\Software\Telratro\landator5\twain" becomes "Software\Telratro\landator5\twain".
                myKey = Registry.LocalMachine.OpenSubKey(SubKey.Substring(5))
            ElseIf SubKey.StartsWith("HKCU") Then
                myKey = Registry.CurrentUser.OpenSubKey(SubKey.Substring(5))
            Else
                ' Without a recognised prefix the whole string is a path relative to
                ' HKEY_CURRENT_USER.
                myKey = Registry.CurrentUser.OpenSubKey(SubKey)
            End If
        End If
        If myKey Is Nothing Then
            Log("Key not found: " + LandatorDefaultPath + SubKey + " , Value: " & ValueName, -1)
            Log("DefaultValue : " + DefaultValue)
            Return DefaultValue
        End If
        ' GetValue already substitutes DefaultValue for a missing value, so the log line below
        ' shows either the stored text or the fallback.
        myResult = CType(myKey.GetValue(ValueName, DefaultValue), String)
        myKey.Close()
        myKey = Nothing
        Log("GetValue     : " + LandatorDefaultPath + SubKey + "ValueName: " & ValueName & " , Value: " & myResult)
        Return myResult

    End Function

    ''' <summary>
    ''' Opens the key writable and creates it first if it is missing, so a call on a nonexistent key
    ''' leaves an empty key behind. Deleting a value that does not exist throws inside DeleteValue,
    ''' and the empty Catch turns that into a silent no-op.
    ''' </summary>
    Public Sub DeleteStrValue(ByVal SubKey As String, ByVal ValueName As String, Optional ByVal bNotDefaultPath As Boolean = False)

        Dim myKey As RegistryKey

        If bNotDefaultPath = False Then
            Dim strPath As String
            If SubKey = "" Then
                strPath = LandatorDefaultPath
            Else
                If SubKey.StartsWith("\") Then
                    strPath = LandatorDefaultPath + SubKey
                Else
                    strPath = LandatorDefaultPath + "\" + SubKey
                End If
            End If
            ' The True argument requests write access, which DeleteValue needs.
            myKey = Registry.CurrentUser.OpenSubKey(strPath, True)
            If myKey Is Nothing Then
                Log("Key not found: " + strPath, -1)
                myKey = Registry.CurrentUser.CreateSubKey(strPath)
                Log("Key created  : " + strPath)
            End If
            Try
                myKey.DeleteValue(ValueName)
            Catch ex As Exception

            End Try
        Else
            ' Same hive selection as GetStrValue; CreateSubKey below repeats it so a created key
            ' lands in the hive that was searched.
            If SubKey.StartsWith("HKLM") Then
                myKey = Registry.LocalMachine.OpenSubKey(SubKey.Substring(5), True)
            ElseIf SubKey.StartsWith("HKCU") Then
                myKey = Registry.CurrentUser.OpenSubKey(SubKey.Substring(5), True)
            Else
                myKey = Registry.CurrentUser.OpenSubKey(SubKey, True)
            End If
            If myKey Is Nothing Then
                Log("Key not found: " + SubKey, -1)
                If SubKey.StartsWith("HKLM") Then
                    myKey = Registry.LocalMachine.CreateSubKey(SubKey.Substring(5))
                ElseIf SubKey.StartsWith("HKCU") Then
                    myKey = Registry.CurrentUser.CreateSubKey(SubKey.Substring(5))
                Else
                    myKey = Registry.CurrentUser.CreateSubKey(SubKey)
                End If
                Log("Key created  : " + SubKey)
            End If
            Try
                myKey.DeleteValue(ValueName)
            Catch ex As Exception

            End Try
        End If
        ' Reached from both branches; Flush asks the registry to commit the change before the
        ' handle is released.
        myKey.Flush()
        myKey.Close()

    End Sub

    ''' <summary>
    ''' Same path rules and create-if-missing behaviour as DeleteStrValue. SetValue with a String
    ''' stores a string-typed value and replaces any existing value of that name, whatever its
    ''' former type.
    ''' </summary>
    Public Sub WriteStrValue(ByVal SubKey As String, ByVal ValueName As String, ByVal Value As String, Optional ByVal bNotDefaultPath As Boolean = False)

        Dim myKey As RegistryKey

        If bNotDefaultPath = False Then
            Dim strPath As String
            If SubKey = "" Then
                strPath = LandatorDefaultPath
            Else
                If SubKey.StartsWith("\") Then
                    strPath = LandatorDefaultPath + SubKey
                Else
                    strPath = LandatorDefaultPath + "\" + SubKey
                End If
            End If
            myKey = Registry.CurrentUser.OpenSubKey(strPath, True)

            If myKey Is Nothing Then
                Log("Key not found: " + strPath, -1)
                myKey = Registry.CurrentUser.CreateSubKey(strPath)
                Log("Key created  : " + strPath)
            End If
            myKey.SetValue(ValueName, Value)
            Log("SetValue " + strPath + " ValueName: " + ValueName + " , Value : " + Value)
        Else
            If SubKey.StartsWith("HKLM") Then
                myKey = Registry.LocalMachine.OpenSubKey(SubKey.Substring(5), True)
            ElseIf SubKey.StartsWith("HKCU") Then
                myKey = Registry.CurrentUser.OpenSubKey(SubKey.Substring(5), True)
            Else
                myKey = Registry.CurrentUser.OpenSubKey(SubKey, True)
            End If
            If myKey Is Nothing Then
                Log("Key not found: " + SubKey, -1)
                If SubKey.StartsWith("HKLM") Then
                    myKey = Registry.LocalMachine.CreateSubKey(SubKey.Substring(5))
                ElseIf SubKey.StartsWith("HKCU") Then
                    myKey = Registry.CurrentUser.CreateSubKey(SubKey.Substring(5))
                Else
                    myKey = Registry.CurrentUser.CreateSubKey(SubKey)
                End If
                Log("Key created  : " + SubKey)
            End If
            myKey.SetValue(ValueName, Value)
            Log("SetValue " + SubKey + " ValueName: " + ValueName + " , Value : " + Value)
        End If
        myKey.Flush()
        myKey.Close()

    End Sub

    ''' <summary>
    ''' Keeps the built-in default path.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' Replaces the default path for every later call on this instance, including profile lookups,
    ''' existence checks and renames.
    ''' </summary>
    Public Sub New(ByVal myLandatorDefaultPath As String)
        LandatorDefaultPath = myLandatorDefaultPath
    End Sub

    ''' <summary>
    ''' ToString("0#") pads the index to at least two digits, so index 5 reads key "Profile_05" and
    ''' 42 reads "Profile_42"; "###EMPTY###" comes back when the key or its name value is absent.
    ''' </summary>
    Public Function GetProfileName(ByVal index As Integer) As String
        Return GetStrValue("Profile_" + index.ToString("0#"), "#ProfileName", "###EMPTY###")
    End Function

    ''' <summary>
    ''' Scans down from 99 and stops at the highest index whose profile has a name, returning one
    ''' more. Example: names at 0, 1 and 5 stop the loop at 5 and give 6; with no profile the loop
    ''' runs to -1 and gives 0. Gaps below the highest used index are not reused, and a used index
    ''' 99 yields 100.
    ''' </summary>
    Public Function GetNextFreeProfileIndex() As Integer
        Dim myResult As Integer = 99
        While myResult >= 0 AndAlso Me.GetProfileName(myResult) = "###EMPTY###"
            myResult = myResult - 1
        End While
        Return myResult + 1
    End Function

    Public Sub SetLogStyle(ByVal LogStyle As Integer)
        m_LogStyle = LogStyle
    End Sub

    ''' <summary>
    ''' Both names are relative to the default path.
    ''' </summary>
    Public Sub RenameSubKey(ByVal strSubKey As String, ByVal strNewSubKey As String)
        ' Opened writable because DeleteSubKeyTree on this parent needs write access.
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(LandatorDefaultPath, True)
        RenameSubKey(key, strSubKey, strNewSubKey)
        key.Close()
    End Sub

    ''' <summary>
    ''' strPath is always joined with a backslash, so it is given without a leading one. The key is
    ''' opened read-only, any exception counts as not existing, and a successfully opened key is
    ''' closed before returning.
    ''' </summary>
    Public Function SubKeyExists(ByVal strPath As String) As Boolean
        Dim key As RegistryKey = Nothing
        Dim result As Boolean = False
        Try
            key = Registry.CurrentUser.OpenSubKey(Me.LandatorDefaultPath + "\" + strPath, False)
            result = Not key Is Nothing
        Catch ex As Exception
        End Try
        If Not key Is Nothing Then
            key.Close()
        End If
        Return result
    End Function

    ''' <summary>
    ''' The copy runs first so the old key is only removed once the new one is filled. The old key
    ''' goes with its child keys, which the copy has taken along.
    ''' </summary>
    Public Sub RenameSubKey(ByVal parentKey As RegistryKey, ByVal subKeyName As String, ByVal newSubKeyName As String)
        CopyKey(parentKey, subKeyName, newSubKeyName)
        parentKey.DeleteSubKeyTree(subKeyName)
    End Sub

    ''' <summary>
    ''' The destination is created before the source is checked, so a missing source still produces
    ''' an empty destination key; the function returns True whenever it does not throw.
    ''' </summary>
    Private Function CopyKey(ByVal parentKey As RegistryKey, ByVal keyNameToCopy As String, ByVal newKeyName As String) As Boolean
        ' Create new key
        Dim destinationKey As RegistryKey = parentKey.CreateSubKey(newKeyName)

        ' Open the sourceKey we are copying from
        Dim sourceKey As RegistryKey = parentKey.OpenSubKey(keyNameToCopy)

        If sourceKey Is Nothing = False Then
            RecurseCopyKey(sourceKey, destinationKey)
            sourceKey.Close()
        End If
        destinationKey.Close()
        Return True
    End Function

    ''' <summary>
    ''' Copies depth first: the values of the current key, then each child key created under the
    ''' destination and filled recursively. Passing GetValueKind to SetValue keeps each value's
    ''' registry type, such as DWORD or binary, instead of letting it be inferred from the .NET
    ''' object.
    ''' </summary>
    Private Sub RecurseCopyKey(ByVal sourceKey As RegistryKey, ByVal destinationKey As RegistryKey)
        ' Copy all the values
        For Each valueName As String In sourceKey.GetValueNames()
            Dim objValue As Object = sourceKey.GetValue(valueName)
            Dim valKind As RegistryValueKind = sourceKey.GetValueKind(valueName)
            destinationKey.SetValue(valueName, objValue, valKind)
        Next

        ' For Each subKey 
        ' Create a new subKey and copy it recursively
        For Each sourceSubKeyName As String In sourceKey.GetSubKeyNames()
            ' Each child pair is closed right after its recursion, so open handles never exceed
            ' the depth of the tree.
            Dim sourceSubKey As RegistryKey = sourceKey.OpenSubKey(sourceSubKeyName)
            Dim destSubKey As RegistryKey = destinationKey.CreateSubKey(sourceSubKeyName)
            RecurseCopyKey(sourceSubKey, destSubKey)
            sourceSubKey.Close()
            destSubKey.Close()
        Next
    End Sub

    ''' <summary>
    ''' LogType 0 yields an Info line and 1 an Error line; any other type, such as the -1 used for
    ''' "Key not found", raises nothing even under style 0.
    ''' </summary>
    Private Sub Log(ByVal message As String, Optional ByVal LogType As Integer = 0)
        Select Case m_LogStyle
            Case -1
                'no logging
            Case 0
                If LogType = 0 Then
                    RaiseEvent Info("ClsRegistry - Info : " + message)
                ElseIf LogType = 1 Then
                    RaiseEvent Info("ClsRegistry - Error: " + message)
                End If
        End Select
    End Sub

End Class
