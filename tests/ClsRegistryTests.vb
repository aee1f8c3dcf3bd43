''' <summary>
''' ClsRegistry against Mono's registry, under a base path of the tests' own that each test removes.
''' </summary>
Public Class ClsRegistryTests
    Implements IDisposable

    Private Const BasePath As String = "Software\Telratro\landator5\obvanix-tests"
    ''' <summary>
    ''' Where a ClsRegistry made without a base path stores the relative path obvanix-tests, as the
    ''' first test checks by opening this key directly.
    ''' </summary>
    Private Const UnderDefaultPath As String = "Software\Telratro\landator5\landator-explorer\obvanix-tests"

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes each test's instance after the test. Passing False keeps the delete quiet
        ' when a test never created the key, so cleanup cannot fail a test.
        Registry.CurrentUser.DeleteSubKeyTree(BasePath, False)
        Registry.CurrentUser.DeleteSubKeyTree(UnderDefaultPath, False)
    End Sub

    <Fact>
    Public Sub Values_UnderTheDefaultBasePath()
        Dim reg As New ClsRegistry
        Assert.Equal("none", reg.GetStrValue("obvanix-tests", "Name", "none"))
        reg.WriteStrValue("obvanix-tests", "Name", "value")
        ' Reads through the registry API directly to check that WriteStrValue stores a plain
        ' string kind, not just something GetStrValue can read back.
        Using key = Registry.CurrentUser.OpenSubKey(UnderDefaultPath)
            Assert.Equal(RegistryValueKind.String, key.GetValueKind("Name"))
        End Using
        ' A leading backslash on the relative path must name the same key.
        Assert.Equal("value", reg.GetStrValue("\obvanix-tests", "Name", "none"))
        Assert.Equal("none", reg.GetStrValue("obvanix-tests", "Other", "none"))
        reg.DeleteStrValue("obvanix-tests", "Name")
        ' Deleting a value that is already gone is expected not to throw.
        reg.DeleteStrValue("\obvanix-tests", "Name")
        Assert.Equal("none", reg.GetStrValue("obvanix-tests", "Name", "none"))
    End Sub

    <Fact>
    Public Sub Values_UnderAFullHkcuPath()
        Dim reg As New ClsRegistry
        Dim path As String = "HKCU\" & BasePath
        Assert.Equal("none", reg.GetStrValue(path, "Name", "none", True))
        reg.WriteStrValue(path, "Name", "value", True)
        Assert.Equal("value", reg.GetStrValue(path, "Name", "none", True))
        ' With the full-path flag set, the path without its HKCU\ prefix is expected to reach the
        ' same value.
        Assert.Equal("value", reg.GetStrValue(BasePath, "Name", "none", True))
        Assert.Equal("none", reg.GetStrValue(path, "Other", "none", True))
        reg.DeleteStrValue(path, "Name", True)
        reg.DeleteStrValue(path, "Name", True)
        Assert.Equal("none", reg.GetStrValue(path, "Name", "none", True))
    End Sub

    <Fact>
    Public Sub ProfileSlots_NextFreeIsOnePastTheHighestUsed()
        Dim reg As New ClsRegistry(BasePath)
        Assert.Equal(0, reg.GetNextFreeProfileIndex())
        ' Fills slots 0 to 3 and 7, leaving 4 to 6 free. The key names come out as Profile_00 to
        ' Profile_07 because each index here is a single digit.
        For Each index In {0, 1, 2, 3, 7}
            reg.WriteStrValue("Profile_0" & index, "#ProfileName", "Profile " & index)
        Next
        Assert.Equal("Profile 7", reg.GetProfileName(7))
        Assert.Equal("###EMPTY###", reg.GetProfileName(5))
        ' The gap at 4 is not reused: the next free index is 8, one past the highest used slot, 7.
        Assert.Equal(8, reg.GetNextFreeProfileIndex())
    End Sub

    <Fact>
    Public Sub SubKeys_RenameCopiesValuesAndSubKeysAndDeleteReportsIt()
        Dim reg As New ClsRegistry(BasePath)
        ' Builds the source key with the raw API, with string, DWord and multi-string values and a
        ' child key, so the rename must keep each value's kind and copy nested keys too.
        Using key = Registry.CurrentUser.CreateSubKey(BasePath & "\Old")
            key.SetValue("Text", "abc")
            key.SetValue("Number", 42, RegistryValueKind.DWord)
            key.SetValue("Lines", {"a", "b"}, RegistryValueKind.MultiString)
            key.CreateSubKey("Child").SetValue("Inner", "x")
        End Using
        Assert.True(reg.SubKeyExists("Old"))
        Assert.False(reg.SubKeyExists("New"))

        reg.RenameSubKey("Old", "New")

        Assert.False(reg.SubKeyExists("Old"))
        Using key = Registry.CurrentUser.OpenSubKey(BasePath & "\New")
            Assert.Equal("abc", key.GetValue("Text"))
            Assert.Equal(RegistryValueKind.DWord, key.GetValueKind("Number"))
            Assert.Equal(42, key.GetValue("Number"))
            Assert.Equal(RegistryValueKind.MultiString, key.GetValueKind("Lines"))
            Assert.Equal({"a", "b"}, CType(key.GetValue("Lines"), String()))
        End Using
        Assert.Equal("x", reg.GetStrValue("New\Child", "Inner", "none"))

        ' DeleteRegistryFolder is expected to give -1 when it removed an existing key, and 0 when
        ' the key is already gone (below it is named with a leading backslash).
        Assert.Equal(-1, reg.DeleteRegistryFolder("New"))
        Assert.False(reg.SubKeyExists("New"))
        Assert.Equal(0, reg.DeleteRegistryFolder("\New"))
    End Sub

    <Fact>
    Public Sub Info_IsRaisedOnlyAfterSetLogStyleZero()
        Dim reg As New ClsRegistry(BasePath)
        Dim infos As New List(Of String)
        AddHandler reg.Info, Sub(text) infos.Add(text)
        reg.WriteStrValue("", "Name", "value")
        reg.GetStrValue("", "Name", "none")
        ' Until SetLogStyle(0) is called, neither writes nor reads raise Info.
        Assert.Empty(infos)

        reg.SetLogStyle(0)
        reg.WriteStrValue("", "Name", "other")
        ' The message carries the full key path built from the base path, then the value name and
        ' the written value.
        Assert.Equal({"ClsRegistry - Info : SetValue " & BasePath & " ValueName: Name , Value : other"}, infos)
        infos.Clear()
        ' "Key not found" is logged as type -1 and never raised.
        reg.GetStrValue("Missing", "Name", "none")
        Assert.Equal({"ClsRegistry - Info : DefaultValue : none"}, infos)
    End Sub

End Class
