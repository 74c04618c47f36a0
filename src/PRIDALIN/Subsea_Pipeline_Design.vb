Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting

Namespace PRIDALIN
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing an IContainer disposes every component that was added to it. A component that was
    ''' never added is not reached that way. As a class field it is Nothing until something assigns
    ''' it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly, not only from this
    ''' form. WithEvents lets methods attach with Handles clauses. Assigning a different control to
    ''' one of these fields moves those handlers from the old control to the new one, and assigning
    ''' Nothing leaves none attached.
    ''' </summary>
    Friend WithEvents Lbl_Z_Direction As System.Windows.Forms.Label
    Friend WithEvents Lbl_Y_Direction As System.Windows.Forms.Label
    Friend WithEvents Lbl_X_Direction As System.Windows.Forms.Label
    ''' <summary>
    ''' Controls on a TabPage keep their values whether or not that tab is selected, so code can
    ''' read them from any tab.
    ''' </summary>
    Friend WithEvents Expansion As System.Windows.Forms.TabPage
    Friend WithEvents Btn_Exit As System.Windows.Forms.Button
    Friend WithEvents Properties As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TextBox's Text is always a String, empty when nothing is typed. CSng and CDbl throw
    ''' InvalidCastException on empty or non-numeric text and follow the current culture:
    ''' CSng("1,5") is 1.5 where comma is the decimal separator. Val ignores culture, reads leading
    ''' digits and gives 0 for empty text, so Val("1,5") is 1 and Val("12abc") is 12.
    ''' </summary>
    Friend WithEvents Txt_Section As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Btn_Drawing As System.Windows.Forms.Button
    Friend WithEvents Txt_Point As System.Windows.Forms.TextBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    ''' <summary>
    ''' The full type name here does not need the Charting import, which lets other code in the
    ''' class write Series or ChartArea without the namespace. A DataPoint holds its X and Y values
    ''' as Double, so Single values plotted on it are widened without gaining digits.
    ''' </summary>
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing until an item is chosen or set in code.
    ''' Using SelectedIndex as a list index before then throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents Cbx_Temp_Graph As System.Windows.Forms.ComboBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Txt_Lambda As System.Windows.Forms.TextBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Txt_Inlet_Temp As System.Windows.Forms.TextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Txt_Out_Temp As System.Windows.Forms.TextBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Txt_Install_Temp As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Btn_Simulation As System.Windows.Forms.Button
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Txt_Pipe_Case As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Inlet_Expansion As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Outlet_Expansion As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the Image it replaces.
    ''' </summary>
    Friend WithEvents Picture_Inlet As System.Windows.Forms.PictureBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Txt_Outet_Design_Strain As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Outet_Rule_Strain As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Inlet_Rule_Strain As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Inlet_Design_Strain As System.Windows.Forms.TextBox
    Friend WithEvents PictureOutlet As System.Windows.Forms.PictureBox
    Friend WithEvents Outlet As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Txt_Outlet_Load_Disp_Control As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Inlet_Load_Disp_Control As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Txt_Safety_Factor As System.Windows.Forms.TextBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Txt_wo_Corr_Thickness As System.Windows.Forms.TextBox
    Friend WithEvents CheckGuide As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Plot_Seabed As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Declared as a Label despite the Txt prefix, so a user cannot type into it. Its Text is only
    ''' ever what code assigns.
    ''' </summary>
    Friend WithEvents Txt_Vortex As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Stress As System.Windows.Forms.TabPage
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Cbx_Types As System.Windows.Forms.ComboBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Txt_Thermal_Exp As System.Windows.Forms.TextBox
    Friend WithEvents Dimension As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Text_Working_Length As System.Windows.Forms.TextBox
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    ''' <summary>
    ''' Also a Label, not a TextBox, so its Text is set by code and never edited by the user.
    ''' </summary>
    Friend WithEvents Txt_Sec_Modulus As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Text_Life_Pipe As System.Windows.Forms.TextBox
    Friend WithEvents Pull_Analysis As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Subitems line up with columns by position. The first SubItem sits under the first column in
    ''' Columns, the next under the second, and so on. That position comes from the order in which
    ''' headers are added to Columns, not from the order of these declarations, and the text shows
    ''' only in Details view.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeaderHTension As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderDeflection As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderAngle As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderNo As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Txt_Modulus_Conc As System.Windows.Forms.TextBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Txt_Diam_conc As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Checked is True when CheckState is Checked and also when it is Indeterminate. Indeterminate
    ''' can only occur when ThreeState is True.
    ''' </summary>
    Friend WithEvents CheckConcrete As System.Windows.Forms.CheckBox
    Friend WithEvents Check_Cons_Surface As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Text_Anchor As System.Windows.Forms.TextBox
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Txt_Burial_Depth As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Items may be any objects. Text returns the displayed string, so reading a number from it
    ''' needs the same conversion as a TextBox, with the same empty-text behaviour.
    ''' </summary>
    Friend WithEvents Cbx_Soil_Density As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Plot_Installation As System.Windows.Forms.TabPage
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox

#Region "Subsea Pipeline Variables"


    ''' <summary>
    ''' Class-level Dim fields are private to this class and start at 0. Floating-point division by
    ''' a field still at 0 does not throw: 1 / 0 gives Infinity and 0 / 0 gives NaN. Every
    ''' comparison with NaN is False, so a limit check against an unset value fails silently in both
    ''' directions.
    ''' </summary>
    Dim Sea_Water_density As Double

    ''' <summary>
    ''' Most quantities here are Single, which keeps about 7 significant digits. Between 16,777,216
    ''' and 33,554,432 only even whole numbers can be held, so 20,000,001 is stored as a
    ''' neighbouring even value. An expression that mixes a Single with the Double fields is
    ''' computed in Double, then rounded again when stored back into a Single.
    ''' </summary>
    Dim Eff_Out_Diameter As Single
    Dim Radius_Pipe As Single
    Dim Initial_Pipe_Thickness As Single

    ''' <summary>
    ''' Subtracting two close Single values keeps their absolute error but loses relative accuracy.
    ''' For example, 1.0000001F - 1F gives about 1.19E-7 rather than 1E-7, because 1.0000001 is
    ''' stored as the next Single above 1.
    ''' </summary>
    Dim Coat_Diameter As Single
    Dim Conc_Diameter As Single
    Dim Steel_Density As Single
    Dim Coat_Density As Single
    Dim Coat_Thickess As Single
    Dim Conc_Density As Single
    Dim Conc_Thick As Single
    Dim Content_Density As Single
    ''' <summary>
    ''' Large magnitudes keep the same 7 or so digits but are spaced far apart. Between
    ''' 137,438,953,472 and twice that, neighbouring Single values are 16,384 apart, so
    ''' 207,000,000,000 cannot be stored with a smaller step than that.
    ''' </summary>
    Dim Modulus_Young As Single
    Dim Poisson_Ratio As Single
    Dim Axial_Fric As Single
    Dim Burst_Pressure As Single
    Dim Internal_Pressure As Single
    Dim Collapse_Elastic As Single
    ''' <summary>
    ''' Held as Single, not as an Integer or Enum. Comparing it with = against a whole number is
    ''' exact for whole values up to 16,777,216, but any fractional value from a calculation will
    ''' not equal a whole one.
    ''' </summary>
    Dim Fabrication_Type As Single
    Dim Pipe_Roundness As Single
    Dim Thermal_Exp As Single
    ''' <summary>
    ''' When a Single is compared with a Double, the Single is widened first. So a field set to 0.1
    ''' holds 0.100000001490116..., and testing it with = 0.1 (a Double literal) is False, while =
    ''' 0.1F is True.
    ''' </summary>
    Dim Water_Depth As Single
    Dim inSMTS As Single
    Dim inSMYS As Single
    Dim stressParameter As Single
    Dim outfactor As Single

    Dim Arrestor_Thickness As Single
    Dim Arrestor_Length As Single
    Dim buckleDiameter As Single
    Dim Collapse_Pipe As Single
    Dim External_Pressure As Single
    Dim crossPressure As Single
    Dim Collapse_Plastic As Single
    Dim propacollapse As Single

    'Flooding
    Dim b As Single
    Dim c As Single
    Dim d As Single
    Dim u As Single
    Dim v As Single
    Dim theta As Single
    Dim y As Single
    Dim beta As Single

    'Calculation 
    Dim axialTension As Single
    Dim item As Single
    Dim currentVelocity As Single
    Dim viscosity As Single
    ''' <summary>
    ''' With System.Math imported, Log means the natural logarithm; a base-10 logarithm needs Log10.
    ''' </summary>
    Dim DampingLog As Single
    Dim effectivemass As Single
    Dim Hydro_Weight As Single
    Dim Empty_Weight As Single
    Dim plasticAxial As Single
    Dim Buckle_Propagation As Single
    Dim Submerged_Weight As Single


    Dim crossflow As Single
    Dim reynoldnumbers As Single
    Dim stabilityParameter As Single
    Dim endCondition As Single
    Dim spanLength As Single
    Dim ntrlFreq As Single
    Dim reducedVelocity As Single
    Dim ampRatio As Single
    Dim freqRatio As Single
    Dim soilstiff As Single
    Dim strouhal As Single

    Dim c1 As Single
    Dim c2 As Single
    Dim c3 As Single
    Dim c4 As Single
    Dim c5 As Single
    Dim c6 As Single


#End Region


    REM Subsea Pipeline Variables
    Dim a As Integer
    Dim g As Integer
    ''' <summary>
    ''' Assigning a Single or Double to an Integer rounds to the nearest whole number with ties
    ''' going to even: 2.5 becomes 2 and 3.5 becomes 4. The / operator on two Integers yields
    ''' Double, so 7 / 2 is 3.5, while 7 \ 2 is 3. Integer overflow throws OverflowException unless
    ''' overflow checks are turned off for the project.
    ''' </summary>
    Dim selec As Integer



    ''' <summary>
    ''' Double, unlike most fields around it. Passing it through any Single field or Single variable
    ''' drops it to about 7 significant digits.
    ''' </summary>
    Dim LAMBDA As Double
    Dim Fe As Single
    Dim Fd As Single

    REM Variable for Pipeline Plot
    Dim obj As Object
    Dim N As Integer
    Dim XSkala As Single
    ''' <summary>
    ''' Public, unlike the private Dim fields, so any code holding a reference to the form can read
    ''' or overwrite these values.
    ''' </summary>
    Public XPointer As Integer
    Public YPointer As Integer
    Dim RotPoint As FOC.TDPoint

#Region "Subsea Installation Variables"

    ''' <summary>
    ''' Shared, so there is one value for every instance of this form. It starts as Nothing and is
    ''' not reset when a new instance is created.
    ''' </summary>
    Shared Property CurrentDirectory As String
    ''' <summary>
    ''' A total built by adding Single values is rounded after each addition, so the order of the
    ''' terms can change its last digits. A term smaller than half the spacing at the running
    ''' total's size is lost: 16,777,216F + 1F stays 16,777,216.
    ''' </summary>
    Dim Weight_Pipe As Single
    Dim Weight_Coat As Single
    Dim Weight_Concrete As Single
    Dim Weight_Content As Single
    Dim Total_Weight As Single
    Dim Buoyancy As Single
    Dim Moment_In As Single
    Dim Moment_Con As Single

    ''' <summary>
    ''' Fractions that are sums of powers of two, such as 0.125 or 0.5, are held exactly. A value
    ''' such as 0.1 is held slightly high as 0.100000001490116..., and every product that uses it
    ''' carries that excess.
    ''' </summary>
    Dim Wall_Thick_Tolerance As Single
    Dim Factor_Temp As Single
    Dim Eff_In_Diameter As Single
    Dim Selected_Wall_Thickness As Single

    ''' <summary>
    ''' Two Single fields compared with each other stay in Single precision. A value and a limit
    ''' that print identically can still differ in their last bit, so a check with &lt;= can fail
    ''' for values that look equal.
    ''' </summary>
    Dim Allow_Hoop_Stress As Single
    Dim Allow_Long_Stress As Single
    Dim Allow_Equiv_Stress As Single
    Dim Design_Pres As Single
    Dim Hydro_Pres As Single
    Dim naturalfreq As Single

    ''' <summary>
    ''' Multiplying several Single factors rounds after each product. For factors held exactly, such
    ''' as 0.5 or 0.75, the result is exact, but each inexact factor adds up to about half a unit in
    ''' the seventh digit.
    ''' </summary>
    Dim Material_Strength_Factor As Single
    Dim Safety_Factors As Single
    Dim Fabrication_Factor As Single
    Dim Hoop_Stress_Factor As Single
    Dim Long_Stress_Factor As Single
    Dim Equiv_Stress_Factor As Single
    Dim Max_Deflection As Single
    ''' <summary>
    ''' VB names ignore case. A second field spelled angle would be a duplicate declaration, and a
    ''' local spelled that way hides this field inside its method. If this value goes to Sin, Cos or
    ''' Tan it must be in radians: Sin(30) is about -0.988, while Sin(30 * PI / 180) is 0.5.
    ''' </summary>
    Dim Angle As Single
#End Region
End Class
End Namespace
