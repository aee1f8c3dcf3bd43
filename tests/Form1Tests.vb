<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the GUILESS settings window as the program shows it and reads back what it stored under
''' HKCU\Software\Telratro\landator5\twain through ClsRegistry. Each test removes the twain key.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private Const TwainKey As String = "HKCU\Software\Telratro\landator5\twain"
    Private ReadOnly gRegistry As New ClsRegistry

    Private Function Stored(ByVal ValueName As String) As String
        ' Passing Nothing as the default makes a missing value read back as Nothing, which the
        ' tests check with Assert.Null.
        Return gRegistry.GetStrValue(TwainKey, ValueName, Nothing, True)
    End Function

    Private Shared Function Shown() As Form1
        Dim form As New Form1
        ' Showing the form runs its start-up code, which the tests expect to fill the lists and
        ' load the stored settings into the controls.
        form.Show()
        Return form
    End Function

    Private Shared Function Find(Of T As Control)(ByVal form As Form1, ByVal name As String) As T
        ' Controls(name) searches only the form's direct children, so this finds only controls
        ' placed straight on the form, and a missing one gives Nothing.
        Return CType(form.Controls(name), T)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Substring(5) drops the five characters HKCU\ to leave the path that Registry.CurrentUser
        ' expects.
        Registry.CurrentUser.DeleteSubKeyTree(TwainKey.Substring(5), False)
    End Sub

    ''' <summary>
    ''' Each row gives the stored contrast and laser values (Nothing means unset), then the expected
    ''' contrast box, slider and laser-off box. A stored contrast of 0 leaves the box clear and the
    ''' slider at 50, and a laser value of 0 ticks the always-off box.
    ''' </summary>
    <Theory>
    <InlineData("70", "0", True, 70, True)>
    <InlineData("0", "1", False, 50, False)>
    <InlineData(Nothing, Nothing, False, 50, False)>
    Public Sub Start_ShowsStoredContrastAndLaser(ByVal contrast As String, ByVal laser As String, ByVal contrastSet As Boolean, ByVal slider As Integer, ByVal laserOff As Boolean)
        If contrast IsNot Nothing Then gRegistry.WriteStrValue(TwainKey, "GUILESS_CONTRAST", contrast, True)
        If laser IsNot Nothing Then gRegistry.WriteStrValue(TwainKey, "GUILESS_LASER", laser, True)
        Using form As Form1 = Shown()
            Assert.Equal("Landator Twain GUILESS settings", form.Text)
            Assert.Equal(contrastSet, Find(Of CheckBox)(form, "CheckBox1").Checked)
            Assert.Equal(slider, Find(Of TrackBar)(form, "TrackBar1").Value)
            Assert.Equal(laserOff, Find(Of CheckBox)(form, "CheckBox2").Checked)
            ' Loading writes nothing back.
            Assert.Equal(contrast, Stored("GUILESS_CONTRAST"))
            Assert.Equal(laser, Stored("GUILESS_LASER"))
        End Using
    End Sub

    <Fact>
    Public Sub Start_FillsTheFourLists()
        Using form As Form1 = Shown()
            Assert.Equal({"no filter", "smooth filter", "contrast enhancement"}, Find(Of ComboBox)(form, "ComboBox1").Items.Cast(Of String)())
            Assert.Equal({"ambient light", "internal light"}, Find(Of ComboBox)(form, "ComboBox2").Items.Cast(Of String)())
            Assert.Equal({"100 dpi", "200 dpi", "300 dpi"}, Find(Of ComboBox)(form, "ComboBox3").Items.Cast(Of String)())
            Assert.Equal({"color", "greyscale", "black&white"}, Find(Of ComboBox)(form, "ComboBox4").Items.Cast(Of String)())
            ' The first list shows a prompt text that is not one of its items.
            Assert.Equal("Filter settings", Find(Of ComboBox)(form, "ComboBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Lists_StoreTheCodeOfThePickedItem()
        ' Each tuple pairs a list with the value it writes and the code stored for each item
        ' position. For example, picking position 2 of ComboBox4, black&white, should store 3.
        Dim picks = {
            ("ComboBox1", "GUILESS_FILTER", {"0", "1", "2"}),
            ("ComboBox2", "GUILESS_LIGHTPROFILE", {"0", "1"}),
            ("ComboBox3", "GUILESS_RESOLUTION", {"100", "200", "300"}),
            ("ComboBox4", "GUILESS_COLORMODE", {"1", "2", "3"})}
        Using form As Form1 = Shown()
            For Each pick In picks
                For index As Integer = 0 To pick.Item3.Length - 1
                    ' Setting SelectedIndex from code must store the code at once, since the value
                    ' is read back straight after.
                    Find(Of ComboBox)(form, pick.Item1).SelectedIndex = index
                    Assert.Equal(pick.Item3(index), Stored(pick.Item2))
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LaserAlwaysOff_StoresZeroCheckedAndOneUnchecked()
        Using form As Form1 = Shown()
            Dim laser = Find(Of CheckBox)(form, "CheckBox2")
            laser.Checked = True
            ' The box means laser always off, so ticking it stores 0 and clearing it stores 1.
            Assert.Equal("0", Stored("GUILESS_LASER"))
            laser.Checked = False
            Assert.Equal("1", Stored("GUILESS_LASER"))
        End Using
    End Sub

    <Fact>
    Public Sub SetContrast_StoresTheSliderAndUncheckingDeletesIt()
        Using form As Form1 = Shown()
            ' The slider moves before the box is ticked. Ticking is what stores the slider's
            ' current value, 70 here.
            Find(Of TrackBar)(form, "TrackBar1").Value = 70
            Dim contrast = Find(Of CheckBox)(form, "CheckBox1")
            contrast.Checked = True
            Assert.Equal("70", Stored("GUILESS_CONTRAST"))
            contrast.Checked = False
            ' Clearing the box removes the value instead of writing a number.
            Assert.Null(Stored("GUILESS_CONTRAST"))
        End Using
    End Sub

    <Fact>
    Public Sub Reset_DeletesAllThirteenGuilessValues()
        Dim names = {"GUILESS_COLORMODE", "GUILESS_RESOLUTION", "GUILESS_AUTOCROP", "GUILESS_FILTER", "GUILESS_LIGHTPROFILE",
                     "GUILESS_MANUALSELECTION", "GUILESS_MS_LEFT", "GUILESS_MS_TOP", "GUILESS_MS_RIGHT", "GUILESS_MS_BOTTOM",
                     "GUILESS_CONTRAST", "GUILESS_LASER", "GUILESS_WHITEBALANCE"}
        For Each name In names
            gRegistry.WriteStrValue(TwainKey, name, "1", True)
        Next
        ' A value outside the thirteen must survive, so the reset may remove only the listed
        ' values and not the whole twain key.
        gRegistry.WriteStrValue(TwainKey, "OTHER", "kept", True)
        Using form As Form1 = Shown()
            Find(Of Button)(form, "Button1").PerformClick()
        End Using
        Assert.All(names, Sub(name) Assert.Null(Stored(name)))
        Assert.Equal("kept", Stored("OTHER"))
    End Sub

End Class
