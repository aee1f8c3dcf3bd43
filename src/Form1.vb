''' <summary>
''' Edits the GUILESS scanning defaults under HKCU\Software\Telratro\landator5\twain. Every access goes
''' through the bNotDefaultPath route with an "HKCU" prefix.
''' </summary>
Public Class Form1

    Private gLanguage As ObvaNix.Telratro.ClsLanguage
    ''' <summary>
    ''' Uses the default constructor and log style -1, so it raises no Info events.
    ''' </summary>
    Private gRegistry As ClsRegistry
    ''' <summary>
    ''' True while Form1_Load sets controls from the registry, so the change handlers skip writing
    ''' those values straight back.
    ''' </summary>
    Private bLockEvents As Boolean

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        gLanguage = New ObvaNix.Telratro.ClsLanguage(Application.StartupPath)
        gRegistry = New ClsRegistry

        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        ComboBox4.Items.Clear()

        ComboBox1.Text = "Filter settings"
        ComboBox1.Items.Add("no filter")
        ComboBox1.Items.Add("smooth filter")
        ComboBox1.Items.Add("contrast enhancement")

        ComboBox2.Text = "Light profile"
        ComboBox2.Items.Add("ambient light")
        ComboBox2.Items.Add("internal light")

        ComboBox3.Text = "Resolution"
        ComboBox3.Items.Add("100 dpi")
        ComboBox3.Items.Add("200 dpi")
        ComboBox3.Items.Add("300 dpi")

        ComboBox4.Text = "Colormode"
        ComboBox4.Items.Add("color")
        ComboBox4.Items.Add("greyscale")
        ComboBox4.Items.Add("black&white")

        ' Set before CheckBox1, TrackBar1 and CheckBox2 are assigned, because their change events
        ' would otherwise call SetRegSetting or DeleteRegSetting while loading.
        bLockEvents = True

        ' A stored contrast of "0" and an absent value both leave CheckBox1 unchecked, so a
        ' contrast saved as 0 reads back as off; any other text is converted by CInt into
        ' TrackBar1.
        If Not (GetRegSetting("GUILESS_CONTRAST", "0") = "0") Then
            CheckBox1.Checked = True
            TrackBar1.Value = CInt(GetRegSetting("GUILESS_CONTRAST", "0"))
        End If

        ' GUILESS_LASER is read inverted: "0" checks CheckBox2 and "1" clears it, while an absent
        ' value or other text leaves the box in its designer state.
        If Not (GetRegSetting("GUILESS_LASER", "-1") = "-1") Then
            If (GetRegSetting("GUILESS_LASER", "-1") = "1") Then
                CheckBox2.Checked = False
            ElseIf (GetRegSetting("GUILESS_LASER", "-1") = "0") Then
                CheckBox2.Checked = True
            End If
        End If

        ComboBox1.Focus()

        bLockEvents = False
    End Sub

    ''' <summary>
    ''' Stores the list index itself as the filter code; a SelectedIndex of -1 matches no case and
    ''' writes nothing.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedValueChanged
        If bLockEvents = True Then Exit Sub
        Select Case ComboBox1.SelectedIndex
            Case 0 'no filter
                SetRegSetting("GUILESS_FILTER", "0")
            Case 1 'smooth filter
                SetRegSetting("GUILESS_FILTER", "1")
            Case 2 'contrast enhancement
                SetRegSetting("GUILESS_FILTER", "2")
        End Select
    End Sub

    Private Sub ComboBox2_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox2.SelectedValueChanged
        If bLockEvents = True Then Exit Sub
        Select Case ComboBox2.SelectedIndex
            Case 0 'ambient light
                SetRegSetting("GUILESS_LIGHTPROFILE", "0")
            Case 1 'internal light
                SetRegSetting("GUILESS_LIGHTPROFILE", "1")
        End Select
    End Sub

    Private Sub ComboBox3_SelectedValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox3.SelectedValueChanged
        If bLockEvents = True Then Exit Sub
        ' Resolution is stored as the dpi number rather than the list index.
        Select Case ComboBox3.SelectedIndex
            Case 0 '100dpi
                SetRegSetting("GUILESS_RESOLUTION", "100")
            Case 1 '200dpi
                SetRegSetting("GUILESS_RESOLUTION", "200")
            Case 2 '300dpi
                SetRegSetting("GUILESS_RESOLUTION", "300")
        End Select
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        If bLockEvents = True Then Exit Sub
        ' Colour modes are stored as 1 to 3, one more than the list index.
        Select Case ComboBox4.SelectedIndex
            Case 0 'Color
                SetRegSetting("GUILESS_COLORMODE", "1")
            Case 1 'Greyscale
                SetRegSetting("GUILESS_COLORMODE", "2")
            Case 2 'Black&White
                SetRegSetting("GUILESS_COLORMODE", "3")
        End Select
    End Sub

    ''' <summary>
    ''' Deletes all thirteen GUILESS values in the twain key, including ones no control on this form
    ''' sets, so GetRegSetting afterwards returns its default for each.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        DeleteRegSetting("GUILESS_COLORMODE")
        DeleteRegSetting("GUILESS_RESOLUTION")
        DeleteRegSetting("GUILESS_AUTOCROP")
        DeleteRegSetting("GUILESS_FILTER")
        DeleteRegSetting("GUILESS_LIGHTPROFILE")
        DeleteRegSetting("GUILESS_MANUALSELECTION")
        DeleteRegSetting("GUILESS_MS_LEFT")
        DeleteRegSetting("GUILESS_MS_TOP")
        DeleteRegSetting("GUILESS_MS_RIGHT")
        DeleteRegSetting("GUILESS_MS_BOTTOM")
        DeleteRegSetting("GUILESS_CONTRAST")
        DeleteRegSetting("GUILESS_LASER")
        DeleteRegSetting("GUILESS_WHITEBALANCE")
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox1.CheckedChanged
        If bLockEvents = True Then Exit Sub
        ' The contrast value exists only while CheckBox1 is checked; unchecking deletes it rather
        ' than writing 0.
        If CheckBox1.Checked = True Then
            SetRegSetting("GUILESS_CONTRAST", TrackBar1.Value.ToString)
        Else
            DeleteRegSetting("GUILESS_CONTRAST")
        End If
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As EventArgs) Handles TrackBar1.Scroll
        If bLockEvents = True Then Exit Sub
        ' Writes on every scroll step, so the stored value follows the slider while CheckBox1 is
        ' checked.
        If CheckBox1.Checked = True Then
            SetRegSetting("GUILESS_CONTRAST", TrackBar1.Value.ToString)
        Else
            DeleteRegSetting("GUILESS_CONTRAST")
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox2.CheckedChanged
        If bLockEvents = True Then Exit Sub
        ' Checked stores "0" and unchecked "1", the same inverted mapping Form1_Load reads back.
        If CheckBox2.Checked = True Then
            SetRegSetting("GUILESS_LASER", "0")
        Else
            SetRegSetting("GUILESS_LASER", "1")
        End If
    End Sub

    ''' <summary>
    ''' The "HKCU" prefix with bNotDefaultPath True makes ClsRegistry open
    ''' Software\Telratro\landator5\twain under HKEY_CURRENT_USER, creating the key if it is
    ''' missing.
    ''' </summary>
    Private Sub DeleteRegSetting(ByVal strValueName As String)
        gRegistry.DeleteStrValue("HKCU\Software\Telratro\landator5\twain", strValueName, True)
    End Sub

    Private Function GetRegSetting(ByVal strValueName As String, ByVal strDefaultValue As String) As String
        ' A missing key or value yields strDefaultValue.
        Return gRegistry.GetStrValue("HKCU\Software\Telratro\landator5\twain", strValueName, strDefaultValue, True)
    End Function

    Private Sub SetRegSetting(ByVal strValueName As String, ByVal strVal As String)
        gRegistry.WriteStrValue("HKCU\Software\Telratro\landator5\twain", strValueName, strVal, True)
    End Sub

End Class
