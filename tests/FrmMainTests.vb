Imports Xunit

''' <summary>
''' Each test starts the main form as Module1.Main does, shows it so that Load runs, and works
''' its tabs and menus by setting the boxes' text and clicking the items.
''' </summary>
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of this class for every test, so each test gets its own form, and
    ''' no box text or menu choice carries over from another test.
    ''' </summary>
    Private ReadOnly F As New frmMain()

    Public Sub New()
        F.Show()
    End Sub

    ''' <summary>
    ''' Runs after each test, whether it passed or failed, so no form outlives its test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        F.Dispose()
    End Sub

    ' Raises KeyPress on the box, as a key typed into it does, and tells whether it was swallowed.
    Private Shared Function Press(ByVal Box As TextBox, ByVal Key As Char) As Boolean
        Dim e As New KeyPressEventArgs(Key)
        ' OnKeyPress is Protected, so it is reached through reflection. It raises KeyPress to the
        ' form's handlers for this box, and those handlers may set Handled on the same args object
        ' that is read back below.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, {e})
        Return e.Handled
    End Function

    ' ECT 32 pounds per inch, perimeter 48 in and board thickness 0.16 in.
    Private Sub EnterTheBoxExample()
        F.TB_Comp_ECT.Text = "32"
        F.TB_Comp_BP.Text = "48"
        F.TB_Comp_BT.Text = "0.16"
    End Sub

    <Fact>
    Public Sub Load_FillsTheListsAndZeroesTheBoxes_AndExitCloses()
        Assert.Equal(4, F.DDL_Vib_A.Items.Count)
        Assert.Equal(6, F.DDL_Vib_Known.Items.Count)
        Assert.Equal(2, F.DDL_Comp_Formula.Items.Count)
        Assert.Equal({"°F", "°C", "K", "°R"}, F.DDL_Temp_Unit_Out.Items.Cast(Of String)())
        Assert.Equal(4, F.DDL_Temp_Unit_In.Items.Count)
        Assert.Equal("0", F.TB_Shock_V.Text)
        Assert.Equal("0", F.TB_Drop_Vmax.Text)
        Assert.Equal("0", F.TB_Comp_CStrength.Text)
        ' The temperature input starts at 32 rather than 0, and the output box starts at 0 until
        ' an input changes.
        Assert.Equal("32", F.TB_Temp_In.Text)
        Assert.Equal("0", F.TB_Temp_Out.Text)

        ' Exit must dispose the form, not just hide it, for IsDisposed to turn true.
        F.Mnu_File_Exit.PerformClick()
        Assert.True(F.IsDisposed)
    End Sub

    <Fact>
    Public Sub ChoosingATab_TurnsItsTitleIntoTheStrip()
        F.TabControl1.SelectedTab = F.Tab_Vibration
        Assert.Equal("Vibration", F.Tab_ID.Text)
    End Sub

    <Fact>
    Public Sub HelpAbout_ShowsNameAndVersion_AndOKCloses()
        Dim Shown As String = Nothing
        ' A Timer ticks only inside a message loop. Shown is filled before PerformClick returns
        ' only because the About box runs its own loop, as a modal dialog does; the tick then
        ' reads the box and presses OK to end that loop.
        Dim T As New Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               Dim About As frmAbout = Application.OpenForms.OfType(Of frmAbout)().FirstOrDefault()
                               If About Is Nothing Then Exit Sub
                               T.Stop()
                               Shown = About.Text & "|" & About.Lbl_About_Name.Text & "|" & About.Lbl_About_Version.Text
                               About.Btn_About_OK.PerformClick()
                           End Sub
        T.Start()
        F.Mnu_Help_About.PerformClick()

        Assert.Equal("About Package Calc|Package Calc|Version 1.0.0.0", Shown)
        Assert.Empty(Application.OpenForms.OfType(Of frmAbout)())
        Assert.True(F.Visible)
    End Sub

    <Fact>
    Public Sub Shock_HalfSineGivesTheVelocityChange()
        ' The expected numbers agree with 50 g × 386.088 × 6 ms = 115.8264 for a square pulse, and
        ' 2/π of that, 73.7374, for a half sine.
        F.TB_Shock_A.Text = "50"
        F.TB_Shock_D.Text = "6"
        Assert.Equal("73.7374", F.TB_Shock_V.Text)
    End Sub

    <Fact>
    Public Sub Shock_WaveformAndUnknownOptions()
        F.TB_Shock_A.Text = "50"
        F.TB_Shock_D.Text = "6"
        F.Waveform_Square.Checked = True
        Assert.Equal("115.8264", F.TB_Shock_V.Text)

        ' With the duration as the unknown, the square pulse is linear in time: 57.9132 is half of
        ' 115.8264, so the duration halves to 3.
        F.Option_Shock_D.Checked = True
        Assert.False(F.TB_Shock_D.Enabled)
        F.TB_Shock_V.Text = "57.9132"
        Assert.Equal("3", F.TB_Shock_D.Text)

        ' With the velocity kept at 57.9132 and the duration back at 6, the acceleration halves
        ' from 50 to 25.
        F.Option_Shock_A.Checked = True
        F.TB_Shock_D.Text = "6"
        Assert.Equal("25", F.TB_Shock_A.Text)
    End Sub

    <Fact>
    Public Sub EFFDR_GivesTheHeightRange()
        F.TB_EFFDR_V.Text = "200"
        Assert.Equal({"51.8017", "33.1531", "16.9148", "12.9504"},
                     {F.TB_EFFDR_HtMin.Text, F.TB_EFFDR_HtLo.Text, F.TB_EFFDR_HtHi.Text, F.TB_EFFDR_HtMax.Text})
    End Sub

    <Fact>
    Public Sub Drop_GivesTheDeflection()
        ' The expected values agree with deflection = 30 / 30 = 1, and √(2 × 386.088 × 30) ≈
        ' 152.2014 for the lower velocity. The upper velocity is twice that, and 2 × 1 / 152.2014
        ' s ≈ 13.14 ms.
        F.TB_Drop_DH.Text = "30"
        F.TB_Drop_A.Text = "30"
        Assert.Equal({"1", "13.1405", "152.2014", "304.4029"},
                     {F.TB_Drop_D.Text, F.TB_Drop_Time.Text, F.TB_Drop_Vmin.Text, F.TB_Drop_Vmax.Text})
    End Sub

    <Fact>
    Public Sub Drop_HeightAndAccelerationOptions()
        F.Option_Drop_DH.Checked = True
        ' With the drop height as the unknown, it is acceleration times deflection: 50 × 1 = 50.
        F.TB_Drop_A.Text = "50"
        F.TB_Drop_D.Text = "1"
        Assert.Equal("50", F.TB_Drop_DH.Text)
        Assert.Equal("10.1786", F.TB_Drop_Time.Text)

        F.Option_Drop_A.Checked = True
        F.TB_Drop_DH.Text = "30"
        Assert.Equal("30", F.TB_Drop_A.Text)
    End Sub

    <Fact>
    Public Sub Vibration_FrequencyAndAccelerationGiveDisplacementAndVelocity()
        ' The expected velocity is π × frequency × displacement: π × 10 × 0.196078 ≈ 6.15999.
        F.TB_Vib_Freq.Text = "10"
        F.TB_Vib_A.Text = "1"
        Assert.Equal("0.196078", F.TB_Vib_D.Text)
        Assert.Equal("6.15999", F.TB_Vib_V.Text)
    End Sub

    <Fact>
    Public Sub Vibration_OtherKnownPairsAndAmplitudeForms()
        F.DDL_Vib_Known.SelectedIndex = 5
        Assert.False(F.TB_Vib_Freq.Enabled)
        F.TB_Vib_V.Text = "6.15999"
        F.TB_Vib_D.Text = "0.196078"
        Assert.Equal("10", F.TB_Vib_Freq.Text)
        Assert.Equal("1", F.TB_Vib_A.Text)

        F.DDL_Vib_Known.SelectedIndex = 0
        ' Both results grow by about √2 over the first amplitude form: 0.277339 / 0.196078 ≈
        ' 1.414.
        F.DDL_Vib_A.SelectedIndex = 2
        F.TB_Vib_A.Text = "1"
        Assert.Equal("0.277339", F.TB_Vib_D.Text)
        Assert.Equal("8.71285", F.TB_Vib_V.Text)
    End Sub

    <Fact>
    Public Sub Compression_BothFormulas()
        ' The first result agrees with 5.87 × 32 × √(0.16 × 48) ≈ 520.6.
        EnterTheBoxExample()
        Assert.Equal("520.6", F.TB_Comp_CStrength.Text)
        F.DDL_Comp_Formula.SelectedIndex = 1
        Assert.Equal("498.9", F.TB_Comp_CStrength.Text)
    End Sub

    <Fact>
    Public Sub Temperature_CelsiusInEveryUnit()
        ' 100 °C gives 212 °F, 373.15 K and 671.67 °R. Index 1 is skipped on the output side
        ' because it is the input unit.
        F.DDL_Temp_Unit_In.SelectedIndex = 1
        F.TB_Temp_In.Text = "100"
        Dim Shown As New List(Of String)
        For Each Index As Integer In {0, 2, 3}
            F.DDL_Temp_Unit_Out.SelectedIndex = Index
            Shown.Add(F.TB_Temp_Out.Text)
        Next
        Assert.Equal({"212", "373.15", "671.67"}, Shown)
    End Sub

    <Fact>
    Public Sub OptionsMenu_RedisplaysInTheChosenUnits()
        F.TB_Shock_A.Text = "50"
        F.TB_Shock_D.Text = "6"
        EnterTheBoxExample()

        ' Unit changes rescale what is shown: 73.7374 in/s × 0.0254 ≈ 1.8729 m/s, 6 ms becomes
        ' 0.006 s, and 520.6 lbf ≈ 2315.6 N.
        F.Mnu_Velocity_Ms.PerformClick()
        Assert.Equal({"1.8729", "m/s", "m/s"}, {F.TB_Shock_V.Text, F.Lbl_Shock_Unit_V.Text, F.Lbl_Drop_Unit_V.Text})
        F.Mnu_Time_Sec.PerformClick()
        Assert.Equal({"0.006", "sec"}, {F.TB_Shock_D.Text, F.Lbl_Shock_Unit_Time.Text})
        F.Mnu_Force_N.PerformClick()
        Assert.Equal({"2315.6", "N"}, {F.TB_Comp_CStrength.Text, F.Lbl_Comp_Unit_CStrength.Text})
    End Sub

    <Fact>
    Public Sub OptionsMenu_KeepsTheQuantitiesThroughAUnitChange()
        EnterTheBoxExample()
        F.TB_Drop_A.Text = "50"
        F.TB_Drop_DH.Text = "50"

        ' Lengths scale by 25.4 (48 → 1219.2, 50 → 1270), while the strength, a force, stays at
        ' 520.6. Switching back must restore the exact inch figures.
        F.Mnu_Displacement_mm.PerformClick()
        Assert.Equal({"1219.2", "4.064", "520.6"}, {F.TB_Comp_BP.Text, F.TB_Comp_BT.Text, F.TB_Comp_CStrength.Text})
        Assert.Equal({"1270", "25.4"}, {F.TB_Drop_DH.Text, F.TB_Drop_D.Text})

        F.Mnu_Displacement_In.PerformClick()
        Assert.Equal({"48", "0.16", "520.6"}, {F.TB_Comp_BP.Text, F.TB_Comp_BT.Text, F.TB_Comp_CStrength.Text})
        Assert.Equal({"50", "1"}, {F.TB_Drop_DH.Text, F.TB_Drop_D.Text})
    End Sub

    <Fact>
    Public Sub Typing_SwallowsLettersAndEnter_AndPassesNumbers()
        ' Letters are swallowed, while digits, the point and backspace (8) pass through.
        Assert.True(Press(F.TB_Comp_ECT, "x"c))
        Assert.False(Press(F.TB_Comp_ECT, "5"c))
        Assert.False(Press(F.TB_Comp_ECT, "."c))
        Assert.False(Press(F.TB_Comp_ECT, ChrW(8)))
        EnterTheBoxExample()
        ' Enter (13) is swallowed, and the strength still shows the worked result afterwards.
        Assert.True(Press(F.TB_Comp_BT, ChrW(13)))
        Assert.Equal("520.6", F.TB_Comp_CStrength.Text)
    End Sub

End Class
