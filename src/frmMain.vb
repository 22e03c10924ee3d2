' Main window class. Its designer-generated part declares the entry controls for the vibration,
' compression and temperature inputs, along with a unit-conversion object, a constant G, and input
' and output fields for the shock, EFFDR, drop, vibration, compression and temperature groups. The
' constructor builds the controls through InitializeComponent. Dispose releases the component
' container before handing off to the base form's Dispose.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates the controls, and the control fields stay Nothing until it runs,
    ''' so code that touches controls must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed even if releasing the
        ' component container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone; the Nothing check covers a form that never created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses, and assigning a new control to one
    ''' of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents TB_Vib_A As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Vib_Unit_Freq As System.Windows.Forms.Label
    Friend WithEvents Lbl_Vib_Freq As System.Windows.Forms.Label
    Friend WithEvents TB_Vib_Freq As System.Windows.Forms.TextBox
    Friend WithEvents DDL_Vib_D As System.Windows.Forms.ComboBox
    Friend WithEvents DDL_Vib_V As System.Windows.Forms.ComboBox
    Friend WithEvents DDL_Vib_A As System.Windows.Forms.ComboBox
    Friend WithEvents Tab_Compression As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Temperature As System.Windows.Forms.TabPage
    Friend WithEvents Lbl_Comp_Unit_CStrength As System.Windows.Forms.Label
    Friend WithEvents Lbl_Comp_CStrength As System.Windows.Forms.Label
    Friend WithEvents TB_Comp_CStrength As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Comp_Unit_ECT As System.Windows.Forms.Label
    Friend WithEvents Lbl_Comp_ECT As System.Windows.Forms.Label
    Friend WithEvents TB_Comp_ECT As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Comp_Unit_BT As System.Windows.Forms.Label
    Friend WithEvents LBL_Comp_BT As System.Windows.Forms.Label
    Friend WithEvents TB_Comp_BT As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Comp_Unit_BP As System.Windows.Forms.Label
    Friend WithEvents Lbl_Comp_BP As System.Windows.Forms.Label
    Friend WithEvents TB_Comp_BP As System.Windows.Forms.TextBox
    Friend WithEvents DDL_Temp_Unit_Out As System.Windows.Forms.ComboBox
    Friend WithEvents Lbl_Temp_Out As System.Windows.Forms.Label
    Friend WithEvents TB_Temp_Out As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Temp_In As System.Windows.Forms.Label
    Friend WithEvents TB_Temp_In As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_Comp_Formula As System.Windows.Forms.Label
    Friend WithEvents DDL_Comp_Formula As System.Windows.Forms.ComboBox
    Friend WithEvents DDL_Temp_Unit_In As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Tab_ID is a LabelAngle.LabelAngle control rather than a standard Windows Forms label.
    ''' </summary>
    Friend WithEvents Tab_ID As LabelAngle.LabelAngle
    Friend WithEvents Mnu_File_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mnu_Help_About As System.Windows.Forms.ToolStripMenuItem

    Private FormIsLoaded As Boolean = False
    ''' <summary>
    ''' As a field initializer, this runs before the constructor body, so U already exists when
    ''' InitializeComponent is called.
    ''' </summary>
    Dim U As New SaverXUnitConverstions.UnitConversions

    'Constants
    Private Const G As Double = 386.088

    'Shock
    'Input Variables
    Private Shock_Acc As Double
    'Output Variables
    Private Shock_Dur As Double
    ''' <summary>
    ''' Shock takes one input value and keeps two outputs.
    ''' </summary>
    Private Shock_DeltaV As Double

    'EFFDR
    'Input Variables
    Private EFFDR_DeltaV As Double
    'Output Variables
    Private EFFDR_HtMin As Double
    ''' <summary>
    ''' EFFDR derives four separate height outputs from a single delta-V input.
    ''' </summary>
    Private EFFDR_HtMax As Double
    Private EFFDR_HtLo As Double
    Private EFFDR_HtHi As Double

    'Drop
    'Input Variables
    Private Drop_Acc As Double
    'Output Variables
    Private Drop_Dur As Double
    ''' <summary>
    ''' Drop keeps two delta-V outputs alongside its duration and the DH and D values.
    ''' </summary>
    Private Drop_DeltaV_Min As Double
    Private Drop_DeltaV_Max As Double
    Private Drop_DH As Double
    Private Drop_D As Double


    'Vibration
    Private Vib_Freq As Double
    Private Vib_A As Double
    Private Vib_V As Double
    Private Vib_D As Double
    Private Vib_Known As Integer

    'Compression
    Private Comp_Perimeter As Double
    Private Comp_Thickness As Double
    Private Comp_ECT As Double
    Private Comp_Strength As Double

    'Temperature
    Private Temp_In As Single
    ''' <summary>
    ''' Temperature fields are Single while every other group uses Double, so arithmetic that mixes
    ''' the two widens to Double.
    ''' </summary>
    Private Temp_Celsius As Single
End Class
