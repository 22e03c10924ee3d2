Namespace Global.SaverXUnitConverstions

    ''' <summary>
    ''' The display units, by category: 0 acceleration, 1 velocity, 2 displacement, 3 force,
    ''' 6 temperature, 9 edge crush, 11 time and 12 frequency. Values are kept in each category's
    ''' internal unit, its first one (temperature: °C); a value times the chosen unit's Constant
    ''' is that value in the chosen unit.
    ''' </summary>
    Public Class UnitConversions

        Public Class Unit
            Public Label As String
            Public Constant As Double
            ' Temperatures only: a value in this unit is the internal value * Constant + Offset.
            Public Offset As Double

            Public Sub New(ByVal Label As String, ByVal Constant As Double, Optional ByVal Offset As Double = 0)
                Me.Label = Label
                Me.Constant = Constant
                Me.Offset = Offset
            End Sub
        End Class

        ' Units of each category in menu order, so that a menu item's Tag is its index.
        Private Catalog()() As Unit = {
            New Unit() {New Unit("G", 1), New Unit("m/s²", G * 0.0254)},
            New Unit() {New Unit("in/sec", 1), New Unit("ft/sec", 1 / 12), New Unit("Mi/H", 3600 / 63360), New Unit("cm/s", 2.54), New Unit("m/s", 0.0254), New Unit("km/h", 0.0254 * 3.6)},
            New Unit() {New Unit("in", 1), New Unit("ft", 1 / 12), New Unit("mm", 25.4), New Unit("cm", 2.54), New Unit("m", 0.0254)},
            New Unit() {New Unit("Lbs", 1), New Unit("kg", 0.45359237), New Unit("N", 4.4482216152605)},
            Nothing, Nothing,
            New Unit() {New Unit("°F", 1.8, 32), New Unit("°C", 1), New Unit("K", 1, 273.15), New Unit("°R", 1.8, 491.67)},
            Nothing, Nothing,
            New Unit() {New Unit("pounds per inch", 1)},
            Nothing,
            New Unit() {New Unit("msec", 1), New Unit("sec", 0.001)},
            New Unit() {New Unit("Hz", 1), New Unit("Cycles/Sec", 1), New Unit("RPM", 60)}}

        ' Acceleration due to gravity in in/s², as frmMain has it.
        Private Const G As Double = 386.088

        ''' <summary>The unit now chosen in each category; each starts at its first.</summary>
        Public Units(12) As Unit

        Public Sub New()
            For c As Integer = 0 To 12
                If Catalog(c) IsNot Nothing Then Units(c) = Catalog(c)(0)
            Next
        End Sub

        Public Sub SetUnit(ByVal Category As Integer, ByVal Index As Integer)
            Units(Category) = Catalog(Category)(Index)
        End Sub

        Public Function GetUnitLabel(ByVal Category As Integer, ByVal Index As Integer) As String
            Return Catalog(Category)(Index).Label
        End Function

        ''' <summary>A temperature in the unit now chosen in category 6, in °C.</summary>
        Public Function TempConv_In(ByVal T As Double) As Double
            Return (T - Units(6).Offset) / Units(6).Constant
        End Function

        ''' <summary>A temperature in °C, in the unit now chosen in category 6.</summary>
        Public Function TempConv_Out(ByVal T As Double) As Double
            Return T * Units(6).Constant + Units(6).Offset
        End Function

    End Class

End Namespace
