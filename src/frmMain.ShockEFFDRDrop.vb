' Drives the engineering calculator tabs on the main form: the vibration, box compression and
' temperature pickers are filled at load, while the shock, EFFDR and free-fall drop inputs are
' wired to recompute routines. Each calculator follows the same path. A key press, text change,
' focus loss or option change calls its Compute routine, which reads the text boxes into
' form-level fields (dividing by a unit Constant) and solves. It then hands off to a Display
' routine that writes results back, multiplied by the same Constant, skipping the input the user
' is typing in. FormIsLoaded gates every Compute routine, so none runs while Load is still filling
' controls.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'VIB Calculator
        DDL_Vib_A.Items.Add("Zero to Peak")
        DDL_Vib_A.Items.Add("Peak to Peak (DA)")
        DDL_Vib_A.Items.Add("RMS")
        DDL_Vib_A.Items.Add("Average")
        DDL_Vib_A.SelectedIndex = 0

        DDL_Vib_V.Items.Add("Zero to Peak")
        DDL_Vib_V.Items.Add("Peak to Peak (DA)")
        DDL_Vib_V.Items.Add("RMS")
        DDL_Vib_V.Items.Add("Average")
        DDL_Vib_V.SelectedIndex = 0

        DDL_Vib_D.Items.Add("Zero to Peak")
        DDL_Vib_D.Items.Add("Peak to Peak (DA)")
        DDL_Vib_D.Items.Add("RMS")
        DDL_Vib_D.Items.Add("Average")
        ' Displacement defaults to index 1 (Peak to Peak), unlike acceleration and velocity, which
        ' default to index 0.
        DDL_Vib_D.SelectedIndex = 1

        DDL_Vib_Known.Items.Add("Frequency & Acceleration")
        DDL_Vib_Known.Items.Add("Frequency & Velocity")
        DDL_Vib_Known.Items.Add("Frequency & Displacement")
        DDL_Vib_Known.Items.Add("Acceleration & Velocity")
        DDL_Vib_Known.Items.Add("Acceleration & Displacement")
        DDL_Vib_Known.Items.Add("Velocity & Displacement")
        DDL_Vib_Known.SelectedIndex = 0

        'Corrugated Box Compression Calculator
        DDL_Comp_Formula.Items.Add("McKee - Simplified -  5.87 * ECT * Sqrt(Perimeter * Thickness)")
        DDL_Comp_Formula.Items.Add("McKee -  5.8745 * ECT * (Perimeter ^ 0.4924) * (Thickness ^ 0.5076)")
        DDL_Comp_Formula.SelectedIndex = 0

        'Temperature Calculator

        Dim j As Integer
        Dim UnitLabel As String = ""
        ' The same four labels from U.GetUnitLabel(6, j) go into both combos, so an index means
        ' the same unit in input and output.
        For j = 0 To 3
            UnitLabel = U.GetUnitLabel(6, j)  'Add Temp unit labels to comboboxes
            DDL_Temp_Unit_In.Items.Add(UnitLabel)
            DDL_Temp_Unit_Out.Items.Add(UnitLabel)
        Next
        ' Setting this text and the indexes can raise change events. Those that reach a Compute
        ' routine return early, because FormIsLoaded is still False.
        TB_Temp_In.Text = "32"
        DDL_Temp_Unit_In.SelectedIndex = 0
        DDL_Temp_Unit_Out.SelectedIndex = 1


        DisplayAll()

        ' Must stay after all control setup and DisplayAll. Setting it earlier would let change
        ' events run calculations on half-filled controls.
        FormIsLoaded = True 'Things get done when Form_Load finishes

    End Sub

    Private Sub Mnu_File_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_File_Exit.Click
        Me.Close()
    End Sub

    Private Sub Mnu_Help_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mnu_Help_About.Click
        Dim newAbout As New frmAbout()
        newAbout.ShowDialog()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Mirrors the caption of the newly selected tab into Tab_ID.
        Tab_ID.Text = TabControl1.SelectedTab.Text
    End Sub


    '******************************************* Shock Test Calculator ***********************************************************


    Private Sub Option_Shock_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option_Shock_A.CheckedChanged
        ' The disabled box is the quantity being solved for. Switching the target does not
        ' recompute by itself; the new result appears on the next edit, focus loss or waveform
        ' change.
        TB_Shock_A.Enabled = False
        TB_Shock_D.Enabled = True
        TB_Shock_V.Enabled = True
    End Sub
    Private Sub Option_Shock_D_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option_Shock_D.CheckedChanged
        TB_Shock_A.Enabled = True
        TB_Shock_D.Enabled = False
        TB_Shock_V.Enabled = True
    End Sub
    Private Sub Option_Shock_V_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option_Shock_V.CheckedChanged
        TB_Shock_A.Enabled = True
        TB_Shock_D.Enabled = True
        TB_Shock_V.Enabled = False
    End Sub

    Private Sub TB_Shock_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Shock_V.GotFocus, TB_Shock_D.GotFocus, TB_Shock_A.GotFocus
        Dim tb As TextBox
        tb = sender
        ' Selecting the whole entry on focus lets a typed value replace the old one instead of
        ' appending to it.
        tb.SelectAll()
    End Sub
    Private Sub TB_Shock_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Shock_V.LostFocus, TB_Shock_D.LostFocus, TB_Shock_A.LostFocus
        ' Recomputes on leaving a box. Since the box is no longer focused, the Display step now
        ' also reformats the value just typed.
        Compute_Shock()
    End Sub
    Private Sub TB_Shock_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Shock_V.KeyPress, TB_Shock_D.KeyPress, TB_Shock_A.KeyPress
        Dim IsDigit As Boolean
        Dim IsEnter As Boolean
        IsEnter = False
        IsDigit = System.Char.IsDigit(e.KeyChar)
        ' IsDigit starts as the digit test and GetNumber gets both flags. The key is dropped when
        ' IsDigit ends False, and IsEnter True recomputes at once.
        GetNumber(e.KeyChar, IsDigit, IsEnter)
        If IsDigit = False Then e.Handled = True
        If IsEnter = True Then
            Compute_Shock()
        End If
    End Sub
    Private Sub TB_Shock_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Shock_V.TextChanged, TB_Shock_D.TextChanged, TB_Shock_A.TextChanged
        ' Runs on every keystroke. Recomputed values are written only into boxes that lack focus,
        ' so the entry being typed is not disturbed.
        Compute_Shock()
    End Sub

    Private Sub Waveform_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Waveform_HalfSine.CheckedChanged, Waveform_Square.CheckedChanged, Waveform_Sawtooth.CheckedChanged
        Compute_Shock()
    End Sub

    'Compute the shock Acceleration, Duration, or Delta V (change in velocity)
    Private Sub Compute_Shock()
        ' Half-sine uses 2/π, about 0.6366, below.
        Dim Ratio As Double  '1.0 for a square wave, 0.5 for a sawtooth wave, and 0.63 for a halfsine wave.

        If Not FormIsLoaded Then Exit Sub
        ' Val reads the leading number and gives 0 for text with none. Dividing by each Constant
        ' turns the shown units into the internal ones that Display_Shock multiplies back.
        Shock_Acc = Val(TB_Shock_A.Text) / U.Units(0).Constant 'Get the text box values and convert from selected indexes to default units
        Shock_Dur = Val(TB_Shock_D.Text) / U.Units(11).Constant
        Shock_DeltaV = Val(TB_Shock_V.Text) / U.Units(1).Constant

        If Waveform_Square.Checked Then Ratio = 1.0
        If Waveform_Sawtooth.Checked Then Ratio = 0.5
        If Waveform_HalfSine.Checked Then Ratio = 2 / Math.PI

        ' All three branches are rearrangements of DeltaV = Acc·G·(Dur/1000)·Ratio, so the chosen
        ' quantity is solved from the other two. Example: a sawtooth (Ratio 0.5) needs twice the
        ' acceleration of a square wave for the same DeltaV and duration.
        If Option_Shock_A.Checked = True Then
            ' The duration is held in thousandths, hence the 1000.0 factors, and dividing by G
            ' gives the acceleration in multiples of G.
            Shock_Acc = Shock_DeltaV / (Shock_Dur / 1000.0) / G / Ratio
        End If
        If Option_Shock_D.Checked = True Then
            Shock_Dur = Shock_DeltaV / (Shock_Acc * G) * 1000.0 / Ratio
        End If
        If Option_Shock_V.Checked Then
            Shock_DeltaV = Shock_Acc * G * Shock_Dur / 1000.0 * Ratio
        End If
        Display_Shock(False) 'Display everything that doesn't have focus

    End Sub

    'Display shock Acceleration, Duration, or Delta V (change in Velocity) inthe current set of units
    Private Sub Display_Shock(ByVal ForceAll As Boolean)
        ' Skipping the focused box keeps the text under the cursor as typed. Formatting with
        ' "0.####" would otherwise turn a partial "1." into "1" mid-entry and drop digits past
        ' four decimals.
        If Not TB_Shock_A.Focused Or ForceAll Then TB_Shock_A.Text = Format(Shock_Acc * U.Units(0).Constant, "0.####") 'Place values in the screen boxes and convert from default units to the selected units
        If Not TB_Shock_D.Focused Or ForceAll Then TB_Shock_D.Text = Format(Shock_Dur * U.Units(11).Constant, "0.####")
        If Not TB_Shock_V.Focused Or ForceAll Then TB_Shock_V.Text = Format(Shock_DeltaV * U.Units(1).Constant, "0.####")
        ' The unit labels are refreshed on every display, so they follow whatever units are
        ' currently selected.
        Lbl_Shock_Unit_A.Text = U.Units(0).Label
        Lbl_Shock_Unit_Time.Text = U.Units(11).Label
        Lbl_Shock_Unit_V.Text = U.Units(1).Label
    End Sub

    '****************************************EFFDR Calculator ******************************************************

    'This section contains events that apply to both EFFDR and Free drop heights
    Private Sub TB_EFFDR_V_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_EFFDR_V.GotFocus
        Dim tb As TextBox
        tb = sender
        tb.SelectAll()
    End Sub
    Private Sub TB_EFFDR_V_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_EFFDR_V.LostFocus
        Compute_EFFDR()
    End Sub
    Private Sub TB_EFFDR_V_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_EFFDR_V.KeyPress
        Dim IsDigit As Boolean
        Dim IsEnter As Boolean
        IsEnter = False
        IsDigit = System.Char.IsDigit(e.KeyChar)
        GetNumber(e.KeyChar, IsDigit, IsEnter)
        If IsDigit = False Then e.Handled = True
        If IsEnter = True Then Compute_EFFDR()
    End Sub
    Private Sub TB_EFFDR_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_EFFDR_V.TextChanged
        Compute_EFFDR()
    End Sub

    Private Sub NUD_EFFDR_ELo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_EFFDR_ELo.ValueChanged
        ' Each spinner bounds the other (EHi's minimum is ELo, ELo's maximum is EHi), so ELo ≤ EHi
        ' always holds. This keeps HtLo at or above HtHi.
        NUD_EFFDR_EHi.Minimum = NUD_EFFDR_ELo.Value
        Compute_EFFDR()
    End Sub
    Private Sub NUD_EFFDR_EHi_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD_EFFDR_EHi.ValueChanged
        NUD_EFFDR_ELo.Maximum = NUD_EFFDR_EHi.Value
        Compute_EFFDR()
    End Sub

    Private Sub Compute_EFFDR()
        Dim EFHiLimit As Double
        Dim EFLoLimit As Double

        If Not FormIsLoaded Then Exit Sub
        ' Only DeltaV is read from a text box. The four heights are outputs, recomputed in full
        ' from DeltaV and the two efficiency spinners.
        EFFDR_DeltaV = Val(TB_EFFDR_V.Text) / U.Units(1).Constant 'Get the text box values and convert from selected indexes to default units
        EFLoLimit = NUD_EFFDR_ELo.Value
        EFHiLimit = NUD_EFFDR_EHi.Value
        EFFDR_HtMin = (EFFDR_DeltaV / 1) ^ 2 / 772.176          'At min Efficiency the Drop Height = DeltaV^2/2g
        EFFDR_HtMax = (EFFDR_DeltaV / 2) ^ 2 / 772.176          'At max Efficiency the Drop Height = DeltaV^2/4g
        ' A higher efficiency gives a lower height. Example: DeltaV 100 with ELo 0.5 gives
        ' (100/1.5)^2/772.176 ≈ 5.756, while HtMin is 10000/772.176 ≈ 12.95 and HtMax is
        ' 2500/772.176 ≈ 3.238.
        EFFDR_HtLo = (EFFDR_DeltaV / (1 + EFLoLimit)) ^ 2 / 772.176  'Drop height that would allow a Lo velocity change
        EFFDR_HtHi = (EFFDR_DeltaV / (1 + EFHiLimit)) ^ 2 / 772.176  'Drop height that would allow a Hi velocity change
        Display_EFFDR(False) 'Display everything that doesn't have focus

    End Sub
    'Display EFFDR variables in the current set of units
    Private Sub Display_EFFDR(ByVal ForceAll As Boolean)
        ' The input box alone honours focus. The height boxes are outputs and are always
        ' rewritten, converted by the Constant of U.Units(2).
        If Not TB_EFFDR_V.Focused Or ForceAll Then TB_EFFDR_V.Text = Format(EFFDR_DeltaV * U.Units(1).Constant, "0.####") 'Place values in the screen boxes and convert from default units to the selected units
        TB_EFFDR_HtMin.Text = Format(EFFDR_HtMin * U.Units(2).Constant, "0.####")
        TB_EFFDR_HtLo.Text = Format(EFFDR_HtLo * U.Units(2).Constant, "0.####")
        TB_EFFDR_HtHi.Text = Format(EFFDR_HtHi * U.Units(2).Constant, "0.####")
        TB_EFFDR_HtMax.Text = Format(EFFDR_HtMax * U.Units(2).Constant, "0.####")
        Lbl_EFFDR_Unit_V.Text = U.Units(1).Label
        Lbl_EFFDR_Unit_D.Text = "(" + U.Units(2).Label + ")"
    End Sub


    '****************************************Free Fall Drop Calculator ******************************************************

    Private Sub Option_Drop_DH_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option_Drop_DH.CheckedChanged
        ' The disabled box marks the quantity to be solved; as with the shock tab, changing the
        ' option does not recompute.
        TB_Drop_DH.Enabled = False
        TB_Drop_A.Enabled = True
        TB_Drop_D.Enabled = True
    End Sub
    Private Sub Option_Drop_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option_Drop_A.CheckedChanged
        TB_Drop_DH.Enabled = True
        TB_Drop_A.Enabled = False
        TB_Drop_D.Enabled = True
    End Sub
    Private Sub Option_Drop_D_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option_Drop_D.CheckedChanged
        TB_Drop_DH.Enabled = True
        TB_Drop_A.Enabled = True
        TB_Drop_D.Enabled = False
    End Sub

    Private Sub TB_Drop_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Drop_DH.GotFocus, TB_Drop_D.GotFocus, TB_Drop_A.GotFocus
        Dim tb As TextBox
        tb = sender
        tb.SelectAll()
    End Sub
    Private Sub TB_Drop_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Drop_DH.LostFocus, TB_Drop_D.LostFocus, TB_Drop_A.LostFocus
        ' All three drop inputs share these handlers and route to Compute_Drop, the same way the
        ' shock boxes route to Compute_Shock.
        Compute_Drop()
    End Sub
    Private Sub TB_Drop_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_Drop_DH.KeyPress, TB_Drop_D.KeyPress, TB_Drop_A.KeyPress
        Dim IsDigit As Boolean
        Dim IsEnter As Boolean
        IsEnter = False
        IsDigit = System.Char.IsDigit(e.KeyChar)
        GetNumber(e.KeyChar, IsDigit, IsEnter)
        If IsDigit = False Then e.Handled = True
        ' Same key filtering as the shock and EFFDR boxes: GetNumber decides whether the key stays
        ' and whether Enter recomputes.
        If IsEnter = True Then Compute_Drop()
    End Sub
    Private Sub TB_Drop_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Drop_DH.TextChanged, TB_Drop_D.TextChanged, TB_Drop_A.TextChanged
        ' Fires on every edit to any of the three drop boxes, so results follow each keystroke.
        Compute_Drop()
    End Sub

End Class
