' Runs the drop, vibration, compression and temperature calculators on the main form and switches
' their display units from the menus. Each section has the same flow: text box and dropdown events
' call a Compute routine. That routine reads the boxes, divides by U.Units(n).Constant to reach
' the fixed units of the shared form fields, solves the unknowns and then calls its Display
' routine. The Display routine multiplies back and writes every box except the focused one.
' FormIsLoaded gates every Compute routine, and DisplayAll clears it while the boxes are rewritten
' after a unit change.
Imports System.Math
Imports SaverXUnitConverstions

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    '=========================================================================
    ' Drop Height
    '=========================================================================

    Private Sub Compute_Drop()
        ' Every Compute routine exits here while FormIsLoaded is False, so boxes that are still
        ' being filled, as during DisplayAll, are not read as input.
        If Not FormIsLoaded Then Exit Sub

        ' Val reads only the leading number, so "12abc" gives 12 and empty or non-numeric text
        ' gives 0; the stored values keep the units noted at the line ends.
        Drop_Acc = Val(TB_Drop_A.Text) / U.Units(0).Constant        ' G's
        Drop_D = Val(TB_Drop_D.Text) / U.Units(2).Constant          ' Inches
        Drop_DH = Val(TB_Drop_DH.Text) / U.Units(2).Constant        ' Inches

        ' With A and D known, DH reduces to Drop_Acc * Drop_D, so A = 50 and D = 0.2 give DH = 10;
        ' the duration is the time to stop from DeltaV_Min at Drop_Acc.
        If Option_Drop_DH.Checked = True Then                       ' Compute D and DH
            Drop_DeltaV_Min = Sqrt(2 * Drop_Acc * G * Drop_D)       ' In/sec
            Drop_DeltaV_Max = 2 * Drop_DeltaV_Min                   ' In/sec
            Drop_DH = Drop_DeltaV_Min ^ 2 / (2 * G)                 ' inches
            Drop_Dur = Drop_DeltaV_Min / (Drop_Acc * G) * 1000      ' msec
        End If

        ' With DH and D known, the duration is D over the average speed DeltaV_Min / 2, and Acc
        ' works out to DH / D, so DH = 30 and D = 0.5 give 60 G's.
        If Option_Drop_A.Checked = True Then                        ' Compute Acc
            Drop_DeltaV_Min = Sqrt(2 * G * Drop_DH)                 ' In/sec
            Drop_DeltaV_Max = 2 * Drop_DeltaV_Min                   ' In/sec
            Drop_Dur = Drop_D / (Drop_DeltaV_Min / 2) * 1000        ' msec
            Drop_Acc = Drop_DeltaV_Min / ((Drop_Dur / 1000) * G)    ' G's
        End If

        ' With DH and A known, D is the average speed times the duration, which reduces to DH /
        ' Drop_Acc, so DH = 30 and A = 60 give D = 0.5.
        If Option_Drop_D.Checked = True Then   ' Compute D
            Drop_DeltaV_Min = Sqrt(2 * G * Drop_DH)                 ' In/sec
            Drop_DeltaV_Max = 2 * Drop_DeltaV_Min                   ' In/sec
            Drop_Dur = Drop_DeltaV_Min / (Drop_Acc * G) * 1000      ' msec
            Drop_D = Drop_DeltaV_Min / 2 * (Drop_Dur / 1000)        ' Inches
        End If

        ' False leaves the box being typed in untouched, so its text is not replaced by its
        ' reformatted value while the user edits it.
        Display_Drop(False)
    End Sub

    Private Sub Display_Drop(ByVal ForceAll As Boolean)
        If Not TB_Drop_DH.Focused Or ForceAll Then TB_Drop_DH.Text = Format(Drop_DH * U.Units(2).Constant, "0.####")
        If Not TB_Drop_A.Focused Or ForceAll Then TB_Drop_A.Text = Format(Drop_Acc * U.Units(0).Constant, "0.####")
        If Not TB_Drop_D.Focused Or ForceAll Then TB_Drop_D.Text = Format(Drop_D * U.Units(2).Constant, "0.####")
        ' Time and the two velocities are outputs only, so they are rewritten on every call
        ' whatever has focus.
        TB_Drop_Time.Text = Format(Drop_Dur * U.Units(11).Constant, "0.####")
        TB_Drop_Vmin.Text = Format(Drop_DeltaV_Min * U.Units(1).Constant, "0.####")
        TB_Drop_Vmax.Text = Format(Drop_DeltaV_Max * U.Units(1).Constant, "0.####")
        Lbl_Drop_Unit_DH.Text = U.Units(2).Label
        Lbl_Drop_Unit_D.Text = U.Units(2).Label
        Lbl_Drop_Unit_A.Text = U.Units(0).Label
        Lbl_Drop_Unit_Time.Text = U.Units(11).Label
        Lbl_Drop_Unit_V.Text = U.Units(1).Label
    End Sub

    '=========================================================================
    ' Vibration
    '=========================================================================

    Private Sub DDL_Vib_Known_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DDL_Vib_Known.SelectedIndexChanged
        ' The index is only stored here; Compute_Vib reads it, and the results change on the next
        ' edit of a value.
        Vib_Known = DDL_Vib_Known.SelectedIndex

        ' 0 = F+A
        ' 1 = F+V
        ' 2 = F+D
        ' 3 = A+V
        ' 4 = A+D
        ' 5 = V+D

        Dim EnableBox(3) As Boolean
        ' Each choice enables the two known boxes and disables the two that Compute_Vib fills; an
        ' index outside 0–5 leaves all four disabled, because the array starts as False.
        Select Case Vib_Known
            Case Is = 0
                EnableBox(0) = True ' Freq
                EnableBox(1) = True '     A
                EnableBox(2) = False '       V
                EnableBox(3) = False '          D
            Case Is = 1
                EnableBox(0) = True
                EnableBox(1) = False
                EnableBox(2) = True
                EnableBox(3) = False
            Case Is = 2
                EnableBox(0) = True
                EnableBox(1) = False
                EnableBox(2) = False
                EnableBox(3) = True
            Case Is = 3
                EnableBox(0) = False
                EnableBox(1) = True
                EnableBox(2) = True
                EnableBox(3) = False
            Case Is = 4
                EnableBox(0) = False
                EnableBox(1) = True
                EnableBox(2) = False
                EnableBox(3) = True
            Case Is = 5
                EnableBox(0) = False
                EnableBox(1) = False
                EnableBox(2) = True
                EnableBox(3) = True
        End Select
        TB_Vib_Freq.Enabled = EnableBox(0)
        TB_Vib_A.Enabled = EnableBox(1)
        TB_Vib_V.Enabled = EnableBox(2)
        TB_Vib_D.Enabled = EnableBox(3)
    End Sub
    ''' <summary>
    ''' Selecting all on entry lets a new number replace the old one instead of being added to it.
    ''' </summary>
    Private Sub TB_Vib_GotFocus(sender As Object, e As EventArgs) Handles TB_Vib_D.GotFocus, TB_Vib_V.GotFocus, TB_Vib_A.GotFocus, TB_Vib_Freq.GotFocus
        Dim tb As TextBox = sender
        tb.SelectAll()
    End Sub
    Private Sub TB_Vib_LostFocus(sender As Object, e As EventArgs) Handles TB_Vib_D.LostFocus, TB_Vib_V.LostFocus, TB_Vib_A.LostFocus, TB_Vib_Freq.LostFocus
        Compute_Vib()
    End Sub
    ''' <summary>
    ''' The key starts as accepted if Char.IsDigit says so, and GetNumber can only add minus, point
    ''' and backspace to that. Every other key, Enter included, is swallowed by e.Handled, and Enter
    ''' also recomputes.
    ''' </summary>
    Private Sub TB_Vib_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Vib_D.KeyPress, TB_Vib_V.KeyPress, TB_Vib_A.KeyPress, TB_Vib_Freq.KeyPress
        Dim IsDigit As Boolean = Char.IsDigit(e.KeyChar)
        Dim IsEnter As Boolean = False
        GetNumber(e.KeyChar, IsDigit, IsEnter)
        If Not IsDigit Then e.Handled = True
        If IsEnter Then Compute_Vib()
    End Sub
    ''' <summary>
    ''' Recomputes on every change, so results follow each keystroke.
    ''' </summary>
    Private Sub TB_Vib_TextChanged(sender As Object, e As EventArgs) Handles TB_Vib_D.TextChanged, TB_Vib_V.TextChanged, TB_Vib_A.TextChanged, TB_Vib_Freq.TextChanged
        Compute_Vib()
    End Sub
    Private Sub DDL_Vib_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DDL_Vib_D.SelectedIndexChanged, DDL_Vib_V.SelectedIndexChanged, DDL_Vib_A.SelectedIndexChanged
        Compute_Vib()
    End Sub
    Private Sub Compute_Vib()
        If Not FormIsLoaded Then Exit Sub

        ' The amplitude boxes are also divided by MFactor of their dropdown, so with factor 2 an
        ' entry of 2 is stored as 1 and shown as 2 again. MFactor gives 0 for an index outside
        ' 0–3, such as -1 with nothing selected, which makes the quotient Infinity or NaN.
        Vib_Freq = Val(TB_Vib_Freq.Text) / U.Units(12).Constant
        Vib_A = Val(TB_Vib_A.Text) / MFactor(DDL_Vib_A.SelectedIndex) / U.Units(0).Constant
        Vib_V = Val(TB_Vib_V.Text) / MFactor(DDL_Vib_V.SelectedIndex) / U.Units(1).Constant
        Vib_D = Val(TB_Vib_D.Text) / MFactor(DDL_Vib_D.SelectedIndex) / U.Units(2).Constant

        ' 0 = F+A
        ' 1 = F+V
        ' 2 = F+D
        ' 3 = A+V
        ' 4 = A+D
        ' 5 = V+D

        Select Case Vib_Known
            ' D = A / (0.051 · 2 · F²) and V = π · 2D · F; A = 1 and F = 10 give D ≈ 0.098 and V ≈
            ' 6.16.
            Case Is = 0
                Try
                    Vib_D = Vib_A / Vib_Freq ^ 2 / 0.051 / 2                      ' D in inches
                    Vib_V = PI * Vib_D * 2 * Vib_Freq                             ' Velocity (ips)
                    CheckFinite(Vib_D, Vib_V)
                Catch ex As Exception
                    ' Only the two computed values are zeroed; the two known inputs keep what was
                    ' typed.
                    Vib_D = 0
                    Vib_V = 0
                End Try
            ' This inverts the V formula of case 0; V = 6.16 and F = 10 give D ≈ 0.098 back, and
            ' then A ≈ 1.
            Case Is = 1
                Try
                    Vib_D = Vib_V / PI / Vib_Freq / 2
                    Vib_A = 0.051 * Vib_D * 2 * Vib_Freq ^ 2
                    CheckFinite(Vib_D, Vib_A)
                Catch ex As Exception
                    Vib_D = 0
                    Vib_A = 0
                End Try
            ' D is known, so A and V come straight from the case 0 formulas without solving.
            Case Is = 2
                Try
                    Vib_A = 0.051 * Vib_D * 2 * Vib_Freq ^ 2
                    Vib_V = PI * Vib_D * 2 * Vib_Freq
                    CheckFinite(Vib_A, Vib_V)
                Catch ex As Exception
                    Vib_A = 0
                    Vib_V = 0
                End Try
            ' Removing F from A = 0.051 · 2D · F² and V = π · 2D · F gives D = 0.051 · V² / (2π² ·
            ' A); V = 6.16 and A = 1 give D ≈ 0.098, and then F ≈ 10.
            Case Is = 3
                Try
                    Vib_D = Vib_V ^ 2 / PI ^ 2 * 0.051 / Vib_A / 2
                    Vib_Freq = Vib_V / PI / (Vib_D * 2)
                    CheckFinite(Vib_D, Vib_Freq)
                Catch ex As Exception
                    Vib_D = 0
                    Vib_Freq = 0
                End Try
            Case Is = 4
                Try
                    ' If A and D have opposite signs, Sqrt returns NaN, which CheckFinite sends
                    ' to the Catch.
                    Vib_Freq = Sqrt(Vib_A / 0.051 / (Vib_D * 2))
                    Vib_V = PI * Vib_D * 2 * Vib_Freq
                    CheckFinite(Vib_Freq, Vib_V)
                Catch ex As Exception
                    Vib_Freq = 0
                    Vib_V = 0
                End Try
            Case Is = 5
                Try
                    ' D = 0 here gives Infinity, and V = D = 0 gives NaN; CheckFinite sends either
                    ' one to the Catch.
                    Vib_Freq = Vib_V / PI / (Vib_D * 2)
                    Vib_A = 0.051 * Vib_D * 2 * Vib_Freq ^ 2
                    CheckFinite(Vib_Freq, Vib_A)
                Catch ex As Exception
                    Vib_Freq = 0
                    Vib_A = 0
                End Try
        End Select
        Display_Vib(False)
    End Sub
    Private Sub Display_Vib(ByVal ForceAll As Boolean)
        ' Each quantity has its own precision: frequency shows two decimals, and displacement
        ' shows six for small amplitudes.
        If Not TB_Vib_Freq.Focused Or ForceAll Then TB_Vib_Freq.Text = Format(Vib_Freq * U.Units(12).Constant, "0.##")
        If Not TB_Vib_A.Focused Or ForceAll Then TB_Vib_A.Text = Format(Vib_A * MFactor(DDL_Vib_A.SelectedIndex) * U.Units(0).Constant, "0.####")
        If Not TB_Vib_V.Focused Or ForceAll Then TB_Vib_V.Text = Format(Vib_V * MFactor(DDL_Vib_V.SelectedIndex) * U.Units(1).Constant, "0.#####")
        If Not TB_Vib_D.Focused Or ForceAll Then TB_Vib_D.Text = Format(Vib_D * MFactor(DDL_Vib_D.SelectedIndex) * U.Units(2).Constant, "0.######")
        Lbl_Vib_Unit_Freq.Text = U.Units(12).Label
        Lbl_Vib_Unit_A.Text = U.Units(0).Label
        Lbl_Vib_Unit_V.Text = U.Units(1).Label
        Lbl_Vib_Unit_D.Text = U.Units(2).Label
    End Sub
    ' Dividing Doubles never raises, so each Try in Compute_Vib calls this to send an Infinity
    ' or NaN result, as from a frequency of 0, to its Catch, which shows the unknowns as 0.
    Private Sub CheckFinite(ByVal ParamArray Values() As Double)
        ' It throws on the first non-finite value, and the Catch zeroes both computed values
        ' whichever one failed.
        For Each Value As Double In Values
            If Double.IsNaN(Value) Or Double.IsInfinity(Value) Then Throw New ArithmeticException()
        Next
    End Sub
    ' Compute and use to multiply magnification factor
    Private Function MFactor(ByVal AmplitudeForm As Integer) As Single
        ' The result is Single, and an unmatched index leaves it at its default of 0. Compute_Vib
        ' divides typed values by it and Display_Vib multiplies by it, so a change of dropdown
        ' changes how the same text is read.
        Select Case AmplitudeForm
            Case Is = 0
                MFactor = 1
            Case Is = 1
                MFactor = 2
            Case Is = 2
                MFactor = 0.707
            Case Is = 3
                MFactor = 0.637
        End Select
    End Function

    '=========================================================================
    ' Compression Test
    '=========================================================================

    Private Sub DDL_Comp_Formula_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DDL_Comp_Formula.SelectedIndexChanged
        ' Changing the formula recomputes right away, unlike the vibration known-pair dropdown.
        Compute_Compression()
    End Sub
    Private Sub TB_Comp_GotFocus(sender As Object, e As EventArgs) Handles TB_Comp_ECT.GotFocus, TB_Comp_BT.GotFocus, TB_Comp_BP.GotFocus
        Dim tb As TextBox = sender
        tb.SelectAll()
    End Sub
    Private Sub TB_Comp_LostFocus(sender As Object, e As EventArgs) Handles TB_Comp_ECT.LostFocus, TB_Comp_BT.LostFocus, TB_Comp_BP.LostFocus
        Compute_Compression()
    End Sub
    Private Sub TB_Comp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Comp_ECT.KeyPress, TB_Comp_BT.KeyPress, TB_Comp_BP.KeyPress
        Dim IsDigit As Boolean = Char.IsDigit(e.KeyChar)
        Dim IsEnter As Boolean = False
        GetNumber(e.KeyChar, IsDigit, IsEnter)
        If Not IsDigit Then e.Handled = True
        If IsEnter Then Compute_Compression()
    End Sub
    Private Sub TB_Comp_TextChanged(sender As Object, e As EventArgs) Handles TB_Comp_ECT.TextChanged, TB_Comp_BT.TextChanged, TB_Comp_BP.TextChanged
        Compute_Compression()
    End Sub
    Private Sub Compute_Compression()
        If Not FormIsLoaded Then Exit Sub

        Comp_Perimeter = Val(TB_Comp_BP.Text) / U.Units(2).Constant     ' Inches
        Comp_Thickness = Val(TB_Comp_BT.Text) / U.Units(2).Constant     ' Inches
        Comp_ECT = Val(TB_Comp_ECT.Text) / U.Units(9).Constant          ' lbs/lnl.in
        ' An index other than 0 or 1 leaves Comp_Strength at its last value.
        Select Case DDL_Comp_Formula.SelectedIndex
            Case Is = 0  ' McKEE Formula
                ' ECT = 40, perimeter = 40 and thickness = 0.16 give 5.87 · 40 · √6.4 ≈ 594
                ' pounds.
                Comp_Strength = 5.87 * Comp_ECT * Sqrt(Comp_Perimeter * Comp_Thickness)  ' Pounds
            Case Is = 1  '  BCT Formula
                ' The exponents add to 1, like the square root above; the same inputs give about
                ' 570 pounds.
                Comp_Strength = 5.8745 * Comp_ECT * Comp_Perimeter ^ 0.4924 * Comp_Thickness ^ 0.5076  ' Pounds
        End Select

        Display_Compression(False)
    End Sub
    Private Sub Display_Compression(ByVal ForceAll As Boolean)
        If Not TB_Comp_BP.Focused Or ForceAll Then TB_Comp_BP.Text = Format(Comp_Perimeter * U.Units(2).Constant, "0.####")
        If Not TB_Comp_BT.Focused Or ForceAll Then TB_Comp_BT.Text = Format(Comp_Thickness * U.Units(2).Constant, "0.####")
        If Not TB_Comp_ECT.Focused Or ForceAll Then TB_Comp_ECT.Text = Format(Comp_ECT * U.Units(9).Constant, "0.####")
        ' The strength is an output only, so it is always rewritten, rounded to one decimal.
        TB_Comp_CStrength.Text = Format(Comp_Strength * U.Units(3).Constant, "0.#")

        Lbl_Comp_Unit_BP.Text = U.Units(2).Label
        Lbl_Comp_Unit_BT.Text = U.Units(2).Label
        ' This label is fixed text, while the other labels follow the selected units.
        Lbl_Comp_Unit_ECT.Text = "pounds per inch"
        Lbl_Comp_Unit_CStrength.Text = U.Units(3).Label
    End Sub

    '=========================================================================
    ' Temperature
    '=========================================================================

    Private Sub DDL_Temp_Unit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DDL_Temp_Unit_Out.SelectedIndexChanged, DDL_Temp_Unit_In.SelectedIndexChanged
        Compute_Temperature()
    End Sub
    Private Sub TB_Temp_GotFocus(sender As Object, e As EventArgs) Handles TB_Temp_In.GotFocus
        Dim tb As TextBox = sender
        tb.SelectAll()
    End Sub
    Private Sub TB_Temp_LostFocus(sender As Object, e As EventArgs) Handles TB_Temp_In.LostFocus
        Compute_Temperature()
    End Sub
    Private Sub TB_Temp_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Temp_In.KeyPress
        Dim IsDigit As Boolean = Char.IsDigit(e.KeyChar)
        Dim IsEnter As Boolean = False
        GetNumber(e.KeyChar, IsDigit, IsEnter)
        If Not IsDigit Then e.Handled = True
        If IsEnter Then Compute_Temperature()
    End Sub
    Private Sub TB_Temp_TextChanged(sender As Object, e As EventArgs) Handles TB_Temp_In.TextChanged
        Compute_Temperature()
    End Sub
    Private Sub Compute_Temperature()
        If Not FormIsLoaded Then Exit Sub

        ' Slot 6 is set to the input dropdown before TempConv_In and to the output dropdown before
        ' TempConv_Out, so each conversion call follows a SetUnit with its own dropdown.
        U.SetUnit(6, DDL_Temp_Unit_In.SelectedIndex)

        ' On failure TryParse leaves Temp_In at 0, and text with trailing characters such as
        ' "12abc" also fails, unlike Val.
        Single.TryParse(TB_Temp_In.Text, Temp_In)
        ' Temp_Celsius holds the temperature in °C, and TempConv_Out turns it into the displayed
        ' result.
        Temp_Celsius = U.TempConv_In(Temp_In)

        Display_Temperature(False)
    End Sub
    Private Sub Display_Temperature(ByVal ForceAll As Boolean)
        If Not TB_Temp_In.Focused Or ForceAll Then U.SetUnit(6, DDL_Temp_Unit_In.SelectedIndex)
        ' Slot 6 stays on the output unit after display until Compute_Temperature sets it to the
        ' input unit again.
        U.SetUnit(6, DDL_Temp_Unit_Out.SelectedIndex)
        TB_Temp_Out.Text = Format(U.TempConv_Out(Temp_Celsius), "0.####")
    End Sub

    '=========================================================================
    ' Other
    '=========================================================================
    Private Sub GetNumber(ChrIn As Char, ByRef KeyDigit As Boolean, ByRef KeyEnter As Boolean)
        ' do digit part
        Select Case ChrIn
            ' The digits, minus and point only set KeyDigit to True and never to False, so the
            ' caller's starting value stands for any other character.
            Case Is = "-"c, Is = "."c, Is = "0"c, Is = "1"c, Is = "2"c, Is = "3"c, Is = "4"c, Is = "5"c, Is = "6"c, Is = "7"c, Is = "8"c, Is = "9"c
                KeyDigit = True
            ' Enter sets KeyEnter but not KeyDigit, so callers both swallow the key and recompute.
            Case Is = ControlChars.Cr
                KeyEnter = True
            ' Backspace counts as accepted, so deleting still works in the boxes that filter keys.
            Case Is = ControlChars.Back
                KeyDigit = True
        End Select
    End Sub
    ''' <summary>
    ''' Stored values stay in internal units, so a unit change needs only a redisplay. ForceAll
    ''' rewrites the focused box in the new unit too. The Compute routines are kept out meanwhile,
    ''' as the boxes that are not yet rewritten still hold numbers in the old unit.
    ''' </summary>
    Private Sub DisplayAll()
        FormIsLoaded = False
        Display_Shock(True)
        Display_EFFDR(True)
        Display_Drop(True)
        Display_Vib(True)
        Display_Compression(True)
        Display_Temperature(True)
        FormIsLoaded = True
    End Sub
    '=========================================================================
    ' Unit selection
    '=========================================================================
    Private Sub Mnu_Acceleration_Click(sender As Object, e As EventArgs) Handles Mnu_Acceleration_G.Click, Mnu_Acceleration_Ms2.Click
        ' Each menu handler unchecks its group, checks the clicked item and uses its Tag as the
        ' unit index. A Tag that does not parse gives index 0. Slots are 0 for acceleration, 1 for
        ' velocity, 2 for displacement, 3 for force, 11 for time and 12 for frequency.
        Mnu_Acceleration_G.Checked = False
        Mnu_Acceleration_Ms2.Checked = False
        Dim MI As ToolStripMenuItem = sender
        MI.Checked = True
        Dim UnitIndex As Integer
        Integer.TryParse(MI.Tag.ToString, UnitIndex)
        U.SetUnit(0, UnitIndex)
        ' Only a redisplay follows, since stored values already sit in the fixed units and only
        ' the shown text changes.
        DisplayAll()
    End Sub
    Private Sub Mnu_Velocity_Click(sender As Object, e As EventArgs) Handles Mnu_Velocity_Insec.Click, Mnu_Velocity_Ftsec.Click, Mnu_Velocity_MiH.Click, Mnu_Velocity_Cms.Click, Mnu_Velocity_Ms.Click, Mnu_Velocity_Kmh.Click
        Mnu_Velocity_Insec.Checked = False
        Mnu_Velocity_Ftsec.Checked = False
        Mnu_Velocity_MiH.Checked = False
        Mnu_Velocity_Cms.Checked = False
        Mnu_Velocity_Ms.Checked = False
        Mnu_Velocity_Kmh.Checked = False
        Dim MI As ToolStripMenuItem = sender
        MI.Checked = True
        Dim UnitIndex As Integer
        Integer.TryParse(MI.Tag.ToString, UnitIndex)
        U.SetUnit(1, UnitIndex)
        DisplayAll()
    End Sub
    Private Sub Mnu_Displacement_Click(sender As Object, e As EventArgs) Handles Mnu_Displacement_In.Click, Mnu_Displacement_Ft.Click, Mnu_Displacement_mm.Click, Mnu_Displacement_Cm.Click, Mnu_Displacement_M.Click
        Mnu_Displacement_In.Checked = False
        Mnu_Displacement_Ft.Checked = False
        Mnu_Displacement_mm.Checked = False
        Mnu_Displacement_Cm.Checked = False
        Mnu_Displacement_M.Checked = False
        Dim MI As ToolStripMenuItem = sender
        MI.Checked = True
        Dim UnitIndex As Integer
        Integer.TryParse(MI.Tag.ToString, UnitIndex)
        U.SetUnit(2, UnitIndex)
        DisplayAll()
    End Sub
    Private Sub Mnu_Force_Click(sender As Object, e As EventArgs) Handles Mnu_Force_Lbs.Click, Mnu_Force_Kg.Click, Mnu_Force_N.Click
        Mnu_Force_Lbs.Checked = False
        Mnu_Force_Kg.Checked = False
        Mnu_Force_N.Checked = False
        Dim MI As ToolStripMenuItem = sender
        MI.Checked = True
        Dim UnitIndex As Integer
        Integer.TryParse(MI.Tag.ToString, UnitIndex)
        U.SetUnit(3, UnitIndex)
        DisplayAll()
    End Sub
    Private Sub Mnu_Time_Click(sender As Object, e As EventArgs) Handles Mnu_Time_Msec.Click, Mnu_Time_Sec.Click
        Mnu_Time_Msec.Checked = False
        Mnu_Time_Sec.Checked = False
        Dim MI As ToolStripMenuItem = sender
        MI.Checked = True
        Dim UnitIndex As Integer
        Integer.TryParse(MI.Tag.ToString, UnitIndex)
        U.SetUnit(11, UnitIndex)
        DisplayAll()
    End Sub
    Private Sub Mnu_Frequency_Click(sender As Object, e As EventArgs) Handles Mnu_Frequency_Hz.Click, Mnu_Frequency_CPS.Click, Mnu_Frequency_RPM.Click
        Mnu_Frequency_Hz.Checked = False
        Mnu_Frequency_CPS.Checked = False
        Mnu_Frequency_RPM.Checked = False
        Dim MI As ToolStripMenuItem = sender
        MI.Checked = True
        Dim UnitIndex As Integer
        Integer.TryParse(MI.Tag.ToString, UnitIndex)
        U.SetUnit(12, UnitIndex)
        DisplayAll()
    End Sub

End Class
