' The form's designer part: the controls, their layout on the tabs and their settings. No version of the form
' had one, so it was written for the controls the code uses; captions are read from the names of the fields
' beside them, combo items are the strings the handlers test.
Namespace PRIDALIN
Partial Class Subsea_Pipeline_Design
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components holds the designer's non-control components, such as the Timer, and is
            ' disposed only on explicit disposal.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form is disposed even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Properties = New System.Windows.Forms.TabPage()
        Me.Dimension = New System.Windows.Forms.TabPage()
        Me.Stress = New System.Windows.Forms.TabPage()
        Me.Expansion = New System.Windows.Forms.TabPage()
        Me.Spanning = New System.Windows.Forms.TabPage()
        Me.Pipe_Installation = New System.Windows.Forms.TabPage()
        Me.Plot_Installation = New System.Windows.Forms.TabPage()
        Me.Pull_Analysis = New System.Windows.Forms.TabPage()
        Me.Drawing = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cbx_Material_Grade = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_SMYS = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_SMTS = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Txt_Modulus = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_Poisson = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Txt_Steel_Density = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_Thermal_Exp = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Cbx_Fabrication_Types = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Cbx_Types = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Cbx_Method = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txt_SW_Density = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Txt_W_Depth = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Txt_Ope_Pressure = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Txt_Inlet_Temp = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Txt_Ambient_Temp = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Txt_Outer_Diameter = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Txt_Wall_Thick_Tolerance = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Txt_Corrosion_Allowance = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Txt_Roundness = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Txt_Design_Year = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Txt_life_pipe = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Txt_Seabed_Axial_Friction = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Cbx_Soil_Density = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Txt_Burial_Depth = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Txt_Arrestor_Thickness = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Txt_Arrestor_Length = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Txt_Coat_Density = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Txt_Coat_Thick = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Txt_Conc_Density = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Txt_Conc_Thick = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Txt_Content_Density = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Txt_Condition = New System.Windows.Forms.ComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Txt_wo_Corr_Thickness = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Txt_Selected_Wall_Thickness = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Txt_DTRatio = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Txt_Inner_Diameter = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Txt_Burst_Pressure = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Txt_Hydro_Static = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Txt_Design_Pressure = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Picture_Burst = New System.Windows.Forms.PictureBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Txt_Plastic = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Txt_Elastic = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Txt_Collapse = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Txt_Utility = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Txt_External_Pressure = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Picture_Collapse = New System.Windows.Forms.PictureBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Txt_Weight_Pipe = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Txt_Weight_Coat = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Txt_Weight_Concrete = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Txt_Weight_Content = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Txt_Total_Weight = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Txt_Buoyancy = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Txt_Empty_Weight = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Txt_Ope_Weight = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Txt_Hydro_Weight = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Txt_Moment = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Txt_Sec_Modulus = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Txt_HoopStress = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Txt_Allow_HoopStress = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.PictureHoop = New System.Windows.Forms.PictureBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Txt_Thermal_Stress = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Txt_Longitudinal_Stress = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Txt_Allow_Longitudinal_Stress = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.PictureLong = New System.Windows.Forms.PictureBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Txt_Equivalent_Stress = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Txt_Allow_Equivalent_Stress = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.PictureEquiv = New System.Windows.Forms.PictureBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Txt_Force_Temp_Change = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Txt_Force_Pressure_Const = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Txt_Force_Poission_Const = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Txt_Force_Soil_Friction = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Txt_Anchor_length = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Txt_P_allow = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Txt_S_allow = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Txt_L_buckling = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Txt_P_axial = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Txt_Po_axial = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Txt_Y_Buckle = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Txt_M_max = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Txt_Y_slope = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Txt_L_slipe = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Txt_Propagation_Press = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Txt_Buckle_Diameter = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Txt_Buckle_Propagation = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Txt_Cross_Pressure = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Txt_Strength_Fac = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Txt_Min_Thick = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Txt_Arrestor_Eff = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Txt_Plastic_Moment = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Txt_Plastic_Axial = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Txt_Stress_Flow = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Txt_Pressure_Factor = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Txt_Out_Temp = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Txt_Install_Temp = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Txt_friction_factor = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Txt_Over_All = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Cbx_Temp_Graph = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Txt_Lambda = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Txt_Pipe_Case = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Txt_Inlet_Expansion = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Txt_Outlet_Expansion = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Txt_Inlet_Load_Disp_Control = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Picture_Inlet = New System.Windows.Forms.PictureBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Txt_Outlet_Load_Disp_Control = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.PictureOutlet = New System.Windows.Forms.PictureBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Txt_Inlet_Design_Strain = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Txt_Outet_Design_Strain = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Txt_Inlet_Rule_Strain = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Txt_Outet_Rule_Strain = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Txt_Safety_Factor = New System.Windows.Forms.TextBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Txt_Span_Length = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Cbx_Soil_Stiff = New System.Windows.Forms.ComboBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Txt_Soil_Stiff = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Txt_Axial_Tension = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Txt_Boundary = New System.Windows.Forms.ComboBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Txt_Current_Velocity = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Txt_Viscosity = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Txt_End_Condition = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Txt_Damping_Log = New System.Windows.Forms.TextBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label352 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Txt_Deflection = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Txt_Bend_Moment = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Txt_Stress_Amp = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Txt_N_Freq = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Txt_Strouhal = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Txt_Vortex = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Txt_Reynold_Numbers = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Txt_Reduced_Cross = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Txt_Effective_Mass = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Txt_Critical_Cross_Span = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Txt_Stability_Parameter = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Txt_Reduced_In_Line = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Txt_Critical_In_Line_Cross_Span = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.txtSpanReleased = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.txtAngle = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.txtHorizontalForce = New System.Windows.Forms.TextBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.txtTDP = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.txtSpanL = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Txt_Max_Bending = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Txt_Tension = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Txt_Min_X_Coordinate = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Txt_Max_X_Coordinate = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Txt_Min_Y_Coordinate = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Txt_Max_Y_Coordinate = New System.Windows.Forms.TextBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Txt_Modulus_Conc = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Text_Life_Pipe = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Text_Working_Length = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Text_Anchor = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Txt_Section = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Txt_Point = New System.Windows.Forms.TextBox()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Txt_Diam_out = New System.Windows.Forms.TextBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Txt_Diam_in = New System.Windows.Forms.TextBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Txt_Diam_conc = New System.Windows.Forms.TextBox()
        Me.Btn_Simulation = New System.Windows.Forms.Button()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader()
        Me.Btn_Installation = New System.Windows.Forms.Button()
        Me.Pipe_List_Coordinates = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox_Plot_Seabed = New System.Windows.Forms.CheckBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeaderNo = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeaderHTension = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeaderDeflection = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeaderAngle = New System.Windows.Forms.ColumnHeader()
        Me.Btn_Drawing = New System.Windows.Forms.Button()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Check_Diam_out = New System.Windows.Forms.CheckBox()
        Me.Check_Diam_out_surface = New System.Windows.Forms.CheckBox()
        Me.Check_Diam_in = New System.Windows.Forms.CheckBox()
        Me.Check_Diam_in_surface = New System.Windows.Forms.CheckBox()
        Me.CheckConcrete = New System.Windows.Forms.CheckBox()
        Me.Check_Cons_Surface = New System.Windows.Forms.CheckBox()
        Me.CheckGuide = New System.Windows.Forms.CheckBox()
        Me.full = New System.Windows.Forms.RadioButton()
        Me.half = New System.Windows.Forms.RadioButton()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.HScrollBarXRotation = New System.Windows.Forms.HScrollBar()
        Me.Lbl_X_Direction = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.HScrollBarYRotation = New System.Windows.Forms.HScrollBar()
        Me.Lbl_Y_Direction = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.HScrollBarZRotation = New System.Windows.Forms.HScrollBar()
        Me.Lbl_Z_Direction = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.HScrollBarScaleUp = New System.Windows.Forms.HScrollBar()
        Me.Lbl_Scale_Up = New System.Windows.Forms.Label()
        Me.Picture_Piping = New System.Windows.Forms.PictureBox()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Btn_Exit = New System.Windows.Forms.Button()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog = New System.Windows.Forms.ColorDialog()
        Me.TabControl1.SuspendLayout()
        Me.Properties.SuspendLayout()
        Me.Dimension.SuspendLayout()
        Me.Stress.SuspendLayout()
        Me.Expansion.SuspendLayout()
        Me.Spanning.SuspendLayout()
        Me.Pipe_Installation.SuspendLayout()
        Me.Plot_Installation.SuspendLayout()
        Me.Pull_Analysis.SuspendLayout()
        Me.Drawing.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        CType(Me.Picture_Burst, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Collapse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureHoop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureLong, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEquiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Inlet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureOutlet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture_Piping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Properties)
        Me.TabControl1.Controls.Add(Me.Dimension)
        Me.TabControl1.Controls.Add(Me.Stress)
        Me.TabControl1.Controls.Add(Me.Expansion)
        Me.TabControl1.Controls.Add(Me.Spanning)
        Me.TabControl1.Controls.Add(Me.Pipe_Installation)
        Me.TabControl1.Controls.Add(Me.Plot_Installation)
        Me.TabControl1.Controls.Add(Me.Pull_Analysis)
        Me.TabControl1.Controls.Add(Me.Drawing)
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1064, 664)
        Me.TabControl1.TabIndex = 0
        '
        'Properties
        '
        Me.Properties.Controls.Add(Me.GroupBox1)
        Me.Properties.Controls.Add(Me.GroupBox2)
        Me.Properties.Controls.Add(Me.GroupBox3)
        Me.Properties.Controls.Add(Me.GroupBox5)
        Me.Properties.Controls.Add(Me.GroupBox4)
        Me.Properties.Controls.Add(Me.Btn_Simulation)
        Me.Properties.Location = New System.Drawing.Point(4, 22)
        Me.Properties.Name = "Properties"
        Me.Properties.Padding = New System.Windows.Forms.Padding(3)
        Me.Properties.Size = New System.Drawing.Size(1056, 638)
        Me.Properties.TabIndex = 0
        Me.Properties.Text = "Properties"
        Me.Properties.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Cbx_Material_Grade)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Txt_SMYS)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Txt_SMTS)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Txt_Modulus)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Txt_Poisson)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Txt_Steel_Density)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Txt_Thermal_Exp)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(276, 212)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Material"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Material grade"
        '
        'Cbx_Material_Grade
        '
        Me.Cbx_Material_Grade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Material_Grade.FormattingEnabled = True
        Me.Cbx_Material_Grade.Items.AddRange(New Object() {"X42", "X46", "X52", "X56", "X60", "X65", "X70", "X80"})
        Me.Cbx_Material_Grade.Location = New System.Drawing.Point(164, 22)
        Me.Cbx_Material_Grade.Name = "Cbx_Material_Grade"
        Me.Cbx_Material_Grade.Size = New System.Drawing.Size(100, 21)
        Me.Cbx_Material_Grade.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "SMYS (MPa)"
        '
        'Txt_SMYS
        '
        Me.Txt_SMYS.Location = New System.Drawing.Point(164, 48)
        Me.Txt_SMYS.Name = "Txt_SMYS"
        Me.Txt_SMYS.Size = New System.Drawing.Size(100, 20)
        Me.Txt_SMYS.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "SMTS (MPa)"
        '
        'Txt_SMTS
        '
        Me.Txt_SMTS.Location = New System.Drawing.Point(164, 74)
        Me.Txt_SMTS.Name = "Txt_SMTS"
        Me.Txt_SMTS.Size = New System.Drawing.Size(100, 20)
        Me.Txt_SMTS.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Modulus (MPa)"
        '
        'Txt_Modulus
        '
        Me.Txt_Modulus.Location = New System.Drawing.Point(164, 100)
        Me.Txt_Modulus.Name = "Txt_Modulus"
        Me.Txt_Modulus.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Modulus.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Poisson ratio"
        '
        'Txt_Poisson
        '
        Me.Txt_Poisson.Location = New System.Drawing.Point(164, 126)
        Me.Txt_Poisson.Name = "Txt_Poisson"
        Me.Txt_Poisson.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Poisson.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(142, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Steel density (kg/m3)"
        '
        'Txt_Steel_Density
        '
        Me.Txt_Steel_Density.Location = New System.Drawing.Point(164, 152)
        Me.Txt_Steel_Density.Name = "Txt_Steel_Density"
        Me.Txt_Steel_Density.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Steel_Density.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 182)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Thermal expansion (1/C)"
        '
        'Txt_Thermal_Exp
        '
        Me.Txt_Thermal_Exp.Location = New System.Drawing.Point(164, 178)
        Me.Txt_Thermal_Exp.Name = "Txt_Thermal_Exp"
        Me.Txt_Thermal_Exp.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Thermal_Exp.TabIndex = 15
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.ComboBox4)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.ComboBox5)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Cbx_Fabrication_Types)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Cbx_Types)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Cbx_Method)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 228)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(420, 212)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Design factors"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Pipeline category"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Oil and gas pipelines, liquid hydrocarbon piping and risers", "Gas riser on non-production platform", "Gas piping, gas risers on production platform"})
        Me.ComboBox1.Location = New System.Drawing.Point(128, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(280, 21)
        Me.ComboBox1.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Safety class for"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Pressure Containment", "Others"})
        Me.ComboBox3.Location = New System.Drawing.Point(128, 48)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox3.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Safety class"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Low", "Medium", "High"})
        Me.ComboBox4.Location = New System.Drawing.Point(128, 74)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox4.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Limit state"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"ULS/ALS", "SLS/FLS"})
        Me.ComboBox5.Location = New System.Drawing.Point(128, 100)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox5.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Fabrication type"
        '
        'Cbx_Fabrication_Types
        '
        Me.Cbx_Fabrication_Types.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Fabrication_Types.FormattingEnabled = True
        Me.Cbx_Fabrication_Types.Items.AddRange(New Object() {"Seamless", "UO & TRB & ERW", "UOE"})
        Me.Cbx_Fabrication_Types.Location = New System.Drawing.Point(128, 126)
        Me.Cbx_Fabrication_Types.Name = "Cbx_Fabrication_Types"
        Me.Cbx_Fabrication_Types.Size = New System.Drawing.Size(140, 21)
        Me.Cbx_Fabrication_Types.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 156)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 13)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Pipe type"
        '
        'Cbx_Types
        '
        Me.Cbx_Types.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Types.FormattingEnabled = True
        Me.Cbx_Types.Items.AddRange(New Object() {"Rigid", "Flexible"})
        Me.Cbx_Types.Location = New System.Drawing.Point(128, 152)
        Me.Cbx_Types.Name = "Cbx_Types"
        Me.Cbx_Types.Size = New System.Drawing.Size(100, 21)
        Me.Cbx_Types.TabIndex = 28
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 182)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(106, 13)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Method"
        '
        'Cbx_Method
        '
        Me.Cbx_Method.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Method.FormattingEnabled = True
        Me.Cbx_Method.Items.AddRange(New Object() {"DNV", "OCARI"})
        Me.Cbx_Method.Location = New System.Drawing.Point(128, 178)
        Me.Cbx_Method.Name = "Cbx_Method"
        Me.Cbx_Method.Size = New System.Drawing.Size(100, 21)
        Me.Cbx_Method.TabIndex = 30
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Txt_SW_Density)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Txt_W_Depth)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Txt_Ope_Pressure)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Txt_Inlet_Temp)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Txt_Ambient_Temp)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Txt_Outer_Diameter)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Txt_Wall_Thick_Tolerance)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Txt_Corrosion_Allowance)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Txt_Roundness)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Txt_Design_Year)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Txt_life_pipe)
        Me.GroupBox3.Location = New System.Drawing.Point(438, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(312, 316)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Environment and wall"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(178, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Sea water density (kg/m3)"
        '
        'Txt_SW_Density
        '
        Me.Txt_SW_Density.Location = New System.Drawing.Point(200, 22)
        Me.Txt_SW_Density.Name = "Txt_SW_Density"
        Me.Txt_SW_Density.Size = New System.Drawing.Size(100, 20)
        Me.Txt_SW_Density.TabIndex = 33
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 52)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(178, 13)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Water depth (m)"
        '
        'Txt_W_Depth
        '
        Me.Txt_W_Depth.Location = New System.Drawing.Point(200, 48)
        Me.Txt_W_Depth.Name = "Txt_W_Depth"
        Me.Txt_W_Depth.Size = New System.Drawing.Size(100, 20)
        Me.Txt_W_Depth.TabIndex = 35
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(12, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(178, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Operating pressure (MPa)"
        '
        'Txt_Ope_Pressure
        '
        Me.Txt_Ope_Pressure.Location = New System.Drawing.Point(200, 74)
        Me.Txt_Ope_Pressure.Name = "Txt_Ope_Pressure"
        Me.Txt_Ope_Pressure.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Ope_Pressure.TabIndex = 37
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 104)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(178, 13)
        Me.Label18.TabIndex = 38
        Me.Label18.Text = "Inlet temperature (C)"
        '
        'Txt_Inlet_Temp
        '
        Me.Txt_Inlet_Temp.Location = New System.Drawing.Point(200, 100)
        Me.Txt_Inlet_Temp.Name = "Txt_Inlet_Temp"
        Me.Txt_Inlet_Temp.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Inlet_Temp.TabIndex = 39
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 130)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(178, 13)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "Ambient temperature (C)"
        '
        'Txt_Ambient_Temp
        '
        Me.Txt_Ambient_Temp.Location = New System.Drawing.Point(200, 126)
        Me.Txt_Ambient_Temp.Name = "Txt_Ambient_Temp"
        Me.Txt_Ambient_Temp.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Ambient_Temp.TabIndex = 41
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 156)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(178, 13)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "Outer diameter (mm)"
        '
        'Txt_Outer_Diameter
        '
        Me.Txt_Outer_Diameter.Location = New System.Drawing.Point(200, 152)
        Me.Txt_Outer_Diameter.Name = "Txt_Outer_Diameter"
        Me.Txt_Outer_Diameter.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Outer_Diameter.TabIndex = 43
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 182)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(178, 13)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "Wall thickness tolerance"
        '
        'Txt_Wall_Thick_Tolerance
        '
        Me.Txt_Wall_Thick_Tolerance.Location = New System.Drawing.Point(200, 178)
        Me.Txt_Wall_Thick_Tolerance.Name = "Txt_Wall_Thick_Tolerance"
        Me.Txt_Wall_Thick_Tolerance.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Wall_Thick_Tolerance.TabIndex = 45
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 208)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(178, 13)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "Corrosion allowance (mm/year)"
        '
        'Txt_Corrosion_Allowance
        '
        Me.Txt_Corrosion_Allowance.Location = New System.Drawing.Point(200, 204)
        Me.Txt_Corrosion_Allowance.Name = "Txt_Corrosion_Allowance"
        Me.Txt_Corrosion_Allowance.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Corrosion_Allowance.TabIndex = 47
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 234)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(178, 13)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Roundness"
        '
        'Txt_Roundness
        '
        Me.Txt_Roundness.Location = New System.Drawing.Point(200, 230)
        Me.Txt_Roundness.Name = "Txt_Roundness"
        Me.Txt_Roundness.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Roundness.TabIndex = 49
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(12, 260)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(178, 13)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "Design years"
        '
        'Txt_Design_Year
        '
        Me.Txt_Design_Year.Location = New System.Drawing.Point(200, 256)
        Me.Txt_Design_Year.Name = "Txt_Design_Year"
        Me.Txt_Design_Year.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Design_Year.TabIndex = 51
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(12, 286)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(178, 13)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Pipe life (years)"
        '
        'Txt_life_pipe
        '
        Me.Txt_life_pipe.Location = New System.Drawing.Point(200, 282)
        Me.Txt_life_pipe.Name = "Txt_life_pipe"
        Me.Txt_life_pipe.Size = New System.Drawing.Size(100, 20)
        Me.Txt_life_pipe.TabIndex = 53
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Txt_Seabed_Axial_Friction)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Cbx_Soil_Density)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Txt_Burial_Depth)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.Txt_Arrestor_Thickness)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Txt_Arrestor_Length)
        Me.GroupBox5.Location = New System.Drawing.Point(438, 332)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(316, 160)
        Me.GroupBox5.TabIndex = 54
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Soil and arrestor"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(12, 26)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(142, 13)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = "Seabed axial friction"
        '
        'Txt_Seabed_Axial_Friction
        '
        Me.Txt_Seabed_Axial_Friction.Location = New System.Drawing.Point(164, 22)
        Me.Txt_Seabed_Axial_Friction.Name = "Txt_Seabed_Axial_Friction"
        Me.Txt_Seabed_Axial_Friction.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Seabed_Axial_Friction.TabIndex = 56
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(12, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 13)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = "Soil density"
        '
        'Cbx_Soil_Density
        '
        Me.Cbx_Soil_Density.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Soil_Density.FormattingEnabled = True
        Me.Cbx_Soil_Density.Items.AddRange(New Object() {"Rule of thumb, most rocks", "Silt loam or bulk"})
        Me.Cbx_Soil_Density.Location = New System.Drawing.Point(164, 48)
        Me.Cbx_Soil_Density.Name = "Cbx_Soil_Density"
        Me.Cbx_Soil_Density.Size = New System.Drawing.Size(140, 21)
        Me.Cbx_Soil_Density.TabIndex = 58
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(12, 78)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(142, 13)
        Me.Label28.TabIndex = 59
        Me.Label28.Text = "Burial depth (m)"
        '
        'Txt_Burial_Depth
        '
        Me.Txt_Burial_Depth.Location = New System.Drawing.Point(164, 74)
        Me.Txt_Burial_Depth.Name = "Txt_Burial_Depth"
        Me.Txt_Burial_Depth.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Burial_Depth.TabIndex = 60
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(12, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(142, 13)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = "Arrestor thickness (mm)"
        '
        'Txt_Arrestor_Thickness
        '
        Me.Txt_Arrestor_Thickness.Location = New System.Drawing.Point(164, 100)
        Me.Txt_Arrestor_Thickness.Name = "Txt_Arrestor_Thickness"
        Me.Txt_Arrestor_Thickness.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Arrestor_Thickness.TabIndex = 62
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(12, 130)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(142, 13)
        Me.Label30.TabIndex = 63
        Me.Label30.Text = "Arrestor length (m)"
        '
        'Txt_Arrestor_Length
        '
        Me.Txt_Arrestor_Length.Location = New System.Drawing.Point(164, 126)
        Me.Txt_Arrestor_Length.Name = "Txt_Arrestor_Length"
        Me.Txt_Arrestor_Length.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Arrestor_Length.TabIndex = 64
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Txt_Coat_Density)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Txt_Coat_Thick)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Txt_Conc_Density)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.Txt_Conc_Thick)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Txt_Content_Density)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.Txt_Condition)
        Me.GroupBox4.Location = New System.Drawing.Point(764, 8)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(282, 186)
        Me.GroupBox4.TabIndex = 65
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Layers and contents"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(12, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(148, 13)
        Me.Label31.TabIndex = 66
        Me.Label31.Text = "Coat density (kg/m3)"
        '
        'Txt_Coat_Density
        '
        Me.Txt_Coat_Density.Location = New System.Drawing.Point(170, 22)
        Me.Txt_Coat_Density.Name = "Txt_Coat_Density"
        Me.Txt_Coat_Density.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Coat_Density.TabIndex = 67
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(12, 52)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(148, 13)
        Me.Label32.TabIndex = 68
        Me.Label32.Text = "Coat thickness (mm)"
        '
        'Txt_Coat_Thick
        '
        Me.Txt_Coat_Thick.Location = New System.Drawing.Point(170, 48)
        Me.Txt_Coat_Thick.Name = "Txt_Coat_Thick"
        Me.Txt_Coat_Thick.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Coat_Thick.TabIndex = 69
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(12, 78)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(148, 13)
        Me.Label33.TabIndex = 70
        Me.Label33.Text = "Concrete density (kg/m3)"
        '
        'Txt_Conc_Density
        '
        Me.Txt_Conc_Density.Location = New System.Drawing.Point(170, 74)
        Me.Txt_Conc_Density.Name = "Txt_Conc_Density"
        Me.Txt_Conc_Density.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Conc_Density.TabIndex = 71
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(12, 104)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(148, 13)
        Me.Label34.TabIndex = 72
        Me.Label34.Text = "Concrete thickness (mm)"
        '
        'Txt_Conc_Thick
        '
        Me.Txt_Conc_Thick.Location = New System.Drawing.Point(170, 100)
        Me.Txt_Conc_Thick.Name = "Txt_Conc_Thick"
        Me.Txt_Conc_Thick.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Conc_Thick.TabIndex = 73
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(12, 130)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(148, 13)
        Me.Label35.TabIndex = 74
        Me.Label35.Text = "Content density (kg/m3)"
        '
        'Txt_Content_Density
        '
        Me.Txt_Content_Density.Location = New System.Drawing.Point(170, 126)
        Me.Txt_Content_Density.Name = "Txt_Content_Density"
        Me.Txt_Content_Density.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Content_Density.TabIndex = 75
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(12, 156)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(148, 13)
        Me.Label36.TabIndex = 76
        Me.Label36.Text = "Condition"
        '
        'Txt_Condition
        '
        Me.Txt_Condition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_Condition.FormattingEnabled = True
        Me.Txt_Condition.Items.AddRange(New Object() {"Empty", "Operating", "Flooded"})
        Me.Txt_Condition.Location = New System.Drawing.Point(170, 152)
        Me.Txt_Condition.Name = "Txt_Condition"
        Me.Txt_Condition.Size = New System.Drawing.Size(100, 21)
        Me.Txt_Condition.TabIndex = 77
        '
        'Btn_Simulation
        '
        Me.Btn_Simulation.Location = New System.Drawing.Point(8, 452)
        Me.Btn_Simulation.Name = "Btn_Simulation"
        Me.Btn_Simulation.Size = New System.Drawing.Size(120, 28)
        Me.Btn_Simulation.TabIndex = 366
        Me.Btn_Simulation.Text = "Simulation"
        Me.Btn_Simulation.UseVisualStyleBackColor = True
        '
        'Dimension
        '
        Me.Dimension.Controls.Add(Me.GroupBox6)
        Me.Dimension.Controls.Add(Me.GroupBox7)
        Me.Dimension.Controls.Add(Me.GroupBox8)
        Me.Dimension.Controls.Add(Me.GroupBox9)
        Me.Dimension.Controls.Add(Me.GroupBox10)
        Me.Dimension.Location = New System.Drawing.Point(4, 22)
        Me.Dimension.Name = "Dimension"
        Me.Dimension.Padding = New System.Windows.Forms.Padding(3)
        Me.Dimension.Size = New System.Drawing.Size(1056, 638)
        Me.Dimension.TabIndex = 1
        Me.Dimension.Text = "Dimension"
        Me.Dimension.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.Txt_wo_Corr_Thickness)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Txt_Selected_Wall_Thickness)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Txt_DTRatio)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Txt_Inner_Diameter)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(330, 134)
        Me.GroupBox6.TabIndex = 78
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Wall thickness"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(12, 26)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(196, 13)
        Me.Label37.TabIndex = 79
        Me.Label37.Text = "Thickness without corrosion (mm)"
        '
        'Txt_wo_Corr_Thickness
        '
        Me.Txt_wo_Corr_Thickness.Location = New System.Drawing.Point(218, 22)
        Me.Txt_wo_Corr_Thickness.Name = "Txt_wo_Corr_Thickness"
        Me.Txt_wo_Corr_Thickness.Size = New System.Drawing.Size(100, 20)
        Me.Txt_wo_Corr_Thickness.TabIndex = 80
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(12, 52)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(196, 13)
        Me.Label38.TabIndex = 81
        Me.Label38.Text = "Selected wall thickness (mm)"
        '
        'Txt_Selected_Wall_Thickness
        '
        Me.Txt_Selected_Wall_Thickness.Location = New System.Drawing.Point(218, 48)
        Me.Txt_Selected_Wall_Thickness.Name = "Txt_Selected_Wall_Thickness"
        Me.Txt_Selected_Wall_Thickness.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Selected_Wall_Thickness.TabIndex = 82
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(12, 78)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(196, 13)
        Me.Label39.TabIndex = 83
        Me.Label39.Text = "D/t ratio"
        '
        'Txt_DTRatio
        '
        Me.Txt_DTRatio.Location = New System.Drawing.Point(218, 74)
        Me.Txt_DTRatio.Name = "Txt_DTRatio"
        Me.Txt_DTRatio.Size = New System.Drawing.Size(100, 20)
        Me.Txt_DTRatio.TabIndex = 84
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(12, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(196, 13)
        Me.Label40.TabIndex = 85
        Me.Label40.Text = "Inner diameter (mm)"
        '
        'Txt_Inner_Diameter
        '
        Me.Txt_Inner_Diameter.Location = New System.Drawing.Point(218, 100)
        Me.Txt_Inner_Diameter.Name = "Txt_Inner_Diameter"
        Me.Txt_Inner_Diameter.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Inner_Diameter.TabIndex = 86
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.Txt_Burst_Pressure)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.Txt_Hydro_Static)
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.Txt_Design_Pressure)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.Picture_Burst)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 150)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(294, 136)
        Me.GroupBox7.TabIndex = 87
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Burst"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(12, 26)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(160, 13)
        Me.Label41.TabIndex = 88
        Me.Label41.Text = "Burst pressure (MPa)"
        '
        'Txt_Burst_Pressure
        '
        Me.Txt_Burst_Pressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Burst_Pressure.Location = New System.Drawing.Point(182, 22)
        Me.Txt_Burst_Pressure.Name = "Txt_Burst_Pressure"
        Me.Txt_Burst_Pressure.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Burst_Pressure.TabIndex = 89
        Me.Txt_Burst_Pressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(12, 52)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(160, 13)
        Me.Label42.TabIndex = 90
        Me.Label42.Text = "Hydrostatic pressure (MPa)"
        '
        'Txt_Hydro_Static
        '
        Me.Txt_Hydro_Static.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Hydro_Static.Location = New System.Drawing.Point(182, 48)
        Me.Txt_Hydro_Static.Name = "Txt_Hydro_Static"
        Me.Txt_Hydro_Static.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Hydro_Static.TabIndex = 91
        Me.Txt_Hydro_Static.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(12, 78)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(160, 13)
        Me.Label43.TabIndex = 92
        Me.Label43.Text = "Design pressure (MPa)"
        '
        'Txt_Design_Pressure
        '
        Me.Txt_Design_Pressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Design_Pressure.Location = New System.Drawing.Point(182, 74)
        Me.Txt_Design_Pressure.Name = "Txt_Design_Pressure"
        Me.Txt_Design_Pressure.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Design_Pressure.TabIndex = 93
        Me.Txt_Design_Pressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 104)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(160, 13)
        Me.Label44.TabIndex = 94
        Me.Label44.Text = "Burst check"
        '
        'Picture_Burst
        '
        Me.Picture_Burst.Location = New System.Drawing.Point(182, 100)
        Me.Picture_Burst.Name = "Picture_Burst"
        Me.Picture_Burst.Size = New System.Drawing.Size(24, 24)
        Me.Picture_Burst.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Burst.TabIndex = 95
        Me.Picture_Burst.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Txt_Plastic)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.Txt_Elastic)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.Txt_Collapse)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Txt_Utility)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.Txt_External_Pressure)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.Picture_Collapse)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 294)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(276, 188)
        Me.GroupBox8.TabIndex = 96
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Collapse"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(12, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(142, 13)
        Me.Label45.TabIndex = 97
        Me.Label45.Text = "Plastic collapse (MPa)"
        '
        'Txt_Plastic
        '
        Me.Txt_Plastic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Plastic.Location = New System.Drawing.Point(164, 22)
        Me.Txt_Plastic.Name = "Txt_Plastic"
        Me.Txt_Plastic.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Plastic.TabIndex = 98
        Me.Txt_Plastic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(12, 52)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(142, 13)
        Me.Label46.TabIndex = 99
        Me.Label46.Text = "Elastic collapse (MPa)"
        '
        'Txt_Elastic
        '
        Me.Txt_Elastic.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Elastic.Location = New System.Drawing.Point(164, 48)
        Me.Txt_Elastic.Name = "Txt_Elastic"
        Me.Txt_Elastic.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Elastic.TabIndex = 100
        Me.Txt_Elastic.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(12, 78)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(142, 13)
        Me.Label47.TabIndex = 101
        Me.Label47.Text = "Collapse pressure (MPa)"
        '
        'Txt_Collapse
        '
        Me.Txt_Collapse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Collapse.Location = New System.Drawing.Point(164, 74)
        Me.Txt_Collapse.Name = "Txt_Collapse"
        Me.Txt_Collapse.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Collapse.TabIndex = 102
        Me.Txt_Collapse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(12, 104)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(142, 13)
        Me.Label48.TabIndex = 103
        Me.Label48.Text = "Utility"
        '
        'Txt_Utility
        '
        Me.Txt_Utility.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Utility.Location = New System.Drawing.Point(164, 100)
        Me.Txt_Utility.Name = "Txt_Utility"
        Me.Txt_Utility.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Utility.TabIndex = 104
        Me.Txt_Utility.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(12, 130)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(142, 13)
        Me.Label49.TabIndex = 105
        Me.Label49.Text = "External pressure (MPa)"
        '
        'Txt_External_Pressure
        '
        Me.Txt_External_Pressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_External_Pressure.Location = New System.Drawing.Point(164, 126)
        Me.Txt_External_Pressure.Name = "Txt_External_Pressure"
        Me.Txt_External_Pressure.Size = New System.Drawing.Size(100, 20)
        Me.Txt_External_Pressure.TabIndex = 106
        Me.Txt_External_Pressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(12, 156)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(142, 13)
        Me.Label50.TabIndex = 107
        Me.Label50.Text = "Collapse check"
        '
        'Picture_Collapse
        '
        Me.Picture_Collapse.Location = New System.Drawing.Point(164, 152)
        Me.Picture_Collapse.Name = "Picture_Collapse"
        Me.Picture_Collapse.Size = New System.Drawing.Size(24, 24)
        Me.Picture_Collapse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Collapse.TabIndex = 108
        Me.Picture_Collapse.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.Txt_Weight_Pipe)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Txt_Weight_Coat)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.Txt_Weight_Concrete)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.Txt_Weight_Content)
        Me.GroupBox9.Controls.Add(Me.Label55)
        Me.GroupBox9.Controls.Add(Me.Txt_Total_Weight)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.Txt_Buoyancy)
        Me.GroupBox9.Controls.Add(Me.Label57)
        Me.GroupBox9.Controls.Add(Me.Txt_Empty_Weight)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.Txt_Ope_Weight)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.Txt_Hydro_Weight)
        Me.GroupBox9.Location = New System.Drawing.Point(348, 8)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(270, 264)
        Me.GroupBox9.TabIndex = 109
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Weights"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(12, 26)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(136, 13)
        Me.Label51.TabIndex = 110
        Me.Label51.Text = "Weight pipe (N/m)"
        '
        'Txt_Weight_Pipe
        '
        Me.Txt_Weight_Pipe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Weight_Pipe.Location = New System.Drawing.Point(158, 22)
        Me.Txt_Weight_Pipe.Name = "Txt_Weight_Pipe"
        Me.Txt_Weight_Pipe.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Weight_Pipe.TabIndex = 111
        Me.Txt_Weight_Pipe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(12, 52)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(136, 13)
        Me.Label52.TabIndex = 112
        Me.Label52.Text = "Weight coat (N/m)"
        '
        'Txt_Weight_Coat
        '
        Me.Txt_Weight_Coat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Weight_Coat.Location = New System.Drawing.Point(158, 48)
        Me.Txt_Weight_Coat.Name = "Txt_Weight_Coat"
        Me.Txt_Weight_Coat.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Weight_Coat.TabIndex = 113
        Me.Txt_Weight_Coat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(12, 78)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(136, 13)
        Me.Label53.TabIndex = 114
        Me.Label53.Text = "Weight concrete (N/m)"
        '
        'Txt_Weight_Concrete
        '
        Me.Txt_Weight_Concrete.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Weight_Concrete.Location = New System.Drawing.Point(158, 74)
        Me.Txt_Weight_Concrete.Name = "Txt_Weight_Concrete"
        Me.Txt_Weight_Concrete.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Weight_Concrete.TabIndex = 115
        Me.Txt_Weight_Concrete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(12, 104)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(136, 13)
        Me.Label54.TabIndex = 116
        Me.Label54.Text = "Weight content (N/m)"
        '
        'Txt_Weight_Content
        '
        Me.Txt_Weight_Content.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Weight_Content.Location = New System.Drawing.Point(158, 100)
        Me.Txt_Weight_Content.Name = "Txt_Weight_Content"
        Me.Txt_Weight_Content.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Weight_Content.TabIndex = 117
        Me.Txt_Weight_Content.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(12, 130)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(136, 13)
        Me.Label55.TabIndex = 118
        Me.Label55.Text = "Total weight (N/m)"
        '
        'Txt_Total_Weight
        '
        Me.Txt_Total_Weight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Total_Weight.Location = New System.Drawing.Point(158, 126)
        Me.Txt_Total_Weight.Name = "Txt_Total_Weight"
        Me.Txt_Total_Weight.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Total_Weight.TabIndex = 119
        Me.Txt_Total_Weight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(12, 156)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(136, 13)
        Me.Label56.TabIndex = 120
        Me.Label56.Text = "Buoyancy (N/m)"
        '
        'Txt_Buoyancy
        '
        Me.Txt_Buoyancy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Buoyancy.Location = New System.Drawing.Point(158, 152)
        Me.Txt_Buoyancy.Name = "Txt_Buoyancy"
        Me.Txt_Buoyancy.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Buoyancy.TabIndex = 121
        Me.Txt_Buoyancy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(12, 182)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(136, 13)
        Me.Label57.TabIndex = 122
        Me.Label57.Text = "Empty weight (N/m)"
        '
        'Txt_Empty_Weight
        '
        Me.Txt_Empty_Weight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Empty_Weight.Location = New System.Drawing.Point(158, 178)
        Me.Txt_Empty_Weight.Name = "Txt_Empty_Weight"
        Me.Txt_Empty_Weight.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Empty_Weight.TabIndex = 123
        Me.Txt_Empty_Weight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(12, 208)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(136, 13)
        Me.Label58.TabIndex = 124
        Me.Label58.Text = "Submerged weight (N/m)"
        '
        'Txt_Ope_Weight
        '
        Me.Txt_Ope_Weight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Ope_Weight.Location = New System.Drawing.Point(158, 204)
        Me.Txt_Ope_Weight.Name = "Txt_Ope_Weight"
        Me.Txt_Ope_Weight.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Ope_Weight.TabIndex = 125
        Me.Txt_Ope_Weight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(12, 234)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(136, 13)
        Me.Label59.TabIndex = 126
        Me.Label59.Text = "Hydro weight (N/m)"
        '
        'Txt_Hydro_Weight
        '
        Me.Txt_Hydro_Weight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Hydro_Weight.Location = New System.Drawing.Point(158, 230)
        Me.Txt_Hydro_Weight.Name = "Txt_Hydro_Weight"
        Me.Txt_Hydro_Weight.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Hydro_Weight.TabIndex = 127
        Me.Txt_Hydro_Weight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label60)
        Me.GroupBox10.Controls.Add(Me.Txt_Moment)
        Me.GroupBox10.Controls.Add(Me.Label61)
        Me.GroupBox10.Controls.Add(Me.Txt_Sec_Modulus)
        Me.GroupBox10.Controls.Add(Me.Label62)
        Me.GroupBox10.Controls.Add(Me.TextBox6)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.TextBox7)
        Me.GroupBox10.Controls.Add(Me.Label64)
        Me.GroupBox10.Controls.Add(Me.TextBox8)
        Me.GroupBox10.Location = New System.Drawing.Point(348, 280)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(246, 160)
        Me.GroupBox10.TabIndex = 128
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Section"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(12, 26)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(112, 13)
        Me.Label60.TabIndex = 129
        Me.Label60.Text = "Moment of inertia"
        '
        'Txt_Moment
        '
        Me.Txt_Moment.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Moment.Location = New System.Drawing.Point(134, 22)
        Me.Txt_Moment.Name = "Txt_Moment"
        Me.Txt_Moment.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Moment.TabIndex = 130
        Me.Txt_Moment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(12, 52)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(112, 13)
        Me.Label61.TabIndex = 131
        Me.Label61.Text = "Section modulus"
        '
        'Txt_Sec_Modulus
        '
        Me.Txt_Sec_Modulus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Sec_Modulus.Location = New System.Drawing.Point(134, 48)
        Me.Txt_Sec_Modulus.Name = "Txt_Sec_Modulus"
        Me.Txt_Sec_Modulus.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Sec_Modulus.TabIndex = 132
        Me.Txt_Sec_Modulus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(12, 78)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(112, 13)
        Me.Label62.TabIndex = 133
        Me.Label62.Text = "Radius of gyration"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(134, 74)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 134
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(12, 104)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(112, 13)
        Me.Label63.TabIndex = 135
        Me.Label63.Text = "Area"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(134, 100)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 136
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(12, 130)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(112, 13)
        Me.Label64.TabIndex = 137
        Me.Label64.Text = "Outer radius"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(134, 126)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 138
        '
        'Stress
        '
        Me.Stress.Controls.Add(Me.GroupBox11)
        Me.Stress.Controls.Add(Me.GroupBox12)
        Me.Stress.Controls.Add(Me.GroupBox13)
        Me.Stress.Controls.Add(Me.GroupBox14)
        Me.Stress.Controls.Add(Me.GroupBox15)
        Me.Stress.Controls.Add(Me.GroupBox16)
        Me.Stress.Location = New System.Drawing.Point(4, 22)
        Me.Stress.Name = "Stress"
        Me.Stress.Padding = New System.Windows.Forms.Padding(3)
        Me.Stress.Size = New System.Drawing.Size(1056, 638)
        Me.Stress.TabIndex = 2
        Me.Stress.Text = "Stress"
        Me.Stress.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label65)
        Me.GroupBox11.Controls.Add(Me.Txt_HoopStress)
        Me.GroupBox11.Controls.Add(Me.Label66)
        Me.GroupBox11.Controls.Add(Me.Txt_Allow_HoopStress)
        Me.GroupBox11.Controls.Add(Me.Label67)
        Me.GroupBox11.Controls.Add(Me.PictureHoop)
        Me.GroupBox11.Controls.Add(Me.Label68)
        Me.GroupBox11.Controls.Add(Me.Txt_Thermal_Stress)
        Me.GroupBox11.Controls.Add(Me.Label69)
        Me.GroupBox11.Controls.Add(Me.Txt_Longitudinal_Stress)
        Me.GroupBox11.Controls.Add(Me.Label70)
        Me.GroupBox11.Controls.Add(Me.Txt_Allow_Longitudinal_Stress)
        Me.GroupBox11.Controls.Add(Me.Label71)
        Me.GroupBox11.Controls.Add(Me.PictureLong)
        Me.GroupBox11.Controls.Add(Me.Label72)
        Me.GroupBox11.Controls.Add(Me.Txt_Equivalent_Stress)
        Me.GroupBox11.Controls.Add(Me.Label73)
        Me.GroupBox11.Controls.Add(Me.Txt_Allow_Equivalent_Stress)
        Me.GroupBox11.Controls.Add(Me.Label74)
        Me.GroupBox11.Controls.Add(Me.PictureEquiv)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(348, 296)
        Me.GroupBox11.TabIndex = 139
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Stresses"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(12, 26)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(214, 13)
        Me.Label65.TabIndex = 140
        Me.Label65.Text = "Hoop stress (MPa)"
        '
        'Txt_HoopStress
        '
        Me.Txt_HoopStress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_HoopStress.Location = New System.Drawing.Point(236, 22)
        Me.Txt_HoopStress.Name = "Txt_HoopStress"
        Me.Txt_HoopStress.Size = New System.Drawing.Size(100, 20)
        Me.Txt_HoopStress.TabIndex = 141
        Me.Txt_HoopStress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(12, 52)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(214, 13)
        Me.Label66.TabIndex = 142
        Me.Label66.Text = "Allowable hoop stress (MPa)"
        '
        'Txt_Allow_HoopStress
        '
        Me.Txt_Allow_HoopStress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Allow_HoopStress.Location = New System.Drawing.Point(236, 48)
        Me.Txt_Allow_HoopStress.Name = "Txt_Allow_HoopStress"
        Me.Txt_Allow_HoopStress.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Allow_HoopStress.TabIndex = 143
        Me.Txt_Allow_HoopStress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(12, 78)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(214, 13)
        Me.Label67.TabIndex = 144
        Me.Label67.Text = "Hoop check"
        '
        'PictureHoop
        '
        Me.PictureHoop.Location = New System.Drawing.Point(236, 74)
        Me.PictureHoop.Name = "PictureHoop"
        Me.PictureHoop.Size = New System.Drawing.Size(24, 24)
        Me.PictureHoop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureHoop.TabIndex = 145
        Me.PictureHoop.TabStop = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(12, 106)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(214, 13)
        Me.Label68.TabIndex = 146
        Me.Label68.Text = "Thermal stress (MPa)"
        '
        'Txt_Thermal_Stress
        '
        Me.Txt_Thermal_Stress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Thermal_Stress.Location = New System.Drawing.Point(236, 102)
        Me.Txt_Thermal_Stress.Name = "Txt_Thermal_Stress"
        Me.Txt_Thermal_Stress.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Thermal_Stress.TabIndex = 147
        Me.Txt_Thermal_Stress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(12, 132)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(214, 13)
        Me.Label69.TabIndex = 148
        Me.Label69.Text = "Longitudinal stress (MPa)"
        '
        'Txt_Longitudinal_Stress
        '
        Me.Txt_Longitudinal_Stress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Longitudinal_Stress.Location = New System.Drawing.Point(236, 128)
        Me.Txt_Longitudinal_Stress.Name = "Txt_Longitudinal_Stress"
        Me.Txt_Longitudinal_Stress.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Longitudinal_Stress.TabIndex = 149
        Me.Txt_Longitudinal_Stress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(12, 158)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(214, 13)
        Me.Label70.TabIndex = 150
        Me.Label70.Text = "Allowable longitudinal stress (MPa)"
        '
        'Txt_Allow_Longitudinal_Stress
        '
        Me.Txt_Allow_Longitudinal_Stress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Allow_Longitudinal_Stress.Location = New System.Drawing.Point(236, 154)
        Me.Txt_Allow_Longitudinal_Stress.Name = "Txt_Allow_Longitudinal_Stress"
        Me.Txt_Allow_Longitudinal_Stress.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Allow_Longitudinal_Stress.TabIndex = 151
        Me.Txt_Allow_Longitudinal_Stress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(12, 184)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(214, 13)
        Me.Label71.TabIndex = 152
        Me.Label71.Text = "Longitudinal check"
        '
        'PictureLong
        '
        Me.PictureLong.Location = New System.Drawing.Point(236, 180)
        Me.PictureLong.Name = "PictureLong"
        Me.PictureLong.Size = New System.Drawing.Size(24, 24)
        Me.PictureLong.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureLong.TabIndex = 153
        Me.PictureLong.TabStop = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(12, 212)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(214, 13)
        Me.Label72.TabIndex = 154
        Me.Label72.Text = "Equivalent stress (MPa)"
        '
        'Txt_Equivalent_Stress
        '
        Me.Txt_Equivalent_Stress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Equivalent_Stress.Location = New System.Drawing.Point(236, 208)
        Me.Txt_Equivalent_Stress.Name = "Txt_Equivalent_Stress"
        Me.Txt_Equivalent_Stress.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Equivalent_Stress.TabIndex = 155
        Me.Txt_Equivalent_Stress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(12, 238)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(214, 13)
        Me.Label73.TabIndex = 156
        Me.Label73.Text = "Allowable equivalent stress (MPa)"
        '
        'Txt_Allow_Equivalent_Stress
        '
        Me.Txt_Allow_Equivalent_Stress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Allow_Equivalent_Stress.Location = New System.Drawing.Point(236, 234)
        Me.Txt_Allow_Equivalent_Stress.Name = "Txt_Allow_Equivalent_Stress"
        Me.Txt_Allow_Equivalent_Stress.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Allow_Equivalent_Stress.TabIndex = 157
        Me.Txt_Allow_Equivalent_Stress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(12, 264)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(214, 13)
        Me.Label74.TabIndex = 158
        Me.Label74.Text = "Equivalent check"
        '
        'PictureEquiv
        '
        Me.PictureEquiv.Location = New System.Drawing.Point(236, 260)
        Me.PictureEquiv.Name = "PictureEquiv"
        Me.PictureEquiv.Size = New System.Drawing.Size(24, 24)
        Me.PictureEquiv.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureEquiv.TabIndex = 159
        Me.PictureEquiv.TabStop = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label75)
        Me.GroupBox12.Controls.Add(Me.Txt_Force_Temp_Change)
        Me.GroupBox12.Controls.Add(Me.Label76)
        Me.GroupBox12.Controls.Add(Me.Txt_Force_Pressure_Const)
        Me.GroupBox12.Controls.Add(Me.Label77)
        Me.GroupBox12.Controls.Add(Me.Txt_Force_Poission_Const)
        Me.GroupBox12.Controls.Add(Me.Label78)
        Me.GroupBox12.Controls.Add(Me.Txt_Force_Soil_Friction)
        Me.GroupBox12.Controls.Add(Me.Label79)
        Me.GroupBox12.Controls.Add(Me.Txt_Anchor_length)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 312)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(312, 160)
        Me.GroupBox12.TabIndex = 160
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Axial forces"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(12, 26)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(178, 13)
        Me.Label75.TabIndex = 161
        Me.Label75.Text = "Force temperature change (kN)"
        '
        'Txt_Force_Temp_Change
        '
        Me.Txt_Force_Temp_Change.Location = New System.Drawing.Point(200, 22)
        Me.Txt_Force_Temp_Change.Name = "Txt_Force_Temp_Change"
        Me.Txt_Force_Temp_Change.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Force_Temp_Change.TabIndex = 162
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(12, 52)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(178, 13)
        Me.Label76.TabIndex = 163
        Me.Label76.Text = "Force pressure (kN)"
        '
        'Txt_Force_Pressure_Const
        '
        Me.Txt_Force_Pressure_Const.Location = New System.Drawing.Point(200, 48)
        Me.Txt_Force_Pressure_Const.Name = "Txt_Force_Pressure_Const"
        Me.Txt_Force_Pressure_Const.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Force_Pressure_Const.TabIndex = 164
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(12, 78)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(178, 13)
        Me.Label77.TabIndex = 165
        Me.Label77.Text = "Force Poisson (kN)"
        '
        'Txt_Force_Poission_Const
        '
        Me.Txt_Force_Poission_Const.Location = New System.Drawing.Point(200, 74)
        Me.Txt_Force_Poission_Const.Name = "Txt_Force_Poission_Const"
        Me.Txt_Force_Poission_Const.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Force_Poission_Const.TabIndex = 166
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(12, 104)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(178, 13)
        Me.Label78.TabIndex = 167
        Me.Label78.Text = "Force soil friction (kN)"
        '
        'Txt_Force_Soil_Friction
        '
        Me.Txt_Force_Soil_Friction.Location = New System.Drawing.Point(200, 100)
        Me.Txt_Force_Soil_Friction.Name = "Txt_Force_Soil_Friction"
        Me.Txt_Force_Soil_Friction.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Force_Soil_Friction.TabIndex = 168
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(12, 130)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(178, 13)
        Me.Label79.TabIndex = 169
        Me.Label79.Text = "Anchor length (m)"
        '
        'Txt_Anchor_length
        '
        Me.Txt_Anchor_length.Location = New System.Drawing.Point(200, 126)
        Me.Txt_Anchor_length.Name = "Txt_Anchor_length"
        Me.Txt_Anchor_length.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Anchor_length.TabIndex = 170
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label80)
        Me.GroupBox13.Controls.Add(Me.Txt_P_allow)
        Me.GroupBox13.Controls.Add(Me.Label81)
        Me.GroupBox13.Controls.Add(Me.Txt_S_allow)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 480)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(180, 82)
        Me.GroupBox13.TabIndex = 171
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Radial buckling"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(12, 26)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(46, 13)
        Me.Label80.TabIndex = 172
        Me.Label80.Text = "P allow"
        '
        'Txt_P_allow
        '
        Me.Txt_P_allow.Location = New System.Drawing.Point(68, 22)
        Me.Txt_P_allow.Name = "Txt_P_allow"
        Me.Txt_P_allow.Size = New System.Drawing.Size(100, 20)
        Me.Txt_P_allow.TabIndex = 173
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(12, 52)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(46, 13)
        Me.Label81.TabIndex = 174
        Me.Label81.Text = "S allow"
        '
        'Txt_S_allow
        '
        Me.Txt_S_allow.Location = New System.Drawing.Point(68, 48)
        Me.Txt_S_allow.Name = "Txt_S_allow"
        Me.Txt_S_allow.Size = New System.Drawing.Size(100, 20)
        Me.Txt_S_allow.TabIndex = 175
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label82)
        Me.GroupBox14.Controls.Add(Me.Txt_L_buckling)
        Me.GroupBox14.Controls.Add(Me.Label83)
        Me.GroupBox14.Controls.Add(Me.Txt_P_axial)
        Me.GroupBox14.Controls.Add(Me.Label84)
        Me.GroupBox14.Controls.Add(Me.Txt_Po_axial)
        Me.GroupBox14.Controls.Add(Me.Label85)
        Me.GroupBox14.Controls.Add(Me.Txt_Y_Buckle)
        Me.GroupBox14.Controls.Add(Me.Label86)
        Me.GroupBox14.Controls.Add(Me.Txt_M_max)
        Me.GroupBox14.Controls.Add(Me.Label87)
        Me.GroupBox14.Controls.Add(Me.Txt_Y_slope)
        Me.GroupBox14.Controls.Add(Me.Label88)
        Me.GroupBox14.Controls.Add(Me.Txt_L_slipe)
        Me.GroupBox14.Location = New System.Drawing.Point(366, 8)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(198, 212)
        Me.GroupBox14.TabIndex = 176
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Lateral buckling"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(12, 26)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(64, 13)
        Me.Label82.TabIndex = 177
        Me.Label82.Text = "L buckling"
        '
        'Txt_L_buckling
        '
        Me.Txt_L_buckling.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_L_buckling.Location = New System.Drawing.Point(86, 22)
        Me.Txt_L_buckling.Name = "Txt_L_buckling"
        Me.Txt_L_buckling.Size = New System.Drawing.Size(100, 20)
        Me.Txt_L_buckling.TabIndex = 178
        Me.Txt_L_buckling.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(12, 52)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(64, 13)
        Me.Label83.TabIndex = 179
        Me.Label83.Text = "P axial"
        '
        'Txt_P_axial
        '
        Me.Txt_P_axial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_P_axial.Location = New System.Drawing.Point(86, 48)
        Me.Txt_P_axial.Name = "Txt_P_axial"
        Me.Txt_P_axial.Size = New System.Drawing.Size(100, 20)
        Me.Txt_P_axial.TabIndex = 180
        Me.Txt_P_axial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(12, 78)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(64, 13)
        Me.Label84.TabIndex = 181
        Me.Label84.Text = "Po axial"
        '
        'Txt_Po_axial
        '
        Me.Txt_Po_axial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Po_axial.Location = New System.Drawing.Point(86, 74)
        Me.Txt_Po_axial.Name = "Txt_Po_axial"
        Me.Txt_Po_axial.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Po_axial.TabIndex = 182
        Me.Txt_Po_axial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(12, 104)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(64, 13)
        Me.Label85.TabIndex = 183
        Me.Label85.Text = "Y buckle"
        '
        'Txt_Y_Buckle
        '
        Me.Txt_Y_Buckle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Y_Buckle.Location = New System.Drawing.Point(86, 100)
        Me.Txt_Y_Buckle.Name = "Txt_Y_Buckle"
        Me.Txt_Y_Buckle.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Y_Buckle.TabIndex = 184
        Me.Txt_Y_Buckle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(12, 130)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(64, 13)
        Me.Label86.TabIndex = 185
        Me.Label86.Text = "M max"
        '
        'Txt_M_max
        '
        Me.Txt_M_max.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_M_max.Location = New System.Drawing.Point(86, 126)
        Me.Txt_M_max.Name = "Txt_M_max"
        Me.Txt_M_max.Size = New System.Drawing.Size(100, 20)
        Me.Txt_M_max.TabIndex = 186
        Me.Txt_M_max.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(12, 156)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(64, 13)
        Me.Label87.TabIndex = 187
        Me.Label87.Text = "Y slope"
        '
        'Txt_Y_slope
        '
        Me.Txt_Y_slope.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Y_slope.Location = New System.Drawing.Point(86, 152)
        Me.Txt_Y_slope.Name = "Txt_Y_slope"
        Me.Txt_Y_slope.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Y_slope.TabIndex = 188
        Me.Txt_Y_slope.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(12, 182)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(64, 13)
        Me.Label88.TabIndex = 189
        Me.Label88.Text = "L slip"
        '
        'Txt_L_slipe
        '
        Me.Txt_L_slipe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_L_slipe.Location = New System.Drawing.Point(86, 178)
        Me.Txt_L_slipe.Name = "Txt_L_slipe"
        Me.Txt_L_slipe.Size = New System.Drawing.Size(100, 20)
        Me.Txt_L_slipe.TabIndex = 190
        Me.Txt_L_slipe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Label89)
        Me.GroupBox15.Controls.Add(Me.Txt_Propagation_Press)
        Me.GroupBox15.Controls.Add(Me.Label90)
        Me.GroupBox15.Controls.Add(Me.Txt_Buckle_Diameter)
        Me.GroupBox15.Controls.Add(Me.Label91)
        Me.GroupBox15.Controls.Add(Me.Txt_Buckle_Propagation)
        Me.GroupBox15.Controls.Add(Me.Label92)
        Me.GroupBox15.Controls.Add(Me.Txt_Cross_Pressure)
        Me.GroupBox15.Controls.Add(Me.Label93)
        Me.GroupBox15.Controls.Add(Me.Txt_Strength_Fac)
        Me.GroupBox15.Controls.Add(Me.Label94)
        Me.GroupBox15.Controls.Add(Me.Txt_Min_Thick)
        Me.GroupBox15.Controls.Add(Me.Label95)
        Me.GroupBox15.Controls.Add(Me.Txt_Arrestor_Eff)
        Me.GroupBox15.Location = New System.Drawing.Point(366, 228)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(294, 212)
        Me.GroupBox15.TabIndex = 191
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Propagation and arrestor"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(12, 26)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(160, 13)
        Me.Label89.TabIndex = 192
        Me.Label89.Text = "Propagation pressure (MPa)"
        '
        'Txt_Propagation_Press
        '
        Me.Txt_Propagation_Press.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Propagation_Press.Location = New System.Drawing.Point(182, 22)
        Me.Txt_Propagation_Press.Name = "Txt_Propagation_Press"
        Me.Txt_Propagation_Press.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Propagation_Press.TabIndex = 193
        Me.Txt_Propagation_Press.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(12, 52)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(160, 13)
        Me.Label90.TabIndex = 194
        Me.Label90.Text = "Buckle arrestor diameter"
        '
        'Txt_Buckle_Diameter
        '
        Me.Txt_Buckle_Diameter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Buckle_Diameter.Location = New System.Drawing.Point(182, 48)
        Me.Txt_Buckle_Diameter.Name = "Txt_Buckle_Diameter"
        Me.Txt_Buckle_Diameter.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Buckle_Diameter.TabIndex = 195
        Me.Txt_Buckle_Diameter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(12, 78)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(160, 13)
        Me.Label91.TabIndex = 196
        Me.Label91.Text = "Buckle propagation"
        '
        'Txt_Buckle_Propagation
        '
        Me.Txt_Buckle_Propagation.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Buckle_Propagation.Location = New System.Drawing.Point(182, 74)
        Me.Txt_Buckle_Propagation.Name = "Txt_Buckle_Propagation"
        Me.Txt_Buckle_Propagation.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Buckle_Propagation.TabIndex = 197
        Me.Txt_Buckle_Propagation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(12, 104)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(160, 13)
        Me.Label92.TabIndex = 198
        Me.Label92.Text = "Crossover pressure"
        '
        'Txt_Cross_Pressure
        '
        Me.Txt_Cross_Pressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Cross_Pressure.Location = New System.Drawing.Point(182, 100)
        Me.Txt_Cross_Pressure.Name = "Txt_Cross_Pressure"
        Me.Txt_Cross_Pressure.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Cross_Pressure.TabIndex = 199
        Me.Txt_Cross_Pressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(12, 130)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(160, 13)
        Me.Label93.TabIndex = 200
        Me.Label93.Text = "Strength factor"
        '
        'Txt_Strength_Fac
        '
        Me.Txt_Strength_Fac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Strength_Fac.Location = New System.Drawing.Point(182, 126)
        Me.Txt_Strength_Fac.Name = "Txt_Strength_Fac"
        Me.Txt_Strength_Fac.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Strength_Fac.TabIndex = 201
        Me.Txt_Strength_Fac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(12, 156)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(160, 13)
        Me.Label94.TabIndex = 202
        Me.Label94.Text = "Minimum thickness"
        '
        'Txt_Min_Thick
        '
        Me.Txt_Min_Thick.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Min_Thick.Location = New System.Drawing.Point(182, 152)
        Me.Txt_Min_Thick.Name = "Txt_Min_Thick"
        Me.Txt_Min_Thick.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Min_Thick.TabIndex = 203
        Me.Txt_Min_Thick.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(12, 182)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(160, 13)
        Me.Label95.TabIndex = 204
        Me.Label95.Text = "Arrestor efficiency"
        '
        'Txt_Arrestor_Eff
        '
        Me.Txt_Arrestor_Eff.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Arrestor_Eff.Location = New System.Drawing.Point(182, 178)
        Me.Txt_Arrestor_Eff.Name = "Txt_Arrestor_Eff"
        Me.Txt_Arrestor_Eff.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Arrestor_Eff.TabIndex = 205
        Me.Txt_Arrestor_Eff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label96)
        Me.GroupBox16.Controls.Add(Me.Txt_Plastic_Moment)
        Me.GroupBox16.Controls.Add(Me.Label97)
        Me.GroupBox16.Controls.Add(Me.Txt_Plastic_Axial)
        Me.GroupBox16.Controls.Add(Me.Label98)
        Me.GroupBox16.Controls.Add(Me.Txt_Stress_Flow)
        Me.GroupBox16.Controls.Add(Me.Label99)
        Me.GroupBox16.Controls.Add(Me.Txt_Pressure_Factor)
        Me.GroupBox16.Location = New System.Drawing.Point(366, 448)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(246, 134)
        Me.GroupBox16.TabIndex = 206
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Load controlled"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(12, 26)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(112, 13)
        Me.Label96.TabIndex = 207
        Me.Label96.Text = "Plastic moment"
        '
        'Txt_Plastic_Moment
        '
        Me.Txt_Plastic_Moment.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Plastic_Moment.Location = New System.Drawing.Point(134, 22)
        Me.Txt_Plastic_Moment.Name = "Txt_Plastic_Moment"
        Me.Txt_Plastic_Moment.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Plastic_Moment.TabIndex = 208
        Me.Txt_Plastic_Moment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(12, 52)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(112, 13)
        Me.Label97.TabIndex = 209
        Me.Label97.Text = "Plastic axial"
        '
        'Txt_Plastic_Axial
        '
        Me.Txt_Plastic_Axial.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Plastic_Axial.Location = New System.Drawing.Point(134, 48)
        Me.Txt_Plastic_Axial.Name = "Txt_Plastic_Axial"
        Me.Txt_Plastic_Axial.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Plastic_Axial.TabIndex = 210
        Me.Txt_Plastic_Axial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(12, 78)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(112, 13)
        Me.Label98.TabIndex = 211
        Me.Label98.Text = "Flow stress factor"
        '
        'Txt_Stress_Flow
        '
        Me.Txt_Stress_Flow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Stress_Flow.Location = New System.Drawing.Point(134, 74)
        Me.Txt_Stress_Flow.Name = "Txt_Stress_Flow"
        Me.Txt_Stress_Flow.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Stress_Flow.TabIndex = 212
        Me.Txt_Stress_Flow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(12, 104)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(112, 13)
        Me.Label99.TabIndex = 213
        Me.Label99.Text = "Pressure factor"
        '
        'Txt_Pressure_Factor
        '
        Me.Txt_Pressure_Factor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Pressure_Factor.Location = New System.Drawing.Point(134, 100)
        Me.Txt_Pressure_Factor.Name = "Txt_Pressure_Factor"
        Me.Txt_Pressure_Factor.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Pressure_Factor.TabIndex = 214
        Me.Txt_Pressure_Factor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Expansion
        '
        Me.Expansion.Controls.Add(Me.GroupBox17)
        Me.Expansion.Controls.Add(Me.GroupBox18)
        Me.Expansion.Location = New System.Drawing.Point(4, 22)
        Me.Expansion.Name = "Expansion"
        Me.Expansion.Padding = New System.Windows.Forms.Padding(3)
        Me.Expansion.Size = New System.Drawing.Size(1056, 638)
        Me.Expansion.TabIndex = 3
        Me.Expansion.Text = "Expansion"
        Me.Expansion.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label100)
        Me.GroupBox17.Controls.Add(Me.Txt_Out_Temp)
        Me.GroupBox17.Controls.Add(Me.Label101)
        Me.GroupBox17.Controls.Add(Me.Txt_Install_Temp)
        Me.GroupBox17.Controls.Add(Me.Label102)
        Me.GroupBox17.Controls.Add(Me.Txt_friction_factor)
        Me.GroupBox17.Controls.Add(Me.Label103)
        Me.GroupBox17.Controls.Add(Me.Txt_Over_All)
        Me.GroupBox17.Controls.Add(Me.Label104)
        Me.GroupBox17.Controls.Add(Me.Cbx_Temp_Graph)
        Me.GroupBox17.Controls.Add(Me.Label105)
        Me.GroupBox17.Controls.Add(Me.Txt_Lambda)
        Me.GroupBox17.Controls.Add(Me.Label106)
        Me.GroupBox17.Controls.Add(Me.TextBox18)
        Me.GroupBox17.Controls.Add(Me.Label107)
        Me.GroupBox17.Controls.Add(Me.TextBox19)
        Me.GroupBox17.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(306, 238)
        Me.GroupBox17.TabIndex = 215
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Temperatures"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(12, 26)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(172, 13)
        Me.Label100.TabIndex = 216
        Me.Label100.Text = "Outlet temperature (C)"
        '
        'Txt_Out_Temp
        '
        Me.Txt_Out_Temp.Location = New System.Drawing.Point(194, 22)
        Me.Txt_Out_Temp.Name = "Txt_Out_Temp"
        Me.Txt_Out_Temp.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Out_Temp.TabIndex = 217
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(12, 52)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(172, 13)
        Me.Label101.TabIndex = 218
        Me.Label101.Text = "Installation temperature (C)"
        '
        'Txt_Install_Temp
        '
        Me.Txt_Install_Temp.Location = New System.Drawing.Point(194, 48)
        Me.Txt_Install_Temp.Name = "Txt_Install_Temp"
        Me.Txt_Install_Temp.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Install_Temp.TabIndex = 219
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(12, 78)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(172, 13)
        Me.Label102.TabIndex = 220
        Me.Label102.Text = "Friction factor"
        '
        'Txt_friction_factor
        '
        Me.Txt_friction_factor.Location = New System.Drawing.Point(194, 74)
        Me.Txt_friction_factor.Name = "Txt_friction_factor"
        Me.Txt_friction_factor.Size = New System.Drawing.Size(100, 20)
        Me.Txt_friction_factor.TabIndex = 221
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(12, 104)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(172, 13)
        Me.Label103.TabIndex = 222
        Me.Label103.Text = "Overall length"
        '
        'Txt_Over_All
        '
        Me.Txt_Over_All.Location = New System.Drawing.Point(194, 100)
        Me.Txt_Over_All.Name = "Txt_Over_All"
        Me.Txt_Over_All.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Over_All.TabIndex = 223
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(12, 130)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(172, 13)
        Me.Label104.TabIndex = 224
        Me.Label104.Text = "Temperature profile"
        '
        'Cbx_Temp_Graph
        '
        Me.Cbx_Temp_Graph.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Temp_Graph.FormattingEnabled = True
        Me.Cbx_Temp_Graph.Items.AddRange(New Object() {"EXPONENTIAL", "LINEAR", "UNIFORM"})
        Me.Cbx_Temp_Graph.Location = New System.Drawing.Point(194, 126)
        Me.Cbx_Temp_Graph.Name = "Cbx_Temp_Graph"
        Me.Cbx_Temp_Graph.Size = New System.Drawing.Size(100, 21)
        Me.Cbx_Temp_Graph.TabIndex = 225
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(12, 156)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(172, 13)
        Me.Label105.TabIndex = 226
        Me.Label105.Text = "Lambda"
        '
        'Txt_Lambda
        '
        Me.Txt_Lambda.Location = New System.Drawing.Point(194, 152)
        Me.Txt_Lambda.Name = "Txt_Lambda"
        Me.Txt_Lambda.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Lambda.TabIndex = 227
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(12, 182)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(172, 13)
        Me.Label106.TabIndex = 228
        Me.Label106.Text = "Temperature gradient (C/km)"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(194, 178)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 229
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(12, 208)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(172, 13)
        Me.Label107.TabIndex = 230
        Me.Label107.Text = "Temperature at start (C)"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(194, 204)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 231
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label108)
        Me.GroupBox18.Controls.Add(Me.Txt_Pipe_Case)
        Me.GroupBox18.Controls.Add(Me.Label109)
        Me.GroupBox18.Controls.Add(Me.Txt_Inlet_Expansion)
        Me.GroupBox18.Controls.Add(Me.Label110)
        Me.GroupBox18.Controls.Add(Me.Txt_Outlet_Expansion)
        Me.GroupBox18.Controls.Add(Me.Label111)
        Me.GroupBox18.Controls.Add(Me.Txt_Inlet_Load_Disp_Control)
        Me.GroupBox18.Controls.Add(Me.Label112)
        Me.GroupBox18.Controls.Add(Me.Picture_Inlet)
        Me.GroupBox18.Controls.Add(Me.Label113)
        Me.GroupBox18.Controls.Add(Me.Txt_Outlet_Load_Disp_Control)
        Me.GroupBox18.Controls.Add(Me.Label114)
        Me.GroupBox18.Controls.Add(Me.PictureOutlet)
        Me.GroupBox18.Controls.Add(Me.Label115)
        Me.GroupBox18.Controls.Add(Me.Txt_Inlet_Design_Strain)
        Me.GroupBox18.Controls.Add(Me.Label116)
        Me.GroupBox18.Controls.Add(Me.Txt_Outet_Design_Strain)
        Me.GroupBox18.Controls.Add(Me.Label117)
        Me.GroupBox18.Controls.Add(Me.Txt_Inlet_Rule_Strain)
        Me.GroupBox18.Controls.Add(Me.Label118)
        Me.GroupBox18.Controls.Add(Me.Txt_Outet_Rule_Strain)
        Me.GroupBox18.Controls.Add(Me.Label119)
        Me.GroupBox18.Controls.Add(Me.Txt_Safety_Factor)
        Me.GroupBox18.Location = New System.Drawing.Point(8, 254)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(330, 346)
        Me.GroupBox18.TabIndex = 232
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "End expansion"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(12, 26)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(196, 13)
        Me.Label108.TabIndex = 233
        Me.Label108.Text = "Pipe case"
        '
        'Txt_Pipe_Case
        '
        Me.Txt_Pipe_Case.Location = New System.Drawing.Point(218, 22)
        Me.Txt_Pipe_Case.Name = "Txt_Pipe_Case"
        Me.Txt_Pipe_Case.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Pipe_Case.TabIndex = 234
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(12, 52)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(196, 13)
        Me.Label109.TabIndex = 235
        Me.Label109.Text = "Inlet expansion"
        '
        'Txt_Inlet_Expansion
        '
        Me.Txt_Inlet_Expansion.Location = New System.Drawing.Point(218, 48)
        Me.Txt_Inlet_Expansion.Name = "Txt_Inlet_Expansion"
        Me.Txt_Inlet_Expansion.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Inlet_Expansion.TabIndex = 236
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(12, 78)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(196, 13)
        Me.Label110.TabIndex = 237
        Me.Label110.Text = "Outlet expansion"
        '
        'Txt_Outlet_Expansion
        '
        Me.Txt_Outlet_Expansion.Location = New System.Drawing.Point(218, 74)
        Me.Txt_Outlet_Expansion.Name = "Txt_Outlet_Expansion"
        Me.Txt_Outlet_Expansion.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Outlet_Expansion.TabIndex = 238
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(12, 104)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(196, 13)
        Me.Label111.TabIndex = 239
        Me.Label111.Text = "Inlet load/displacement control"
        '
        'Txt_Inlet_Load_Disp_Control
        '
        Me.Txt_Inlet_Load_Disp_Control.Location = New System.Drawing.Point(218, 100)
        Me.Txt_Inlet_Load_Disp_Control.Name = "Txt_Inlet_Load_Disp_Control"
        Me.Txt_Inlet_Load_Disp_Control.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Inlet_Load_Disp_Control.TabIndex = 240
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(12, 130)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(196, 13)
        Me.Label112.TabIndex = 241
        Me.Label112.Text = "Inlet check"
        '
        'Picture_Inlet
        '
        Me.Picture_Inlet.Location = New System.Drawing.Point(218, 126)
        Me.Picture_Inlet.Name = "Picture_Inlet"
        Me.Picture_Inlet.Size = New System.Drawing.Size(24, 24)
        Me.Picture_Inlet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture_Inlet.TabIndex = 242
        Me.Picture_Inlet.TabStop = False
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(12, 158)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(196, 13)
        Me.Label113.TabIndex = 243
        Me.Label113.Text = "Outlet load/displacement control"
        '
        'Txt_Outlet_Load_Disp_Control
        '
        Me.Txt_Outlet_Load_Disp_Control.Location = New System.Drawing.Point(218, 154)
        Me.Txt_Outlet_Load_Disp_Control.Name = "Txt_Outlet_Load_Disp_Control"
        Me.Txt_Outlet_Load_Disp_Control.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Outlet_Load_Disp_Control.TabIndex = 244
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(12, 184)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(196, 13)
        Me.Label114.TabIndex = 245
        Me.Label114.Text = "Outlet check"
        '
        'PictureOutlet
        '
        Me.PictureOutlet.Location = New System.Drawing.Point(218, 180)
        Me.PictureOutlet.Name = "PictureOutlet"
        Me.PictureOutlet.Size = New System.Drawing.Size(24, 24)
        Me.PictureOutlet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureOutlet.TabIndex = 246
        Me.PictureOutlet.TabStop = False
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(12, 212)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(196, 13)
        Me.Label115.TabIndex = 247
        Me.Label115.Text = "Inlet design strain"
        '
        'Txt_Inlet_Design_Strain
        '
        Me.Txt_Inlet_Design_Strain.Location = New System.Drawing.Point(218, 208)
        Me.Txt_Inlet_Design_Strain.Name = "Txt_Inlet_Design_Strain"
        Me.Txt_Inlet_Design_Strain.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Inlet_Design_Strain.TabIndex = 248
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(12, 238)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(196, 13)
        Me.Label116.TabIndex = 249
        Me.Label116.Text = "Outlet design strain"
        '
        'Txt_Outet_Design_Strain
        '
        Me.Txt_Outet_Design_Strain.Location = New System.Drawing.Point(218, 234)
        Me.Txt_Outet_Design_Strain.Name = "Txt_Outet_Design_Strain"
        Me.Txt_Outet_Design_Strain.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Outet_Design_Strain.TabIndex = 250
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(12, 264)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(196, 13)
        Me.Label117.TabIndex = 251
        Me.Label117.Text = "Inlet rule strain"
        '
        'Txt_Inlet_Rule_Strain
        '
        Me.Txt_Inlet_Rule_Strain.Location = New System.Drawing.Point(218, 260)
        Me.Txt_Inlet_Rule_Strain.Name = "Txt_Inlet_Rule_Strain"
        Me.Txt_Inlet_Rule_Strain.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Inlet_Rule_Strain.TabIndex = 252
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(12, 290)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(196, 13)
        Me.Label118.TabIndex = 253
        Me.Label118.Text = "Outlet rule strain"
        '
        'Txt_Outet_Rule_Strain
        '
        Me.Txt_Outet_Rule_Strain.Location = New System.Drawing.Point(218, 286)
        Me.Txt_Outet_Rule_Strain.Name = "Txt_Outet_Rule_Strain"
        Me.Txt_Outet_Rule_Strain.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Outet_Rule_Strain.TabIndex = 254
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(12, 316)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(196, 13)
        Me.Label119.TabIndex = 255
        Me.Label119.Text = "Safety factor"
        '
        'Txt_Safety_Factor
        '
        Me.Txt_Safety_Factor.Location = New System.Drawing.Point(218, 312)
        Me.Txt_Safety_Factor.Name = "Txt_Safety_Factor"
        Me.Txt_Safety_Factor.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Safety_Factor.TabIndex = 256
        '
        'Spanning
        '
        Me.Spanning.Controls.Add(Me.GroupBox19)
        Me.Spanning.Controls.Add(Me.GroupBox20)
        Me.Spanning.Controls.Add(Me.GroupBox21)
        Me.Spanning.Controls.Add(Me.ListView2)
        Me.Spanning.Location = New System.Drawing.Point(4, 22)
        Me.Spanning.Name = "Spanning"
        Me.Spanning.Padding = New System.Windows.Forms.Padding(3)
        Me.Spanning.Size = New System.Drawing.Size(1056, 638)
        Me.Spanning.TabIndex = 4
        Me.Spanning.Text = "Spanning"
        Me.Spanning.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label120)
        Me.GroupBox19.Controls.Add(Me.Txt_Span_Length)
        Me.GroupBox19.Controls.Add(Me.Label121)
        Me.GroupBox19.Controls.Add(Me.Cbx_Soil_Stiff)
        Me.GroupBox19.Controls.Add(Me.Label122)
        Me.GroupBox19.Controls.Add(Me.Txt_Soil_Stiff)
        Me.GroupBox19.Controls.Add(Me.Label123)
        Me.GroupBox19.Controls.Add(Me.ComboBox9)
        Me.GroupBox19.Controls.Add(Me.Label124)
        Me.GroupBox19.Controls.Add(Me.Txt_Axial_Tension)
        Me.GroupBox19.Controls.Add(Me.Label125)
        Me.GroupBox19.Controls.Add(Me.Txt_Boundary)
        Me.GroupBox19.Controls.Add(Me.Label126)
        Me.GroupBox19.Controls.Add(Me.Txt_Current_Velocity)
        Me.GroupBox19.Controls.Add(Me.Label127)
        Me.GroupBox19.Controls.Add(Me.Txt_Viscosity)
        Me.GroupBox19.Controls.Add(Me.Label128)
        Me.GroupBox19.Controls.Add(Me.Txt_End_Condition)
        Me.GroupBox19.Controls.Add(Me.Label129)
        Me.GroupBox19.Controls.Add(Me.Txt_Damping_Log)
        Me.GroupBox19.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(270, 290)
        Me.GroupBox19.TabIndex = 257
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Span"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(12, 26)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(136, 13)
        Me.Label120.TabIndex = 258
        Me.Label120.Text = "Span length (m)"
        '
        'Txt_Span_Length
        '
        Me.Txt_Span_Length.Location = New System.Drawing.Point(158, 22)
        Me.Txt_Span_Length.Name = "Txt_Span_Length"
        Me.Txt_Span_Length.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Span_Length.TabIndex = 259
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(12, 52)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(136, 13)
        Me.Label121.TabIndex = 260
        Me.Label121.Text = "Soil stiffness"
        '
        'Cbx_Soil_Stiff
        '
        Me.Cbx_Soil_Stiff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbx_Soil_Stiff.FormattingEnabled = True
        Me.Cbx_Soil_Stiff.Items.AddRange(New Object() {"Clay Very soft", "Clay Soft", "Clay Firm", "Clay Stiff", "Clay Very stiff", "Clay Hard", "Sand Loose", "Sand Medium", "Sand Dense"})
        Me.Cbx_Soil_Stiff.Location = New System.Drawing.Point(158, 48)
        Me.Cbx_Soil_Stiff.Name = "Cbx_Soil_Stiff"
        Me.Cbx_Soil_Stiff.Size = New System.Drawing.Size(100, 21)
        Me.Cbx_Soil_Stiff.TabIndex = 261
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(12, 78)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(136, 13)
        Me.Label122.TabIndex = 262
        Me.Label122.Text = "Soil stiffness value"
        '
        'Txt_Soil_Stiff
        '
        Me.Txt_Soil_Stiff.Location = New System.Drawing.Point(158, 74)
        Me.Txt_Soil_Stiff.Name = "Txt_Soil_Stiff"
        Me.Txt_Soil_Stiff.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Soil_Stiff.TabIndex = 263
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(12, 104)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(136, 13)
        Me.Label123.TabIndex = 264
        Me.Label123.Text = "Axial restraint"
        '
        'ComboBox9
        '
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Restrained", "Unrestrained"})
        Me.ComboBox9.Location = New System.Drawing.Point(158, 100)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox9.TabIndex = 265
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(12, 130)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(136, 13)
        Me.Label124.TabIndex = 266
        Me.Label124.Text = "Axial tension"
        '
        'Txt_Axial_Tension
        '
        Me.Txt_Axial_Tension.Location = New System.Drawing.Point(158, 126)
        Me.Txt_Axial_Tension.Name = "Txt_Axial_Tension"
        Me.Txt_Axial_Tension.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Axial_Tension.TabIndex = 267
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(12, 156)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(136, 13)
        Me.Label125.TabIndex = 268
        Me.Label125.Text = "Boundary"
        '
        'Txt_Boundary
        '
        Me.Txt_Boundary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Txt_Boundary.FormattingEnabled = True
        Me.Txt_Boundary.Items.AddRange(New Object() {"Pinned", "Fixed"})
        Me.Txt_Boundary.Location = New System.Drawing.Point(158, 152)
        Me.Txt_Boundary.Name = "Txt_Boundary"
        Me.Txt_Boundary.Size = New System.Drawing.Size(100, 21)
        Me.Txt_Boundary.TabIndex = 269
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(12, 182)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(136, 13)
        Me.Label126.TabIndex = 270
        Me.Label126.Text = "Current velocity (m/s)"
        '
        'Txt_Current_Velocity
        '
        Me.Txt_Current_Velocity.Location = New System.Drawing.Point(158, 178)
        Me.Txt_Current_Velocity.Name = "Txt_Current_Velocity"
        Me.Txt_Current_Velocity.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Current_Velocity.TabIndex = 271
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(12, 208)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(136, 13)
        Me.Label127.TabIndex = 272
        Me.Label127.Text = "Viscosity (m2/s)"
        '
        'Txt_Viscosity
        '
        Me.Txt_Viscosity.Location = New System.Drawing.Point(158, 204)
        Me.Txt_Viscosity.Name = "Txt_Viscosity"
        Me.Txt_Viscosity.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Viscosity.TabIndex = 273
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(12, 234)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(136, 13)
        Me.Label128.TabIndex = 274
        Me.Label128.Text = "End condition"
        '
        'Txt_End_Condition
        '
        Me.Txt_End_Condition.Location = New System.Drawing.Point(158, 230)
        Me.Txt_End_Condition.Name = "Txt_End_Condition"
        Me.Txt_End_Condition.Size = New System.Drawing.Size(100, 20)
        Me.Txt_End_Condition.TabIndex = 275
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(12, 260)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(136, 13)
        Me.Label129.TabIndex = 276
        Me.Label129.Text = "Logarithmic damping"
        '
        'Txt_Damping_Log
        '
        Me.Txt_Damping_Log.Location = New System.Drawing.Point(158, 256)
        Me.Txt_Damping_Log.Name = "Txt_Damping_Log"
        Me.Txt_Damping_Log.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Damping_Log.TabIndex = 277
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label130)
        Me.GroupBox20.Controls.Add(Me.Label352)
        Me.GroupBox20.Controls.Add(Me.Label131)
        Me.GroupBox20.Controls.Add(Me.Txt_Deflection)
        Me.GroupBox20.Controls.Add(Me.Label132)
        Me.GroupBox20.Controls.Add(Me.Txt_Bend_Moment)
        Me.GroupBox20.Controls.Add(Me.Label133)
        Me.GroupBox20.Controls.Add(Me.Txt_Stress_Amp)
        Me.GroupBox20.Controls.Add(Me.Label134)
        Me.GroupBox20.Controls.Add(Me.Txt_N_Freq)
        Me.GroupBox20.Controls.Add(Me.Label135)
        Me.GroupBox20.Controls.Add(Me.Txt_Strouhal)
        Me.GroupBox20.Controls.Add(Me.Label136)
        Me.GroupBox20.Controls.Add(Me.Txt_Vortex)
        Me.GroupBox20.Controls.Add(Me.Label137)
        Me.GroupBox20.Controls.Add(Me.Txt_Reynold_Numbers)
        Me.GroupBox20.Location = New System.Drawing.Point(8, 306)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(258, 238)
        Me.GroupBox20.TabIndex = 278
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Span results"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(12, 26)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(124, 13)
        Me.Label130.TabIndex = 279
        Me.Label130.Text = "Effective length (m)"
        '
        'Label352
        '
        Me.Label352.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label352.Location = New System.Drawing.Point(146, 22)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(100, 20)
        Me.Label352.TabIndex = 280
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(12, 52)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(124, 13)
        Me.Label131.TabIndex = 281
        Me.Label131.Text = "Deflection"
        '
        'Txt_Deflection
        '
        Me.Txt_Deflection.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Deflection.Location = New System.Drawing.Point(146, 48)
        Me.Txt_Deflection.Name = "Txt_Deflection"
        Me.Txt_Deflection.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Deflection.TabIndex = 282
        Me.Txt_Deflection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(12, 78)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(124, 13)
        Me.Label132.TabIndex = 283
        Me.Label132.Text = "Bending moment"
        '
        'Txt_Bend_Moment
        '
        Me.Txt_Bend_Moment.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Bend_Moment.Location = New System.Drawing.Point(146, 74)
        Me.Txt_Bend_Moment.Name = "Txt_Bend_Moment"
        Me.Txt_Bend_Moment.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Bend_Moment.TabIndex = 284
        Me.Txt_Bend_Moment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(12, 104)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(124, 13)
        Me.Label133.TabIndex = 285
        Me.Label133.Text = "Stress amplitude"
        '
        'Txt_Stress_Amp
        '
        Me.Txt_Stress_Amp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Stress_Amp.Location = New System.Drawing.Point(146, 100)
        Me.Txt_Stress_Amp.Name = "Txt_Stress_Amp"
        Me.Txt_Stress_Amp.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Stress_Amp.TabIndex = 286
        Me.Txt_Stress_Amp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(12, 130)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(124, 13)
        Me.Label134.TabIndex = 287
        Me.Label134.Text = "Natural frequency"
        '
        'Txt_N_Freq
        '
        Me.Txt_N_Freq.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_N_Freq.Location = New System.Drawing.Point(146, 126)
        Me.Txt_N_Freq.Name = "Txt_N_Freq"
        Me.Txt_N_Freq.Size = New System.Drawing.Size(100, 20)
        Me.Txt_N_Freq.TabIndex = 288
        Me.Txt_N_Freq.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(12, 156)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(124, 13)
        Me.Label135.TabIndex = 289
        Me.Label135.Text = "Strouhal"
        '
        'Txt_Strouhal
        '
        Me.Txt_Strouhal.Location = New System.Drawing.Point(146, 152)
        Me.Txt_Strouhal.Name = "Txt_Strouhal"
        Me.Txt_Strouhal.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Strouhal.TabIndex = 290
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(12, 182)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(124, 13)
        Me.Label136.TabIndex = 291
        Me.Label136.Text = "Vortex"
        '
        'Txt_Vortex
        '
        Me.Txt_Vortex.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Vortex.Location = New System.Drawing.Point(146, 178)
        Me.Txt_Vortex.Name = "Txt_Vortex"
        Me.Txt_Vortex.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Vortex.TabIndex = 292
        Me.Txt_Vortex.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(12, 208)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(124, 13)
        Me.Label137.TabIndex = 293
        Me.Label137.Text = "Reynolds number"
        '
        'Txt_Reynold_Numbers
        '
        Me.Txt_Reynold_Numbers.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Reynold_Numbers.Location = New System.Drawing.Point(146, 204)
        Me.Txt_Reynold_Numbers.Name = "Txt_Reynold_Numbers"
        Me.Txt_Reynold_Numbers.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Reynold_Numbers.TabIndex = 294
        Me.Txt_Reynold_Numbers.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label138)
        Me.GroupBox21.Controls.Add(Me.Txt_Reduced_Cross)
        Me.GroupBox21.Controls.Add(Me.Label139)
        Me.GroupBox21.Controls.Add(Me.Txt_Effective_Mass)
        Me.GroupBox21.Controls.Add(Me.Label140)
        Me.GroupBox21.Controls.Add(Me.Txt_Critical_Cross_Span)
        Me.GroupBox21.Controls.Add(Me.Label141)
        Me.GroupBox21.Controls.Add(Me.Txt_Stability_Parameter)
        Me.GroupBox21.Controls.Add(Me.Label142)
        Me.GroupBox21.Controls.Add(Me.Txt_Reduced_In_Line)
        Me.GroupBox21.Controls.Add(Me.Label143)
        Me.GroupBox21.Controls.Add(Me.Txt_Critical_In_Line_Cross_Span)
        Me.GroupBox21.Location = New System.Drawing.Point(288, 8)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(282, 186)
        Me.GroupBox21.TabIndex = 295
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Vortex induced vibration"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(12, 26)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(148, 13)
        Me.Label138.TabIndex = 296
        Me.Label138.Text = "Reduced cross-flow"
        '
        'Txt_Reduced_Cross
        '
        Me.Txt_Reduced_Cross.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Reduced_Cross.Location = New System.Drawing.Point(170, 22)
        Me.Txt_Reduced_Cross.Name = "Txt_Reduced_Cross"
        Me.Txt_Reduced_Cross.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Reduced_Cross.TabIndex = 297
        Me.Txt_Reduced_Cross.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(12, 52)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(148, 13)
        Me.Label139.TabIndex = 298
        Me.Label139.Text = "Effective mass"
        '
        'Txt_Effective_Mass
        '
        Me.Txt_Effective_Mass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Effective_Mass.Location = New System.Drawing.Point(170, 48)
        Me.Txt_Effective_Mass.Name = "Txt_Effective_Mass"
        Me.Txt_Effective_Mass.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Effective_Mass.TabIndex = 299
        Me.Txt_Effective_Mass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(12, 78)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(148, 13)
        Me.Label140.TabIndex = 300
        Me.Label140.Text = "Critical cross-flow span"
        '
        'Txt_Critical_Cross_Span
        '
        Me.Txt_Critical_Cross_Span.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Critical_Cross_Span.Location = New System.Drawing.Point(170, 74)
        Me.Txt_Critical_Cross_Span.Name = "Txt_Critical_Cross_Span"
        Me.Txt_Critical_Cross_Span.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Critical_Cross_Span.TabIndex = 301
        Me.Txt_Critical_Cross_Span.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(12, 104)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(148, 13)
        Me.Label141.TabIndex = 302
        Me.Label141.Text = "Stability parameter"
        '
        'Txt_Stability_Parameter
        '
        Me.Txt_Stability_Parameter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Stability_Parameter.Location = New System.Drawing.Point(170, 100)
        Me.Txt_Stability_Parameter.Name = "Txt_Stability_Parameter"
        Me.Txt_Stability_Parameter.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Stability_Parameter.TabIndex = 303
        Me.Txt_Stability_Parameter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(12, 130)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(148, 13)
        Me.Label142.TabIndex = 304
        Me.Label142.Text = "Reduced in-line"
        '
        'Txt_Reduced_In_Line
        '
        Me.Txt_Reduced_In_Line.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Reduced_In_Line.Location = New System.Drawing.Point(170, 126)
        Me.Txt_Reduced_In_Line.Name = "Txt_Reduced_In_Line"
        Me.Txt_Reduced_In_Line.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Reduced_In_Line.TabIndex = 305
        Me.Txt_Reduced_In_Line.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(12, 156)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(148, 13)
        Me.Label143.TabIndex = 306
        Me.Label143.Text = "Critical in-line span"
        '
        'Txt_Critical_In_Line_Cross_Span
        '
        Me.Txt_Critical_In_Line_Cross_Span.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Critical_In_Line_Cross_Span.Location = New System.Drawing.Point(170, 152)
        Me.Txt_Critical_In_Line_Cross_Span.Name = "Txt_Critical_In_Line_Cross_Span"
        Me.Txt_Critical_In_Line_Cross_Span.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Critical_In_Line_Cross_Span.TabIndex = 307
        Me.Txt_Critical_In_Line_Cross_Span.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.Location = New System.Drawing.Point(288, 202)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(760, 300)
        Me.ListView2.TabIndex = 367
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'Pipe_Installation
        '
        Me.Pipe_Installation.Controls.Add(Me.GroupBox22)
        Me.Pipe_Installation.Controls.Add(Me.GroupBox23)
        Me.Pipe_Installation.Controls.Add(Me.Btn_Installation)
        Me.Pipe_Installation.Controls.Add(Me.Pipe_List_Coordinates)
        Me.Pipe_Installation.Location = New System.Drawing.Point(4, 22)
        Me.Pipe_Installation.Name = "Pipe_Installation"
        Me.Pipe_Installation.Padding = New System.Windows.Forms.Padding(3)
        Me.Pipe_Installation.Size = New System.Drawing.Size(1056, 638)
        Me.Pipe_Installation.TabIndex = 5
        Me.Pipe_Installation.Text = "Installation"
        Me.Pipe_Installation.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label144)
        Me.GroupBox22.Controls.Add(Me.txtSpanReleased)
        Me.GroupBox22.Controls.Add(Me.Label145)
        Me.GroupBox22.Controls.Add(Me.txtAngle)
        Me.GroupBox22.Controls.Add(Me.Label146)
        Me.GroupBox22.Controls.Add(Me.txtHorizontalForce)
        Me.GroupBox22.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(258, 108)
        Me.GroupBox22.TabIndex = 308
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "J-lay"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(12, 26)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(124, 13)
        Me.Label144.TabIndex = 309
        Me.Label144.Text = "Span released (m)"
        '
        'txtSpanReleased
        '
        Me.txtSpanReleased.Location = New System.Drawing.Point(146, 22)
        Me.txtSpanReleased.Name = "txtSpanReleased"
        Me.txtSpanReleased.Size = New System.Drawing.Size(100, 20)
        Me.txtSpanReleased.TabIndex = 310
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(12, 52)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(124, 13)
        Me.Label145.TabIndex = 311
        Me.Label145.Text = "Lay angle (degrees)"
        '
        'txtAngle
        '
        Me.txtAngle.Location = New System.Drawing.Point(146, 48)
        Me.txtAngle.Name = "txtAngle"
        Me.txtAngle.Size = New System.Drawing.Size(100, 20)
        Me.txtAngle.TabIndex = 312
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(12, 78)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(124, 13)
        Me.Label146.TabIndex = 313
        Me.Label146.Text = "Horizontal force (N)"
        '
        'txtHorizontalForce
        '
        Me.txtHorizontalForce.Location = New System.Drawing.Point(146, 74)
        Me.txtHorizontalForce.Name = "txtHorizontalForce"
        Me.txtHorizontalForce.Size = New System.Drawing.Size(100, 20)
        Me.txtHorizontalForce.TabIndex = 314
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label147)
        Me.GroupBox23.Controls.Add(Me.txtTDP)
        Me.GroupBox23.Controls.Add(Me.Label148)
        Me.GroupBox23.Controls.Add(Me.txtSpanL)
        Me.GroupBox23.Controls.Add(Me.Label149)
        Me.GroupBox23.Controls.Add(Me.Txt_Max_Bending)
        Me.GroupBox23.Controls.Add(Me.Label150)
        Me.GroupBox23.Controls.Add(Me.Txt_Tension)
        Me.GroupBox23.Location = New System.Drawing.Point(8, 124)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(258, 134)
        Me.GroupBox23.TabIndex = 315
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Results"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(12, 26)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(124, 13)
        Me.Label147.TabIndex = 316
        Me.Label147.Text = "Touch down point (m)"
        '
        'txtTDP
        '
        Me.txtTDP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtTDP.Location = New System.Drawing.Point(146, 22)
        Me.txtTDP.Name = "txtTDP"
        Me.txtTDP.Size = New System.Drawing.Size(100, 20)
        Me.txtTDP.TabIndex = 317
        Me.txtTDP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(12, 52)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(124, 13)
        Me.Label148.TabIndex = 318
        Me.Label148.Text = "Span length (m)"
        '
        'txtSpanL
        '
        Me.txtSpanL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSpanL.Location = New System.Drawing.Point(146, 48)
        Me.txtSpanL.Name = "txtSpanL"
        Me.txtSpanL.Size = New System.Drawing.Size(100, 20)
        Me.txtSpanL.TabIndex = 319
        Me.txtSpanL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(12, 78)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(124, 13)
        Me.Label149.TabIndex = 320
        Me.Label149.Text = "Max bending"
        '
        'Txt_Max_Bending
        '
        Me.Txt_Max_Bending.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Max_Bending.Location = New System.Drawing.Point(146, 74)
        Me.Txt_Max_Bending.Name = "Txt_Max_Bending"
        Me.Txt_Max_Bending.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Max_Bending.TabIndex = 321
        Me.Txt_Max_Bending.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(12, 104)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(124, 13)
        Me.Label150.TabIndex = 322
        Me.Label150.Text = "Tension"
        '
        'Txt_Tension
        '
        Me.Txt_Tension.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_Tension.Location = New System.Drawing.Point(146, 100)
        Me.Txt_Tension.Name = "Txt_Tension"
        Me.Txt_Tension.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Tension.TabIndex = 323
        Me.Txt_Tension.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_Installation
        '
        Me.Btn_Installation.Location = New System.Drawing.Point(8, 268)
        Me.Btn_Installation.Name = "Btn_Installation"
        Me.Btn_Installation.Size = New System.Drawing.Size(120, 28)
        Me.Btn_Installation.TabIndex = 368
        Me.Btn_Installation.Text = "Installation"
        Me.Btn_Installation.UseVisualStyleBackColor = True
        '
        'Pipe_List_Coordinates
        '
        Me.Pipe_List_Coordinates.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.Pipe_List_Coordinates.FullRowSelect = True
        Me.Pipe_List_Coordinates.GridLines = True
        Me.Pipe_List_Coordinates.Location = New System.Drawing.Point(276, 8)
        Me.Pipe_List_Coordinates.Name = "Pipe_List_Coordinates"
        Me.Pipe_List_Coordinates.Size = New System.Drawing.Size(772, 600)
        Me.Pipe_List_Coordinates.TabIndex = 369
        Me.Pipe_List_Coordinates.UseCompatibleStateImageBehavior = False
        Me.Pipe_List_Coordinates.View = System.Windows.Forms.View.Details
        '
        'Plot_Installation
        '
        Me.Plot_Installation.Controls.Add(Me.GroupBox24)
        Me.Plot_Installation.Controls.Add(Me.CheckBox1)
        Me.Plot_Installation.Controls.Add(Me.Chart2)
        Me.Plot_Installation.Location = New System.Drawing.Point(4, 22)
        Me.Plot_Installation.Name = "Plot_Installation"
        Me.Plot_Installation.Padding = New System.Windows.Forms.Padding(3)
        Me.Plot_Installation.Size = New System.Drawing.Size(1056, 638)
        Me.Plot_Installation.TabIndex = 6
        Me.Plot_Installation.Text = "Installation plot"
        Me.Plot_Installation.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label151)
        Me.GroupBox24.Controls.Add(Me.Txt_Min_X_Coordinate)
        Me.GroupBox24.Controls.Add(Me.Label152)
        Me.GroupBox24.Controls.Add(Me.Txt_Max_X_Coordinate)
        Me.GroupBox24.Controls.Add(Me.Label153)
        Me.GroupBox24.Controls.Add(Me.Txt_Min_Y_Coordinate)
        Me.GroupBox24.Controls.Add(Me.Label154)
        Me.GroupBox24.Controls.Add(Me.Txt_Max_Y_Coordinate)
        Me.GroupBox24.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(234, 134)
        Me.GroupBox24.TabIndex = 324
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Plot limits"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(12, 26)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(100, 13)
        Me.Label151.TabIndex = 325
        Me.Label151.Text = "Min X coordinate"
        '
        'Txt_Min_X_Coordinate
        '
        Me.Txt_Min_X_Coordinate.Location = New System.Drawing.Point(122, 22)
        Me.Txt_Min_X_Coordinate.Name = "Txt_Min_X_Coordinate"
        Me.Txt_Min_X_Coordinate.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Min_X_Coordinate.TabIndex = 326
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(12, 52)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(100, 13)
        Me.Label152.TabIndex = 327
        Me.Label152.Text = "Max X coordinate"
        '
        'Txt_Max_X_Coordinate
        '
        Me.Txt_Max_X_Coordinate.Location = New System.Drawing.Point(122, 48)
        Me.Txt_Max_X_Coordinate.Name = "Txt_Max_X_Coordinate"
        Me.Txt_Max_X_Coordinate.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Max_X_Coordinate.TabIndex = 328
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(12, 78)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(100, 13)
        Me.Label153.TabIndex = 329
        Me.Label153.Text = "Min Y coordinate"
        '
        'Txt_Min_Y_Coordinate
        '
        Me.Txt_Min_Y_Coordinate.Location = New System.Drawing.Point(122, 74)
        Me.Txt_Min_Y_Coordinate.Name = "Txt_Min_Y_Coordinate"
        Me.Txt_Min_Y_Coordinate.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Min_Y_Coordinate.TabIndex = 330
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(12, 104)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(100, 13)
        Me.Label154.TabIndex = 331
        Me.Label154.Text = "Max Y coordinate"
        '
        'Txt_Max_Y_Coordinate
        '
        Me.Txt_Max_Y_Coordinate.Location = New System.Drawing.Point(122, 100)
        Me.Txt_Max_Y_Coordinate.Name = "Txt_Max_Y_Coordinate"
        Me.Txt_Max_Y_Coordinate.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Max_Y_Coordinate.TabIndex = 332
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(8, 150)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(150, 17)
        Me.CheckBox1.TabIndex = 370
        Me.CheckBox1.Text = "Show installation plot"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Chart2
        '
        ChartArea2.Name = "ChartArea2"
        Me.Chart2.ChartAreas.Add(ChartArea2)
        Series2.ChartArea = "ChartArea2"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Name = "Pipeline"
        Me.Chart2.Series.Add(Series2)
        Me.Chart2.Location = New System.Drawing.Point(252, 8)
        Me.Chart2.Name = "Chart2"
        Me.Chart2.Size = New System.Drawing.Size(796, 600)
        Me.Chart2.TabIndex = 399
        Me.Chart2.Text = "Chart2"
        '
        'Pull_Analysis
        '
        Me.Pull_Analysis.Controls.Add(Me.GroupBox25)
        Me.Pull_Analysis.Controls.Add(Me.GroupBox26)
        Me.Pull_Analysis.Controls.Add(Me.Button1)
        Me.Pull_Analysis.Controls.Add(Me.CheckBox_Plot_Seabed)
        Me.Pull_Analysis.Controls.Add(Me.ListView1)
        Me.Pull_Analysis.Controls.Add(Me.Chart1)
        Me.Pull_Analysis.Location = New System.Drawing.Point(4, 22)
        Me.Pull_Analysis.Name = "Pull_Analysis"
        Me.Pull_Analysis.Padding = New System.Windows.Forms.Padding(3)
        Me.Pull_Analysis.Size = New System.Drawing.Size(1056, 638)
        Me.Pull_Analysis.TabIndex = 7
        Me.Pull_Analysis.Text = "Anchor pull"
        Me.Pull_Analysis.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label155)
        Me.GroupBox25.Controls.Add(Me.Txt_Modulus_Conc)
        Me.GroupBox25.Controls.Add(Me.Label156)
        Me.GroupBox25.Controls.Add(Me.Text_Life_Pipe)
        Me.GroupBox25.Controls.Add(Me.Label157)
        Me.GroupBox25.Controls.Add(Me.Text_Working_Length)
        Me.GroupBox25.Controls.Add(Me.Label158)
        Me.GroupBox25.Controls.Add(Me.Text_Anchor)
        Me.GroupBox25.Controls.Add(Me.Label159)
        Me.GroupBox25.Controls.Add(Me.TextBox17)
        Me.GroupBox25.Controls.Add(Me.Label160)
        Me.GroupBox25.Controls.Add(Me.TextBox12)
        Me.GroupBox25.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(270, 186)
        Me.GroupBox25.TabIndex = 333
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Anchor pull-over"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(12, 26)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(136, 13)
        Me.Label155.TabIndex = 334
        Me.Label155.Text = "Modulus concrete (MPa)"
        '
        'Txt_Modulus_Conc
        '
        Me.Txt_Modulus_Conc.Location = New System.Drawing.Point(158, 22)
        Me.Txt_Modulus_Conc.Name = "Txt_Modulus_Conc"
        Me.Txt_Modulus_Conc.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Modulus_Conc.TabIndex = 335
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(12, 52)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(136, 13)
        Me.Label156.TabIndex = 336
        Me.Label156.Text = "Life pipe (years)"
        '
        'Text_Life_Pipe
        '
        Me.Text_Life_Pipe.Location = New System.Drawing.Point(158, 48)
        Me.Text_Life_Pipe.Name = "Text_Life_Pipe"
        Me.Text_Life_Pipe.Size = New System.Drawing.Size(100, 20)
        Me.Text_Life_Pipe.TabIndex = 337
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(12, 78)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(136, 13)
        Me.Label157.TabIndex = 338
        Me.Label157.Text = "Working length (m)"
        '
        'Text_Working_Length
        '
        Me.Text_Working_Length.Location = New System.Drawing.Point(158, 74)
        Me.Text_Working_Length.Name = "Text_Working_Length"
        Me.Text_Working_Length.Size = New System.Drawing.Size(100, 20)
        Me.Text_Working_Length.TabIndex = 339
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(12, 104)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(136, 13)
        Me.Label158.TabIndex = 340
        Me.Label158.Text = "Anchor (t)"
        '
        'Text_Anchor
        '
        Me.Text_Anchor.Location = New System.Drawing.Point(158, 100)
        Me.Text_Anchor.Name = "Text_Anchor"
        Me.Text_Anchor.Size = New System.Drawing.Size(100, 20)
        Me.Text_Anchor.TabIndex = 341
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(12, 130)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(136, 13)
        Me.Label159.TabIndex = 342
        Me.Label159.Text = "Angle (degrees)"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(158, 126)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 343
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(12, 156)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(136, 13)
        Me.Label160.TabIndex = 344
        Me.Label160.Text = "Max deflection (m)"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(158, 152)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 345
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label161)
        Me.GroupBox26.Controls.Add(Me.TextBox13)
        Me.GroupBox26.Controls.Add(Me.Label162)
        Me.GroupBox26.Controls.Add(Me.TextBox14)
        Me.GroupBox26.Controls.Add(Me.Label163)
        Me.GroupBox26.Controls.Add(Me.TextBox16)
        Me.GroupBox26.Controls.Add(Me.Label164)
        Me.GroupBox26.Controls.Add(Me.TextBox15)
        Me.GroupBox26.Location = New System.Drawing.Point(8, 202)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(192, 134)
        Me.GroupBox26.TabIndex = 346
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Plot limits"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(12, 26)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(58, 13)
        Me.Label161.TabIndex = 347
        Me.Label161.Text = "X minimum"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(80, 22)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 348
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(12, 52)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(58, 13)
        Me.Label162.TabIndex = 349
        Me.Label162.Text = "X maximum"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(80, 48)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 350
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(12, 78)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(58, 13)
        Me.Label163.TabIndex = 351
        Me.Label163.Text = "Y minimum"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(80, 74)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 352
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(12, 104)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(58, 13)
        Me.Label164.TabIndex = 353
        Me.Label164.Text = "Y maximum"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(80, 100)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 354
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 344)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 28)
        Me.Button1.TabIndex = 371
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox_Plot_Seabed
        '
        Me.CheckBox_Plot_Seabed.AutoSize = True
        Me.CheckBox_Plot_Seabed.Location = New System.Drawing.Point(8, 380)
        Me.CheckBox_Plot_Seabed.Name = "CheckBox_Plot_Seabed"
        Me.CheckBox_Plot_Seabed.Size = New System.Drawing.Size(150, 17)
        Me.CheckBox_Plot_Seabed.TabIndex = 372
        Me.CheckBox_Plot_Seabed.Text = "Show deflection plot"
        Me.CheckBox_Plot_Seabed.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderNo, Me.ColumnHeaderHTension, Me.ColumnHeaderDeflection, Me.ColumnHeaderAngle})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(8, 410)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(270, 200)
        Me.ListView1.TabIndex = 373
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Name = "Deflection"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Location = New System.Drawing.Point(288, 8)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Size = New System.Drawing.Size(760, 600)
        Me.Chart1.TabIndex = 400
        Me.Chart1.Text = "Chart1"
        '
        'Drawing
        '
        Me.Drawing.Controls.Add(Me.GroupBox27)
        Me.Drawing.Controls.Add(Me.Btn_Drawing)
        Me.Drawing.Controls.Add(Me.GroupBox30)
        Me.Drawing.Controls.Add(Me.GroupBox31)
        Me.Drawing.Controls.Add(Me.Picture_Piping)
        Me.Drawing.Location = New System.Drawing.Point(4, 22)
        Me.Drawing.Name = "Drawing"
        Me.Drawing.Padding = New System.Windows.Forms.Padding(3)
        Me.Drawing.Size = New System.Drawing.Size(1056, 638)
        Me.Drawing.TabIndex = 8
        Me.Drawing.Text = "Drawing"
        Me.Drawing.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label165)
        Me.GroupBox27.Controls.Add(Me.Txt_Section)
        Me.GroupBox27.Controls.Add(Me.Label166)
        Me.GroupBox27.Controls.Add(Me.Txt_Point)
        Me.GroupBox27.Controls.Add(Me.Label167)
        Me.GroupBox27.Controls.Add(Me.Txt_Diam_out)
        Me.GroupBox27.Controls.Add(Me.Label168)
        Me.GroupBox27.Controls.Add(Me.Txt_Diam_in)
        Me.GroupBox27.Controls.Add(Me.Label169)
        Me.GroupBox27.Controls.Add(Me.Txt_Diam_conc)
        Me.GroupBox27.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(264, 160)
        Me.GroupBox27.TabIndex = 355
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Pipe"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(12, 26)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(130, 13)
        Me.Label165.TabIndex = 356
        Me.Label165.Text = "Sections"
        '
        'Txt_Section
        '
        Me.Txt_Section.Location = New System.Drawing.Point(152, 22)
        Me.Txt_Section.Name = "Txt_Section"
        Me.Txt_Section.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Section.TabIndex = 357
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(12, 52)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(130, 13)
        Me.Label166.TabIndex = 358
        Me.Label166.Text = "Points"
        '
        'Txt_Point
        '
        Me.Txt_Point.Location = New System.Drawing.Point(152, 48)
        Me.Txt_Point.Name = "Txt_Point"
        Me.Txt_Point.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Point.TabIndex = 359
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(12, 78)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(130, 13)
        Me.Label167.TabIndex = 360
        Me.Label167.Text = "Outer diameter colour"
        '
        'Txt_Diam_out
        '
        Me.Txt_Diam_out.Location = New System.Drawing.Point(152, 74)
        Me.Txt_Diam_out.BackColor = System.Drawing.Color.SteelBlue
        Me.Txt_Diam_out.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Txt_Diam_out.ReadOnly = True
        Me.Txt_Diam_out.Name = "Txt_Diam_out"
        Me.Txt_Diam_out.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Diam_out.TabIndex = 361
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(12, 104)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(130, 13)
        Me.Label168.TabIndex = 362
        Me.Label168.Text = "Inner diameter colour"
        '
        'Txt_Diam_in
        '
        Me.Txt_Diam_in.Location = New System.Drawing.Point(152, 100)
        Me.Txt_Diam_in.BackColor = System.Drawing.Color.DarkOrange
        Me.Txt_Diam_in.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Txt_Diam_in.ReadOnly = True
        Me.Txt_Diam_in.Name = "Txt_Diam_in"
        Me.Txt_Diam_in.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Diam_in.TabIndex = 363
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(12, 130)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(130, 13)
        Me.Label169.TabIndex = 364
        Me.Label169.Text = "Concrete colour"
        '
        'Txt_Diam_conc
        '
        Me.Txt_Diam_conc.Location = New System.Drawing.Point(152, 126)
        Me.Txt_Diam_conc.BackColor = System.Drawing.Color.DimGray
        Me.Txt_Diam_conc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Txt_Diam_conc.ReadOnly = True
        Me.Txt_Diam_conc.Name = "Txt_Diam_conc"
        Me.Txt_Diam_conc.Size = New System.Drawing.Size(100, 20)
        Me.Txt_Diam_conc.TabIndex = 365
        '
        'Btn_Drawing
        '
        Me.Btn_Drawing.Location = New System.Drawing.Point(8, 176)
        Me.Btn_Drawing.Name = "Btn_Drawing"
        Me.Btn_Drawing.Size = New System.Drawing.Size(120, 28)
        Me.Btn_Drawing.TabIndex = 374
        Me.Btn_Drawing.Text = "Drawing"
        Me.Btn_Drawing.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Check_Diam_out)
        Me.GroupBox30.Controls.Add(Me.Check_Diam_out_surface)
        Me.GroupBox30.Controls.Add(Me.Check_Diam_in)
        Me.GroupBox30.Controls.Add(Me.Check_Diam_in_surface)
        Me.GroupBox30.Controls.Add(Me.CheckConcrete)
        Me.GroupBox30.Controls.Add(Me.Check_Cons_Surface)
        Me.GroupBox30.Controls.Add(Me.CheckGuide)
        Me.GroupBox30.Controls.Add(Me.full)
        Me.GroupBox30.Controls.Add(Me.half)
        Me.GroupBox30.Location = New System.Drawing.Point(8, 214)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(324, 176)
        Me.GroupBox30.TabIndex = 375
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Show"
        '
        'Check_Diam_out
        '
        Me.Check_Diam_out.AutoSize = True
        Me.Check_Diam_out.Location = New System.Drawing.Point(12, 22)
        Me.Check_Diam_out.Name = "Check_Diam_out"
        Me.Check_Diam_out.Size = New System.Drawing.Size(150, 17)
        Me.Check_Diam_out.TabIndex = 376
        Me.Check_Diam_out.Text = "Outer wall lines"
        Me.Check_Diam_out.UseVisualStyleBackColor = True
        '
        'Check_Diam_out_surface
        '
        Me.Check_Diam_out_surface.AutoSize = True
        Me.Check_Diam_out_surface.Location = New System.Drawing.Point(168, 22)
        Me.Check_Diam_out_surface.Name = "Check_Diam_out_surface"
        Me.Check_Diam_out_surface.Size = New System.Drawing.Size(150, 17)
        Me.Check_Diam_out_surface.TabIndex = 377
        Me.Check_Diam_out_surface.Text = "Outer wall surface"
        Me.Check_Diam_out_surface.UseVisualStyleBackColor = True
        '
        'Check_Diam_in
        '
        Me.Check_Diam_in.AutoSize = True
        Me.Check_Diam_in.Location = New System.Drawing.Point(12, 46)
        Me.Check_Diam_in.Name = "Check_Diam_in"
        Me.Check_Diam_in.Size = New System.Drawing.Size(150, 17)
        Me.Check_Diam_in.TabIndex = 378
        Me.Check_Diam_in.Text = "Inner wall lines"
        Me.Check_Diam_in.UseVisualStyleBackColor = True
        '
        'Check_Diam_in_surface
        '
        Me.Check_Diam_in_surface.AutoSize = True
        Me.Check_Diam_in_surface.Location = New System.Drawing.Point(168, 46)
        Me.Check_Diam_in_surface.Name = "Check_Diam_in_surface"
        Me.Check_Diam_in_surface.Size = New System.Drawing.Size(150, 17)
        Me.Check_Diam_in_surface.TabIndex = 379
        Me.Check_Diam_in_surface.Text = "Inner wall surface"
        Me.Check_Diam_in_surface.UseVisualStyleBackColor = True
        '
        'CheckConcrete
        '
        Me.CheckConcrete.AutoSize = True
        Me.CheckConcrete.Location = New System.Drawing.Point(12, 70)
        Me.CheckConcrete.Name = "CheckConcrete"
        Me.CheckConcrete.Size = New System.Drawing.Size(150, 17)
        Me.CheckConcrete.TabIndex = 380
        Me.CheckConcrete.Text = "Concrete lines"
        Me.CheckConcrete.UseVisualStyleBackColor = True
        '
        'Check_Cons_Surface
        '
        Me.Check_Cons_Surface.AutoSize = True
        Me.Check_Cons_Surface.Location = New System.Drawing.Point(168, 70)
        Me.Check_Cons_Surface.Name = "Check_Cons_Surface"
        Me.Check_Cons_Surface.Size = New System.Drawing.Size(150, 17)
        Me.Check_Cons_Surface.TabIndex = 381
        Me.Check_Cons_Surface.Text = "Concrete surface"
        Me.Check_Cons_Surface.UseVisualStyleBackColor = True
        '
        'CheckGuide
        '
        Me.CheckGuide.AutoSize = True
        Me.CheckGuide.Location = New System.Drawing.Point(12, 94)
        Me.CheckGuide.Name = "CheckGuide"
        Me.CheckGuide.Size = New System.Drawing.Size(150, 17)
        Me.CheckGuide.TabIndex = 382
        Me.CheckGuide.Text = "Guide axes"
        Me.CheckGuide.UseVisualStyleBackColor = True
        '
        'full
        '
        Me.full.AutoSize = True
        Me.full.Checked = True
        Me.full.Location = New System.Drawing.Point(12, 126)
        Me.full.Name = "full"
        Me.full.Size = New System.Drawing.Size(60, 17)
        Me.full.TabIndex = 383
        Me.full.TabStop = True
        Me.full.Text = "Full"
        Me.full.UseVisualStyleBackColor = True
        '
        'half
        '
        Me.half.AutoSize = True
        Me.half.Location = New System.Drawing.Point(168, 126)
        Me.half.Name = "half"
        Me.half.Size = New System.Drawing.Size(60, 17)
        Me.half.TabIndex = 384
        Me.half.TabStop = True
        Me.half.Text = "Half"
        Me.half.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label170)
        Me.GroupBox31.Controls.Add(Me.HScrollBarXRotation)
        Me.GroupBox31.Controls.Add(Me.Lbl_X_Direction)
        Me.GroupBox31.Controls.Add(Me.Label171)
        Me.GroupBox31.Controls.Add(Me.HScrollBarYRotation)
        Me.GroupBox31.Controls.Add(Me.Lbl_Y_Direction)
        Me.GroupBox31.Controls.Add(Me.Label172)
        Me.GroupBox31.Controls.Add(Me.HScrollBarZRotation)
        Me.GroupBox31.Controls.Add(Me.Lbl_Z_Direction)
        Me.GroupBox31.Controls.Add(Me.Label173)
        Me.GroupBox31.Controls.Add(Me.HScrollBarScaleUp)
        Me.GroupBox31.Controls.Add(Me.Lbl_Scale_Up)
        Me.GroupBox31.Location = New System.Drawing.Point(8, 398)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(324, 150)
        Me.GroupBox31.TabIndex = 385
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Rotation and scale"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(12, 24)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(60, 13)
        Me.Label170.TabIndex = 386
        Me.Label170.Text = "X rotation"
        '
        'HScrollBarXRotation
        '
        Me.HScrollBarXRotation.Location = New System.Drawing.Point(80, 22)
        Me.HScrollBarXRotation.Maximum = 360
        Me.HScrollBarXRotation.Name = "HScrollBarXRotation"
        Me.HScrollBarXRotation.Size = New System.Drawing.Size(140, 17)
        Me.HScrollBarXRotation.TabIndex = 387
        '
        'Lbl_X_Direction
        '
        Me.Lbl_X_Direction.AutoSize = True
        Me.Lbl_X_Direction.Location = New System.Drawing.Point(226, 24)
        Me.Lbl_X_Direction.Name = "Lbl_X_Direction"
        Me.Lbl_X_Direction.Size = New System.Drawing.Size(80, 13)
        Me.Lbl_X_Direction.TabIndex = 388
        Me.Lbl_X_Direction.Text = "(0 degrees)"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(12, 54)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(60, 13)
        Me.Label171.TabIndex = 389
        Me.Label171.Text = "Y rotation"
        '
        'HScrollBarYRotation
        '
        Me.HScrollBarYRotation.Location = New System.Drawing.Point(80, 52)
        Me.HScrollBarYRotation.Maximum = 360
        Me.HScrollBarYRotation.Name = "HScrollBarYRotation"
        Me.HScrollBarYRotation.Size = New System.Drawing.Size(140, 17)
        Me.HScrollBarYRotation.TabIndex = 390
        '
        'Lbl_Y_Direction
        '
        Me.Lbl_Y_Direction.AutoSize = True
        Me.Lbl_Y_Direction.Location = New System.Drawing.Point(226, 54)
        Me.Lbl_Y_Direction.Name = "Lbl_Y_Direction"
        Me.Lbl_Y_Direction.Size = New System.Drawing.Size(80, 13)
        Me.Lbl_Y_Direction.TabIndex = 391
        Me.Lbl_Y_Direction.Text = "(0 degrees)"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(12, 84)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(60, 13)
        Me.Label172.TabIndex = 392
        Me.Label172.Text = "Z rotation"
        '
        'HScrollBarZRotation
        '
        Me.HScrollBarZRotation.Location = New System.Drawing.Point(80, 82)
        Me.HScrollBarZRotation.Maximum = 360
        Me.HScrollBarZRotation.Name = "HScrollBarZRotation"
        Me.HScrollBarZRotation.Size = New System.Drawing.Size(140, 17)
        Me.HScrollBarZRotation.TabIndex = 393
        '
        'Lbl_Z_Direction
        '
        Me.Lbl_Z_Direction.AutoSize = True
        Me.Lbl_Z_Direction.Location = New System.Drawing.Point(226, 84)
        Me.Lbl_Z_Direction.Name = "Lbl_Z_Direction"
        Me.Lbl_Z_Direction.Size = New System.Drawing.Size(80, 13)
        Me.Lbl_Z_Direction.TabIndex = 394
        Me.Lbl_Z_Direction.Text = "(0 degrees)"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(12, 114)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(60, 13)
        Me.Label173.TabIndex = 395
        Me.Label173.Text = "Scale"
        '
        'HScrollBarScaleUp
        '
        Me.HScrollBarScaleUp.Location = New System.Drawing.Point(80, 112)
        Me.HScrollBarScaleUp.Maximum = 10000
        Me.HScrollBarScaleUp.Minimum = 2
        Me.HScrollBarScaleUp.Name = "HScrollBarScaleUp"
        Me.HScrollBarScaleUp.Size = New System.Drawing.Size(140, 17)
        Me.HScrollBarScaleUp.TabIndex = 396
        Me.HScrollBarScaleUp.Value = 10
        '
        'Lbl_Scale_Up
        '
        Me.Lbl_Scale_Up.AutoSize = True
        Me.Lbl_Scale_Up.Location = New System.Drawing.Point(226, 114)
        Me.Lbl_Scale_Up.Name = "Lbl_Scale_Up"
        Me.Lbl_Scale_Up.Size = New System.Drawing.Size(80, 13)
        Me.Lbl_Scale_Up.TabIndex = 397
        Me.Lbl_Scale_Up.Text = "(10 times)"
        '
        'Picture_Piping
        '
        Me.Picture_Piping.BackColor = System.Drawing.Color.Black
        Me.Picture_Piping.Location = New System.Drawing.Point(342, 8)
        Me.Picture_Piping.Name = "Picture_Piping"
        Me.Picture_Piping.Size = New System.Drawing.Size(706, 600)
        Me.Picture_Piping.TabIndex = 398
        Me.Picture_Piping.TabStop = False
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "No"
        Me.ColumnHeader10.Width = 50
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Deflection"
        Me.ColumnHeader11.Width = 100
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Stress amplitude"
        Me.ColumnHeader12.Width = 110
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Axial restraint"
        Me.ColumnHeader13.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Bending moment"
        Me.ColumnHeader14.Width = 110
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Natural frequency"
        Me.ColumnHeader15.Width = 110
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Length (m)"
        Me.ColumnHeader1.Width = 90
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "X (m)"
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Depth (m)"
        Me.ColumnHeader3.Width = 90
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Angle (degrees)"
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Tension (N)"
        Me.ColumnHeader5.Width = 120
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Bending"
        Me.ColumnHeader7.Width = 120
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Strain"
        Me.ColumnHeader8.Width = 120
        '
        'ColumnHeaderNo
        '
        Me.ColumnHeaderNo.Text = "No"
        Me.ColumnHeaderNo.Width = 50
        '
        'ColumnHeaderHTension
        '
        Me.ColumnHeaderHTension.Text = "Force (kN)"
        Me.ColumnHeaderHTension.Width = 90
        '
        'ColumnHeaderDeflection
        '
        Me.ColumnHeaderDeflection.Text = "Deflection"
        Me.ColumnHeaderDeflection.Width = 90
        '
        'ColumnHeaderAngle
        '
        Me.ColumnHeaderAngle.Text = "Angle"
        Me.ColumnHeaderAngle.Width = 80
        '
        'Btn_Exit
        '
        Me.Btn_Exit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Btn_Exit.Location = New System.Drawing.Point(952, 680)
        Me.Btn_Exit.Name = "Btn_Exit"
        Me.Btn_Exit.Size = New System.Drawing.Size(120, 28)
        Me.Btn_Exit.TabIndex = 1
        Me.Btn_Exit.Text = "Exit"
        Me.Btn_Exit.UseVisualStyleBackColor = True
        '
        'Timer
        '
        Me.Timer.Interval = 100
        '
        'Subsea_Pipeline_Design
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 716)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Btn_Exit)
        Me.Name = "Subsea_Pipeline_Design"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subsea Pipeline Design"
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Drawing.ResumeLayout(False)
        Me.Drawing.PerformLayout()
        Me.Pull_Analysis.ResumeLayout(False)
        Me.Pull_Analysis.PerformLayout()
        Me.Plot_Installation.ResumeLayout(False)
        Me.Plot_Installation.PerformLayout()
        Me.Pipe_Installation.ResumeLayout(False)
        Me.Pipe_Installation.PerformLayout()
        Me.Spanning.ResumeLayout(False)
        Me.Spanning.PerformLayout()
        Me.Expansion.ResumeLayout(False)
        Me.Expansion.PerformLayout()
        Me.Stress.ResumeLayout(False)
        Me.Stress.PerformLayout()
        Me.Dimension.ResumeLayout(False)
        Me.Dimension.PerformLayout()
        Me.Properties.ResumeLayout(False)
        Me.Properties.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.Picture_Burst, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Collapse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureHoop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureLong, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEquiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Inlet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureOutlet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture_Piping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
