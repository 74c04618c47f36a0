Imports System.Globalization
Imports System.Threading
Imports PRIDALIN

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' The engineering form's jobs, driven through its own controls: the simulation, and the slips mended in it.
Public Class SimulationTests

    ' The inputs are written with a decimal point.
    Private Shared Function OpenForm() As Subsea_Pipeline_Design
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        ' The pass/fail pictures are read from the current directory, where the build puts them.
        IO.Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Dim form As New Subsea_Pipeline_Design()
        form.Show()
        form.Cbx_Material_Grade.SelectedItem = "X65"
        form.ComboBox1.SelectedItem = "Oil and gas pipelines, liquid hydrocarbon piping and risers"
        form.ComboBox4.SelectedItem = "Medium"
        form.ComboBox3.SelectedItem = "Pressure Containment"
        form.ComboBox5.SelectedItem = "ULS/ALS"
        form.Cbx_Fabrication_Types.SelectedItem = "Seamless"
        form.Cbx_Types.SelectedItem = "Rigid"
        form.Cbx_Method.SelectedItem = "DNV"
        form.Txt_SW_Density.Text = "1025"
        form.Txt_W_Depth.Text = "100"
        form.Txt_Ope_Pressure.Text = "10"
        form.Txt_Inlet_Temp.Text = "80"
        form.Txt_Ambient_Temp.Text = "20"
        form.Txt_Outer_Diameter.Text = "323.9"
        form.Txt_Design_Year.Text = "20"
        form.Txt_life_pipe.Text = "20"
        form.Txt_Coat_Density.Text = "1300"
        form.Txt_Coat_Thick.Text = "5"
        form.Txt_Conc_Density.Text = "3040"
        form.Txt_Conc_Thick.Text = "50"
        form.Txt_Content_Density.Text = "800"
        form.Txt_Condition.SelectedItem = "Operating"
        form.Cbx_Soil_Density.SelectedItem = "Silt loam or bulk"
        form.Txt_Burial_Depth.Text = "1"
        form.Txt_Arrestor_Thickness.Text = "20"
        form.Txt_Arrestor_Length.Text = "5"
        form.Txt_Span_Length.Text = "30"
        form.Cbx_Soil_Stiff.SelectedItem = "Clay Firm"
        form.ComboBox9.SelectedItem = "Unrestrained"
        form.Txt_Boundary.SelectedItem = "Pinned"
        form.Txt_Current_Velocity.Text = "0.5"
        form.Txt_Damping_Log.Text = "0.125"
        form.Txt_Out_Temp.Text = "40"
        form.Txt_Install_Temp.Text = "20"
        form.Txt_Over_All.Text = "5000"
        form.Cbx_Temp_Graph.SelectedItem = "UNIFORM"
        Return form
    End Function

    ' A button only clicks while its tab is showing.
    Private Shared Sub Click(form As Subsea_Pipeline_Design, page As TabPage, button As Button)
        form.TabControl1.SelectedTab = page
        Application.DoEvents()
        button.PerformClick()
    End Sub

    ' The simulation, then the installation of the given released span and horizontal force at an angle of 85 degrees.
    Private Shared Sub Install(form As Subsea_Pipeline_Design, spanReleased As String, horizontalForce As String)
        Click(form, form.Properties, form.Btn_Simulation)
        form.txtSpanReleased.Text = spanReleased
        form.txtAngle.Text = "85"
        form.txtHorizontalForce.Text = horizontalForce
        form.Txt_Min_X_Coordinate.Text = "0"
        form.Txt_Max_X_Coordinate.Text = "300"
        form.Txt_Max_Y_Coordinate.Text = "0"
        Click(form, form.Pipe_Installation, form.Btn_Installation)
    End Sub

    ' Runs the job on a thread of its own, whose forms it makes; a message box that comes up meanwhile is closed
    ' and returned. A job still running after the given seconds is aborted and fails instead of hanging the suite.
    Private Shared Function Bounded(seconds As Integer, job As Action) As List(Of String)
        Dim boxes As New List(Of String)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Dim closer As New Windows.Forms.Timer With {.Interval = 200}
                                     AddHandler closer.Tick, Sub()
                                                                 For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                                                     boxes.Add(f.Text)
                                                                     f.Close()
                                                                 Next
                                                             End Sub
                                     closer.Start()
                                     Try
                                         job()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         closer.Stop()
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        If Not worker.Join(seconds * 1000) Then
            worker.Abort()
            worker.Join(5000)
            Assert.Fail("still running after " & seconds & " s")
        End If
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return boxes
    End Function

    <Fact>
    Public Sub Simulation_fills_the_wall_thickness_and_the_expansion()
        Using form = OpenForm()
            Click(form, form.Properties, form.Btn_Simulation)

            Dim thickness As Double
            Assert.True(Double.TryParse(form.Txt_Selected_Wall_Thickness.Text, NumberStyles.Float, CultureInfo.InvariantCulture, thickness), form.Txt_Selected_Wall_Thickness.Text)
            Assert.True(thickness > 0)
            Assert.NotEqual("", form.Txt_DTRatio.Text)
            Assert.NotEqual("", form.Txt_Pipe_Case.Text)

            ' Radial buckling stress 0.0625 * 207000 * t / R, with t = 5 mm (before corrosion) and R = 323.9 / 2 mm.
            Assert.Equal("5.00", form.Txt_wo_Corr_Thickness.Text)
            Assert.Equal("399.43", form.Txt_S_allow.Text)
            ' Short uniform pipe: alpha * dT = 1.17e-5 * 60 plus the pressure force in kN over E * A = 207e9 * 0.0804 m^2.
            Assert.Equal("747.48", form.Txt_Force_Pressure_Const.Text)
            Assert.Equal("0.00075", form.Txt_Inlet_Design_Strain.Text)
            ' Load over capacity: the external pressure 1.32 over the collapse pressure 2.12.
            Assert.Equal("0.62", form.Txt_Utility.Text)
            ' The hydrotest weight is the empty weight 1701.115 N/m and the sea water in the bore, 586.4258 * 1025 / 800.
            Assert.Equal("1701.115", form.Txt_Empty_Weight.Text)
            Assert.Equal("2452.473", form.Txt_Hydro_Weight.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Empty_pipe_needs_no_content_density()
        Dim boxes = Bounded(30, Sub()
                                    Using form = OpenForm()
                                        form.Txt_Content_Density.Text = ""
                                        form.Txt_Condition.SelectedItem = "Empty"
                                        Click(form, form.Properties, form.Btn_Simulation)
                                    End Using
                                End Sub)

        Assert.Empty(boxes)
    End Sub

    <Fact>
    Public Sub Installation_without_horizontal_force_ends_where_the_pipe_stops_going_down()
        Dim rows As Integer
        Dim boxes = Bounded(30, Sub()
                                    Using form = OpenForm()
                                        ' The 50 m hanging from the vessel end above the 100 m depth.
                                        Install(form, "50", "0")
                                        rows = form.Pipe_List_Coordinates.Items.Count
                                    End Using
                                End Sub)

        Assert.Empty(boxes)
        Assert.True(rows > 1)
    End Sub

    <Fact>
    Public Sub Hull_lines_are_drawn_through_the_hull_points()
        ' One hull section of two lines, three points each: x 100 to 300, z 100 on line 0 and 150 on line 1.
        FOC.Type_Section = {"Hull"}
        ReDim FOC.Point1.x(0, 0, 1, 2), FOC.Point1.y(0, 0, 1, 2), FOC.Point1.z(0, 0, 1, 2)
        For j = 0 To 1
            For k = 0 To 2
                FOC.Point1.x(0, 0, j, k) = 100 + 100 * k
                FOC.Point1.z(0, 0, j, k) = 100 + 50 * j
            Next
        Next
        Using bmp As New Bitmap(400, 300), g = Graphics.FromImage(bmp)
            ' Angles that take the view's fixed 50, 35 and 25 degrees back out leave the x-z plane as drawn.
            Call New AIS.Hull_Line().Hull_Line(g, Nothing, Nothing, Nothing, 1, 2, {2, 2}, -50, -35, -25, 1, 1, 0)

            Assert.Equal(Color.Yellow.ToArgb(), bmp.GetPixel(150, 100).ToArgb())
            Assert.Equal(Color.Yellow.ToArgb(), bmp.GetPixel(250, 150).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub A_second_simulation_gives_the_same_buoyancy_and_one_more_span_row()
        Using form = OpenForm()
            Click(form, form.Properties, form.Btn_Simulation)
            Dim buoyancy As String = form.Txt_Buoyancy.Text
            Click(form, form.Properties, form.Btn_Simulation)

            Assert.NotEqual("", buoyancy)
            Assert.Equal(buoyancy, form.Txt_Buoyancy.Text)
            Assert.Equal(2, form.ListView2.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Anchor_pull_fills_its_table_and_chart()
        Using form = OpenForm()
            Click(form, form.Properties, form.Btn_Simulation)
            form.Txt_Modulus_Conc.Text = "30000"
            form.Text_Life_Pipe.Text = "20"
            form.Text_Working_Length.Text = "100"
            form.Text_Anchor.Text = "1"
            Click(form, form.Pull_Analysis, form.Button1)
            Dim rows As Integer = form.ListView1.Items.Count
            Click(form, form.Pull_Analysis, form.Button1)

            Assert.True(rows > 0)
            Assert.Equal(rows, form.ListView1.Items.Count)
            Assert.Equal("0.00", form.ListView1.Items(0).SubItems(2).Text)
            Assert.True(form.Chart1.Series("Deflection").Points.Count > 0)
        End Using
    End Sub

    <Fact>
    Public Sub Installation_after_a_simulation_gives_bending_and_strain_in_one_unit()
        Dim bending As New List(Of Double)
        Dim strain As New List(Of Double)
        Dim boxes = Bounded(60, Sub()
                                    Using form = OpenForm()
                                        Install(form, "300", "200000")
                                        For Each row As ListViewItem In form.Pipe_List_Coordinates.Items
                                            bending.Add(Double.Parse(row.SubItems(5).Text, CultureInfo.InvariantCulture))
                                            strain.Add(Double.Parse(row.SubItems(6).Text, CultureInfo.InvariantCulture))
                                        Next
                                    End Using
                                End Sub)

        Assert.Empty(boxes)
        Assert.True(bending.Count > 1)
        ' The angle flattens along the pipe: EI (I in m^4 from the diameters in mm) times a negative change.
        Assert.True(bending.Skip(1).All(Function(b) b < 0), String.Join(" ", bending))
        ' Tension over E times the area in mm^2 is a strain, far below 1.
        Assert.True(strain.All(Function(x) System.Math.Abs(x) < 1), String.Join(" ", strain))
    End Sub

    <Fact>
    Public Sub Exponential_profile_takes_the_lambda_typed_in_its_box()
        Using form = OpenForm()
            ' UNIFORM put the inlet temperature into the outlet box; the decaying profile is cooler at the outlet.
            form.Cbx_Temp_Graph.SelectedItem = "EXPONENTIAL"
            form.Txt_Out_Temp.Text = "40"
            form.Txt_Lambda.Text = "1000"
            Click(form, form.Properties, form.Btn_Simulation)

            For Each box In {form.Txt_Inlet_Expansion, form.Txt_Outlet_Expansion, form.Txt_Inlet_Design_Strain, form.Txt_Outet_Design_Strain}
                Dim value As Double
                Assert.True(Double.TryParse(box.Text, NumberStyles.Float, CultureInfo.InvariantCulture, value) AndAlso Not Double.IsNaN(value) AndAlso Not Double.IsInfinity(value), box.Name & ": " & box.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Safety_class_can_be_chosen_after_its_limit_state()
        Using form = OpenForm()
            ' Top to bottom as the form lays them out: "Safety class for", then "Safety class".
            form.ComboBox3.SelectedItem = "Others"
            form.ComboBox4.SelectedItem = "High"
            Click(form, form.Properties, form.Btn_Simulation)

            ' DNV: 1025 * 9.8067 * 100 / 10^6 MPa times 1.26 (Others, High) times 1.15 (ULS/ALS).
            Assert.Equal("1.46", form.Txt_External_Pressure.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Drawing_paints_more_than_45_sections()
        ' A fault in the Paint handler reaches Application.ThreadException.
        Dim failures As New List(Of Exception)
        Dim record As ThreadExceptionEventHandler = Sub(sender, e) failures.Add(e.Exception)
        AddHandler Application.ThreadException, record
        Try
            Using form = OpenForm()
                Click(form, form.Properties, form.Btn_Simulation)
                form.Txt_Section.Text = "50"
                form.Txt_Point.Text = "10"
                Click(form, form.Drawing, form.Btn_Drawing)
                form.Check_Diam_out.Checked = True
                form.Check_Diam_in.Checked = True
                form.CheckConcrete.Checked = True
                form.Picture_Piping.Refresh()
            End Using
        Finally
            RemoveHandler Application.ThreadException, record
        End Try

        Assert.Empty(failures)
    End Sub

    <Fact>
    Public Sub Rule_strain_above_D_over_t_60_takes_the_lowest_factor()
        Using form = OpenForm()
            form.Txt_Outer_Diameter.Text = "500"
            form.Txt_W_Depth.Text = "10"
            form.Txt_Ope_Pressure.Text = "2"
            Click(form, form.Properties, form.Btn_Simulation)

            ' D/t = 496 / 6.6 = 75: 0.78 * (6.6 / 496 - 0.01) * (1 + 5.75 * (2 - 0.1005) / 7.156) * 1.115 * 0.6.
            Assert.Equal("0.00436", form.Txt_Inlet_Rule_Strain.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Uniform_profile_expands_the_outlet_by_its_own_force()
        ' Outlet 20 degrees over the installation: Fo = 747.48 kN + E * A * alpha * 20 = 4.64 MN, mu * W = 0.5 * 1552.6 N/m.
        ' 5 m: the outlet half slides, 2.5 * (Fo - mu * W * 2.5 / 2) / (E * A); 30 km: over Fo / (mu * W) = 5978 m,
        ' Fo^2 / (2 * E * A * mu * W), and the design strain is Fo / (2 * E * A).
        For Each row In {({"5000", "SHORT PIPE", "0.00070", "0.00028"}), ({"30000000", "LONG PIPE", "0.83372", "0.00014"})}
            Using form = OpenForm()
                form.Txt_Out_Temp.Text = "40"
                form.Txt_friction_factor.Text = "0.5"
                form.Txt_Over_All.Text = row(0)
                Click(form, form.Properties, form.Btn_Simulation)

                Assert.Equal(row(1), form.Txt_Pipe_Case.Text)
                Assert.Equal(row(2), form.Txt_Outlet_Expansion.Text)
                Assert.Equal(row(3), form.Txt_Outet_Design_Strain.Text)
            End Using
        Next
    End Sub

End Class
