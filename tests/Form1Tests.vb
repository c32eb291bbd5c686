''' <summary>
''' Drives Form1 as a user does: shows it, picks drop-down items, types the name, clicks button1
''' and reads the lines of richTextBox1.
''' </summary>
Public Class Form1Tests

    ' Picks are pairs of a control name and the item or text to put in it.
    Private Shared Function Click(form As Form1, ParamArray picks() As String) As String()
        ' Picks are read two at a time, so the array must have an even length and each control
        ' name must be followed by its value.
        For i = 0 To picks.Length - 1 Step 2
            ' Find with True also searches nested containers, and taking the first match means the
            ' named control must exist.
            Dim box = form.Controls.Find(picks(i), True)(0)
            If TypeOf box Is ComboBox Then
                Dim combo = CType(box, ComboBox)
                ' IndexOf returns -1 for an item that is not in the list, which clears the
                ' selection, so the assertion below catches a misspelled item in a test.
                combo.SelectedIndex = combo.Items.IndexOf(picks(i + 1))
                Assert.Equal(picks(i + 1), combo.Text)
            Else
                ' Controls that are not drop-downs, such as textBox1, take the value as plain
                ' text.
                box.Text = picks(i + 1)
            End If
        Next
        ' The click comes after every pick, so the form builds its output from the final state of
        ' all controls.
        CType(form.Controls.Find("button1", True)(0), Button).PerformClick()
        ' Carriage returns are removed before splitting on line feeds, so the result is the same
        ' whichever line ending the box uses. Index 0 is the first output line, which is why the
        ' name line is at index 1.
        Return form.Controls.Find("richTextBox1", True)(0).Text.Replace(vbCr, "").Split(CChar(vbLf))
    End Function

    ''' <summary>
    ''' The form is shown so its controls are created and the Visible check can report true.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Four control-and-item pairs with no comboBox2 pair, so each test picks the mode itself.
    ''' </summary>
    Private Shared ReadOnly TopHardware() As String = {"comboBox3", ">3 Ghz", "comboBox1", "Radeon x800/x700 256mb", "comboBox5", ">2 Gb", "comboBox4", "Athlon"}

    Private Shared Function WithMode(hardware() As String, mode As String) As String()
        ' Concat builds a new array, so the shared TopHardware array is never changed between
        ' tests.
        Return hardware.Concat({"comboBox2", mode}).ToArray()
    End Function

    <Fact>
    Public Sub Start_ShowsFilledDropDownsPlaceholderAndEmptyOutput()
        Using form = Shown()
            ' "Red" is the name of a drop-down control here, not a colour value. Every drop-down
            ' must start with nothing selected.
            Dim counts As New Dictionary(Of String, Integer) From {{"comboBox1", 26}, {"comboBox2", 2}, {"comboBox3", 5}, {"comboBox4", 7}, {"comboBox5", 5}, {"comboBox6", 5}, {"Red", 5}}
            For Each pair In counts
                Dim combo = CType(form.Controls.Find(pair.Key, True)(0), ComboBox)
                Assert.Equal(pair.Value, combo.Items.Count)
                Assert.Equal(-1, combo.SelectedIndex)
            Next
            Assert.Equal("(Name)", form.Controls.Find("textBox1", True)(0).Text)
            Assert.True(form.Controls.Find("button1", True)(0).Visible)
            Assert.Equal("", form.Controls.Find("richTextBox1", True)(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub Performance_TopHardwareWritesWholeConfigWithTopPerformanceTier()
        Using form = Shown()
            ' Choosing Green in the Red drop-down should produce crosshair colour 0, matching the
            ' table in the crosshair test.
            Dim lines = Click(form, WithMode(TopHardware, "Performance").Concat({"textBox1", "Bob", "Red", "Green", "comboBox6", "DSL"}).ToArray())
            Assert.Equal({"name""Bob""", "Con_enable 1", "cl_crosshaircolor 0", "budget_show_history 1", "budget_history_range_ms 20"}, lines.Skip(1).Take(5))
            Assert.Contains("r_decals 1000", lines)
            Assert.Equal("//Thank you for trying, email us with problems", lines.Last())
        End Using
    End Sub

    <Fact>
    Public Sub Quality_TopHardwareWritesTopQualityTier()
        Using form = Shown()
            Dim lines = Click(form, WithMode(TopHardware, "Quality"))
            Assert.Equal("rope_wind_dist 2000", lines(4))
            Assert.Contains("r_decals 2048", lines)
        End Using
    End Sub

    <Fact>
    Public Sub Name_TypedNameGivesNameLineAndPlaceholderOrEmptyBoxGivesNone()
        Using form = Shown()
            Assert.Equal("name""Bob""", Click(form, "textBox1", "Bob")(1))
            Assert.Equal("", Click(form, "textBox1", "(Name)")(1))
            Assert.Equal("", Click(form, "textBox1", "")(1))
        End Using
    End Sub

    <Fact>
    Public Sub Crosshair_EachColourGivesItsLine()
        Using form = Shown()
            Dim colours As New Dictionary(Of String, Integer) From {{"Red", 1}, {"Yellow", 3}, {"Blue", 2}, {"Green", 0}, {"Light Blue", 4}}
            For Each pair In colours
                Assert.Equal("cl_crosshaircolor " & pair.Value, Click(form, "Red", pair.Key)(3))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Network_EachConnectionGivesItsRatesUnderNetHeading()
        Using form = Shown()
            ' Each row gives a connection, its cl_cmdrate and its rate. The rate is expected four
            ' lines below cl_cmdrate.
            Dim rates = {({"T3/T1>1mb", "100", "25000"}), ({"Fast Cable", "90", "20000"}), ({"Slow Cable", "70", "15000"}), ({"DSL", "50", "10000"}), ({"Dial-up", "30", "2000"})}
            For Each r In rates
                Dim lines = Click(form, "comboBox6", r(0))
                Dim net = Array.IndexOf(lines, "//Net_Config_options:")
                Assert.Equal("cl_cmdrate " & r(1), lines(net + 1))
                Assert.Equal("rate " & r(2), lines(net + 5))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Tiers_ScoreExactlyOnAThresholdStaysInTheTierBelow()
        Using form = Shown()
            ' Quality scores with Pentium 4: raw points * 1.25 land exactly on 50, 100, 150 and 200.
            Dim cases = {({"2.0-2.5 Ghz", "Other - 64mb or less", "< 128 mb", "r_decals 40"}),
                         ({"2.0-2.5 Ghz", "Radeon 7500", "1-2 Gb", "r_decals 100"}),
                         ({">3 Ghz", "Other - 64mb or less", "1-2 Gb", "r_decals 250"}),
                         ({">3 Ghz", "Radeon 9000", "1-2 Gb", "r_decals 700"})}
            For Each c In cases
                ' Every case sets all five drop-downs, so picks left over from the previous case
                ' are overwritten.
                Dim lines = Click(form, "comboBox2", "Quality", "comboBox4", "Pentium 4", "comboBox3", c(0), "comboBox1", c(1), "comboBox5", c(2))
                Assert.Contains(c(3), lines)
            Next
            ' Performance: 200 * 1.0 * 0.9 = 180 stays below the > 200 tier, one command a line.
            Dim perf = Click(form, WithMode(TopHardware, "Performance").Concat({"comboBox4", "Pentium 4"}).ToArray())
            For Each line In {"r_decals 300", "cl_smooth 0", "mp_decals 160", "r_lod -3"}
                Assert.Contains(line, perf)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NoBrandPicked_ScoresZeroAndGivesLowestTier()
        ' Take(6) drops the comboBox4 pair, so the brand drop-down keeps its starting index of -1.
        Dim hardware = TopHardware.Take(6).ToArray()
        Using form = Shown()
            Assert.Contains("r_decals 0", Click(form, WithMode(hardware, "Performance")))
        End Using
        Using form = Shown()
            ' A new form is used, so nothing picked in the Performance run carries over. At the
            ' same zero score, Quality gives 10 decals where Performance gives 0.
            Assert.Contains("r_decals 10", Click(form, WithMode(hardware, "Quality")))
        End Using
    End Sub
End Class
