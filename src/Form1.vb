''' <summary>
''' Builds a console configuration text from the hardware, mode, name, connection and colour choices
''' on the form, and shows it in richTextBox1 when button1 is clicked. The click handler runs five
''' helpers in a fixed order. Each helper writes one form-level string field, and the handler then
''' joins those fields into the output. Totalthebitches turns the selections into a numeric score in
''' totalpts, and WhichSwitches must run after it because it picks a settings block by comparing
''' that score with fixed thresholds. The fields live as long as the form, so a helper that finds no
''' matching selection leaves the value from the previous click in place.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region
    'Designer Gen Shit...
#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Entry point: Application.Run shows the form and runs its message loop until the form closes,
    ''' and STAThread gives the thread the single-threaded apartment that Windows Forms controls
    ''' expect.
    ''' </summary>
    <STAThread()> Shared Sub Main()

        Application.Run(New Form1)

    End Sub
#End Region
#Region " Variables "
    ''' <summary>
    ''' Mode multiplier: 0.9 for Performance and 1.25 otherwise. It scales the whole score, so
    ''' switching mode alone can move a machine across tiers.
    ''' </summary>
    Dim PerfQual As Single = 0
    ''' <summary>
    ''' This and the next two fields are score parts from the CPU speed, video card and memory
    ''' choices; they are added together before any multiplier is applied.
    ''' </summary>
    Dim cpupoints As Single = 0
    Dim videocardpoints As Single = 0
    Dim rampoints As Single = 0
    Dim brand As Single = 0
    ''' <summary>
    ''' Factor from the CPU family choice. It starts at 0, so until a family is matched the total is
    ''' 0 whatever the other choices are.
    ''' </summary>
    Dim cpumulti As Single = 0
    ''' <summary>
    ''' Result of the score calculation, read by both tier selectors; its largest possible value is
    ''' (75 + 100 + 25) × 1.2 × 1.25 = 300.
    ''' </summary>
    Dim totalpts As Single = 0
    ''' <summary>
    ''' Settings block chosen by the tier selectors. Every tier assigns the whole block rather than
    ''' appending, so only the last assignment survives.
    ''' </summary>
    Dim compile As String = ""
    ''' <summary>
    ''' Name line for the output, or empty when no usable name was typed.
    ''' </summary>
    Dim Namez0r As String = ""
    ''' <summary>
    ''' Connection block. It is not cleared before NetValues runs, so it keeps its earlier value
    ''' when no connection choice matches.
    ''' </summary>
    Dim Netswitch As String = ""
    Dim Crosshair As String = ""
#End Region
#Region " Calculations "
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click

        richTextBox1.Clear()

        'Each sub will be put into the correct variable, 
        'which will in turn be put into the richtextbox1.text

        Totalthebitches()
        ' WhichSwitches reads totalpts, so it has to follow the score calculation. Run first, it
        ' would pick a tier from the previous click's score, or from 0 on the first click.
        WhichSwitches()
        ' NameorNo, NetValues and CrosshairColor each read only their own control and write their
        ' own field, so their relative order has no effect.
        NameorNo()
        NetValues()
        CrosshairColor()

        ' Output order is header, name line, console-enable line, crosshair, settings block, a net
        ' heading, the connection block and a closing note, each separated by a line break. An
        ' empty name or crosshair still leaves its blank line, and the header comes out as one
        ' long line because it holds no line breaks.
        Me.richTextBox1.Text = "//************************************** //*           #cfgcrew | #cfgtalk            * //**************Player's  Config**************      " & vbCrLf & Namez0r & vbCrLf & "Con_enable 1" & vbCrLf & Crosshair & vbCrLf & compile & vbCrLf & "//Net_Config_options:" & vbCrLf & Netswitch & vbCrLf & "//Thank you for trying, email us with problems"

    End Sub
    Sub NameorNo()
        ' Resetting first means that clearing the box before a later click removes the name
        ' instead of reusing the last one.
        Namez0r = ""

        ' The placeholder text and an empty box both leave the field empty.
        If Me.textBox1.Text = "(Name)" Then
            Exit Sub
        ElseIf Me.textBox1.Text = "" Then
            Exit Sub
        Else
            Namez0r = Me.textBox1.Text
            ' The doubled quotes inside the literal emit one quote on each side, and the prefix is
            ' added with no space: typing Bob gives name"Bob".
            Namez0r = """" & Namez0r & """"
            Namez0r = "name" & Namez0r
        End If

    End Sub
    ''' <summary>
    ''' Maps the colour box to a console value. With no matching text Crosshair is not reassigned:
    ''' it keeps the previous click's line, or stays empty on the first click.
    ''' </summary>
    Sub CrosshairColor()
        ' Each colour maps to its own number, and the numbers do not follow the order of the
        ' checks: Green gives 0, Red 1, Blue 2, Yellow 3 and Light Blue 4.
        If Me.Red.Text = "Red" Then
            Crosshair = "cl_crosshaircolor 1"
        ElseIf Me.Red.Text = "Yellow" Then
            Crosshair = "cl_crosshaircolor 3"
        ElseIf Me.Red.Text = "Blue" Then
            Crosshair = "cl_crosshaircolor 2"
        ElseIf Me.Red.Text = "Green" Then
            Crosshair = "cl_crosshaircolor 0"
        ElseIf Me.Red.Text = "Light Blue" Then
            Crosshair = "cl_crosshaircolor 4"
        End If
    End Sub


    Sub NetValues()

        ' Each matching choice assigns a six-line block of rate and interpolation commands, with
        ' faster connections getting higher rates. Unmatched text leaves Netswitch as it was,
        ' which is empty before any match.
        If Me.comboBox6.Text = "T3/T1>1mb" Then
            Netswitch = "cl_cmdrate 100" & vbCrLf & "cl_updaterate 100" & vbCrLf & "cl_interp 0.01" & vbCrLf & "cl_interpolate .01" & vbCrLf & "rate 25000" & vbCrLf & "cl_rate 20000"
        ElseIf Me.comboBox6.Text = "Fast Cable" Then
            Netswitch = "cl_cmdrate 90" & vbCrLf & "cl_updaterate 90" & vbCrLf & "cl_interp 0.02" & vbCrLf & "cl_interpolate .02" & vbCrLf & "rate 20000" & vbCrLf & "cl_rate 20000"
        ElseIf Me.comboBox6.Text = "Slow Cable" Then
            Netswitch = "cl_cmdrate 70" & vbCrLf & "cl_updaterate 70" & vbCrLf & "cl_interp 0.04" & vbCrLf & "cl_interpolate .04" & vbCrLf & "rate 15000" & vbCrLf & "cl_rate 20000"
        ElseIf Me.comboBox6.Text = "DSL" Then
            Netswitch = "cl_cmdrate 50" & vbCrLf & "cl_updaterate 50" & vbCrLf & "cl_interp 0.06" & vbCrLf & "cl_interpolate .06" & vbCrLf & "rate 10000" & vbCrLf & "cl_rate 10000"
        ElseIf Me.comboBox6.Text = "Dial-up" Then
            Netswitch = "cl_cmdrate 30" & vbCrLf & "cl_updaterate 30" & vbCrLf & "cl_interp 0.1" & vbCrLf & "cl_interpolate 0.1" & vbCrLf & "rate 2000" & vbCrLf & "cl_rate 2000"
        End If

    End Sub

    ''' <summary>
    ''' Computes totalpts as (video + CPU speed + memory) × CPU family factor × mode factor. Each
    ''' lookup is an exact text match on its combo box. A box whose text matches no entry keeps its
    ''' previous value rather than resetting, except the mode factor, which is always set.
    ''' </summary>
    Sub Totalthebitches()
        'Takes The PerFQual value
        If Me.comboBox2.Text = "Performance" Then
            ' Any text other than Performance, including an empty box, falls to the 1.25 branch,
            ' while WhichSwitches takes the quality path only on the exact text Quality.
            PerfQual = .9
        Else
            PerfQual = 1.25
            'High Quality = 1.25
        End If

        'Takes the GHz score from Cpu
        If Me.comboBox3.Text = ">3 Ghz" Then
            ' CPU speed contributes the largest share of the sum, 0 to 100 points.
            cpupoints = 100
        ElseIf Me.comboBox3.Text = "2.5-3 Ghz" Then
            cpupoints = 75
        ElseIf Me.comboBox3.Text = "2.0-2.5 Ghz" Then
            cpupoints = 40
        ElseIf Me.comboBox3.Text = "1.5-2.0 Ghz" Then
            cpupoints = 15
        ElseIf Me.comboBox3.Text = "<1.5 Ghz" Then
            cpupoints = 0
        End If

        'Takes the Cpu brand and applies a multiplication factor
        If Me.comboBox4.Text = "Pentium 4" Then
            ' This factor multiplies the sum rather than adding to it, so a family at 0.5 halves
            ' every other part of the score.
            cpumulti = 1
        ElseIf Me.comboBox4.Text = "Pentium 3" Then
            cpumulti = .8
        ElseIf Me.comboBox4.Text = "Pentium 2" Then
            cpumulti = .5
        ElseIf Me.comboBox4.Text = "Celeron" Then
            cpumulti = .65
        ElseIf Me.comboBox4.Text = "Athlon" Then
            cpumulti = 1.2
        ElseIf Me.comboBox4.Text = "Duron" Then
            cpumulti = .75
        ElseIf Me.comboBox4.Text = "Other" Then
            cpumulti = .9
        End If

        'Takes the Video card score 
        If Me.comboBox1.Text = "Radeon x800/x700 256mb" Then
            ' Video card points run from 0 to 75. Several entries share a value, and since each
            ' text is distinct, the order of the checks does not change the result.
            videocardpoints = 75
        ElseIf Me.comboBox1.Text = "GeForce 6800 Ultra/GT" Then
            videocardpoints = 75
        ElseIf Me.comboBox1.Text = "Radeon x700 128mb/x600 256mb" Then
            videocardpoints = 70
        ElseIf Me.comboBox1.Text = "GeForce 6800/6600" Then
            videocardpoints = 70
        ElseIf Me.comboBox1.Text = "Other - 256mb or High end" Then
            videocardpoints = 70
        ElseIf Me.comboBox1.Text = "Radeon x600/9800" Then
            videocardpoints = 67
        ElseIf Me.comboBox1.Text = "GeForce FX 5950/5900" Then
            videocardpoints = 65
        ElseIf Me.comboBox1.Text = "Radeon 9800 128mb/9700 256mb" Then
            videocardpoints = 65
        ElseIf Me.comboBox1.Text = "GeForce FX 5700/5600" Then
            videocardpoints = 60
        ElseIf Me.comboBox1.Text = "Radeon 9700/9600" Then
            videocardpoints = 60
        ElseIf Me.comboBox1.Text = "GeForce FX 5500/5300/5200" Then
            videocardpoints = 50
        ElseIf Me.comboBox1.Text = "Radeon 9500" Then
            videocardpoints = 50
        ElseIf Me.comboBox1.Text = "GeForce4 TI 4800" Then
            videocardpoints = 45
        ElseIf Me.comboBox1.Text = "Radeon 9000" Then
            videocardpoints = 40
        ElseIf Me.comboBox1.Text = "GeForce4 TI 4200" Then
            videocardpoints = 40
        ElseIf Me.comboBox1.Text = "GeForce4 MX 440/420" Then
            videocardpoints = 30
        ElseIf Me.comboBox1.Text = "Radeon 8500" Then
            videocardpoints = 30
        ElseIf Me.comboBox1.Text = "Radeon 7500" Then
            videocardpoints = 20
        ElseIf Me.comboBox1.Text = "GeForce3" Then
            videocardpoints = 20
        ElseIf Me.comboBox1.Text = "GeForce2" Then
            videocardpoints = 10
        ElseIf Me.comboBox1.Text = "Radeon 7000" Then
            videocardpoints = 10
        ElseIf Me.comboBox1.Text = "Other - 64mb or less" Then
            videocardpoints = 0
        ElseIf Me.comboBox1.Text = "Other GeForce Less than 2" Then
            videocardpoints = 0
        ElseIf Me.comboBox1.Text = "Other Radeon Less than 7000" Then
            videocardpoints = 0
        ElseIf Me.comboBox1.Text = "Other - 128mb or Mid to High end" Then
            videocardpoints = 55
        ElseIf Me.comboBox1.Text = "Other - 128mb or Mid-range" Then
            videocardpoints = 35
        End If

        ' Memory adds at most 25 points, the smallest of the three parts.
        If Me.comboBox5.Text = ">2 Gb" Then
            rampoints = 25
        ElseIf Me.comboBox5.Text = "1-2 Gb" Then
            rampoints = 20
        ElseIf Me.comboBox5.Text = "1024-512 mb" Then
            rampoints = 15
        ElseIf Me.comboBox5.Text = "256 - 128 mb" Then
            rampoints = 5
        ElseIf Me.comboBox5.Text = "< 128 mb" Then
            rampoints = 0
        End If

        ' Example: 2.5-3 Ghz (75), a 70-point card and 1-2 Gb (20) sum to 165. With factor 1 and
        ' Performance this gives 148.5, one tier below the >150 block, while Quality gives 206.25.
        totalpts = (videocardpoints + cpupoints + rampoints) * cpumulti * PerfQual
    End Sub

    Sub WhichSwitches()

        ' Quality mode hands off to a separate tier table and returns before any performance block
        ' is assigned.
        If Me.comboBox2.Text = "Quality" Then
            WhichSwitchesQuality()
            ' is a seperate setup for quality mode...
            Exit Sub
        End If

        ' A total of exactly 0 gets the lowest block. No part can be negative, so this happens
        ' when all three point values are 0 or the family factor is 0.
        If totalpts = 0 Then

            compile = "rope_wind_dist 10" & vbCrLf & "rope_smooth 0" & vbCrLf & "r_WaterDrawReflection 0" & vbCrLf & "r_rootlod 1" & vbCrLf & "r_rainsplashpercentage 0" & vbCrLf & "r_rainradius 0 " & vbCrLf & "r_propsmaxdist 10" & vbCrLf & "r_lod -1" & vbCrLf & "r_decals 0" & vbCrLf & "r_decal_cullsize 1" & vbCrLf & "r_avglight 0" & vbCrLf & _
            "mp_decals 20" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_mipmaptextures 0" & vbCrLf & "mat_fastspecular 1" & vbCrLf & "mat_clipz 0" & vbCrLf & "mat_bloom 0" & vbCrLf & "fog_enable 0" & vbCrLf & "cl_smooth 0" & vbCrLf & "cl_show_splashes 0" & vbCrLf & "cl_ragdoll_physics_enable 0" & vbCrLf & "cl_phys_props_max 0" & vbCrLf & "cl_phys_props_enable 0" & vbCrLf & "budget_history_numsamplesvisible 0" & vbCrLf & "budget_history_range_ms 0" & vbCrLf & "budget_show_history 0" & vbCrLf & "r_teeth 0" & vbCrLf & "r_eyes 0" & vbCrLf & "cl_ejectbrass 0" & vbCrLf & "r_DispUseStaticMeshes 0" & vbCrLf & "r_3dsky 0"
            'Set To Very Low Quality Possible
        End If
        ' The tier checks are not exclusive: each later check with a higher threshold reassigns
        ' compile, so the last one passed wins. Thresholds are strict, so a total of exactly 50
        ' stays in this default block.
        If totalpts > 0 Then


            compile = "budget_show_history 0" & vbCrLf & "budget_history_range_ms 0" & vbCrLf & "budget_history_numsamplesvisible 0" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & "cl_phys_props_max 10" & vbCrLf & "cl_ragdoll_physics_enable 0" & vbCrLf & "cl_show_splashes 0" & vbCrLf & _
            "cl_smooth 0" & vbCrLf & "fog_enable 0" & vbCrLf & "mat_bloom 0" & vbCrLf & "mat_clipz 0" & vbCrLf & "mat_fastspecular 1" & vbCrLf & "mat_mipmaptextures 0" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_specular 0" & vbCrLf & "mp_decals 80" & vbCrLf & "r_avglight 1" & vbCrLf & "r_decal_cullsize 1" & vbCrLf & "r_decals 20" & vbCrLf & "r_lod -1" & vbCrLf & "r_propsmaxdist 25" & vbCrLf & "r_rainradius 0" & vbCrLf & "r_rainsplashpercentage 0" & vbCrLf & "r_rootlod 1" & vbCrLf & "r_WaterDrawReflection 0" & vbCrLf & "rope_smooth 0" & vbCrLf & "rope_wind_dist 20" & vbCrLf & "r_3dsky 0" & vbCrLf & "r_DispUseStaticMeshes 0" & vbCrLf & "cl_ejectbrass 0" & vbCrLf & "r_eyes 0" & vbCrLf & "r_teeth 1" 'Default Settings
        End If
        'If the number is over 50 Then this will apply. Values increase...
        If totalpts > 50 Then
            'Settings for 50 total
            compile = "budget_show_history 0" & vbCrLf & "budget_history_range_ms 5" & vbCrLf & "budget_history_numsamplesvisible 0" & vbCrLf & "cl_phys_props_enable 0" & vbCrLf & "cl_phys_props_max 20" & vbCrLf & "cl_ragdoll_physics_enable 0" & vbCrLf & "cl_show_splashes 0" & vbCrLf & _
                      "cl_smooth 0" & vbCrLf & "fog_enable 0" & vbCrLf & "mat_bloom 0" & vbCrLf & "mat_clipz 0" & vbCrLf & "mat_fastspecular 1" & vbCrLf & "mat_mipmaptextures 0" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_specular 0" & vbCrLf & "mp_decals 120" & vbCrLf & "r_avglight 1" & vbCrLf & "r_decal_cullsize 1" & vbCrLf & "r_decals 30" & _
                      vbCrLf & "r_lod -1" & vbCrLf & "r_propsmaxdist 75" & vbCrLf & "r_rainradius 0" & vbCrLf & "r_rainsplashpercentage 0" & vbCrLf & "r_rootlod 2" & vbCrLf & "r_WaterDrawReflection 0" & vbCrLf & "rope_smooth 0" & vbCrLf & "rope_wind_dist 30" & vbCrLf & "r_3dsky 0" & vbCrLf & "r_DispUseStaticMeshes 0" & vbCrLf & "cl_ejectbrass 0"
        End If

        'If the number is over 100 Then the following settings will apply...

        If totalpts > 100 Then
            'Settings for hundred total
            compile = "budget_show_history 0" & vbCrLf & "budget_history_range_ms 7" & vbCrLf & "budget_history_numsamplesvisible 0" & vbCrLf & "cl_phys_props_enable 0" & vbCrLf & "cl_phys_props_max 35" & vbCrLf & "cl_ragdoll_physics_enable 0" & vbCrLf & "cl_show_splashes 0" & vbCrLf & _
                      "cl_smooth 0" & vbCrLf & "fog_enable 0" & vbCrLf & "mat_bloom 0" & vbCrLf & "mat_clipz 0" & vbCrLf & "mat_fastspecular 1" & vbCrLf & "mat_mipmaptextures 0" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_specular 1" & vbCrLf & "mp_decals 160" & vbCrLf & "r_avglight 2" & vbCrLf & "r_decal_cullsize 1" & vbCrLf & "r_decals 150" & _
                      vbCrLf & "r_lod -2" & vbCrLf & "r_propsmaxdist 150" & vbCrLf & "r_rainradius 0" & vbCrLf & "r_rainsplashpercentage 0" & vbCrLf & "r_rootlod 2" & vbCrLf & "r_WaterDrawReflection 0" & vbCrLf & "rope_smooth 0" & vbCrLf & "rope_wind_dist 200" & vbCrLf & "r_3dsky 0" & vbCrLf & "r_DispUseStaticMeshes 0"
        End If

        ' In performance mode the total is at most (75 + 100 + 25) × 1.2 × 0.9 = 216, so only high
        ' point totals reach this block.
        If totalpts > 150 Then

            'Settings for 150 total
            compile = "budget_show_history 1" & vbCrLf & "budget_history_range_ms 10" & vbCrLf & "budget_history_numsamplesvisible 1" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & "cl_phys_props_max 50" & vbCrLf & "cl_ragdoll_physics_enable 0" & vbCrLf & _
                      "cl_show_splashes 1" & vbCrLf & "cl_smooth 0" & vbCrLf & "fog_enable 0" & vbCrLf & "mat_bloom 0" & vbCrLf & "mat_clipz 0" & vbCrLf & "mat_fastspecular 1" & vbCrLf & "mat_mipmaptextures 0" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_specular 1" & vbCrLf & "mp_decals 160" & vbCrLf & "r_avglight 3" & vbCrLf & "r_decal_cullsize 1" & vbCrLf & "r_decals 300" & vbCrLf & "r_lod -3" & vbCrLf & "r_propsmaxdist 300" & vbCrLf & "r_rainradius 0" & vbCrLf & "r_rainsplashpercentage 0" & _
                      vbCrLf & "r_rootlod 3" & vbCrLf & "r_WaterDrawReflection 1" & vbCrLf & "rope_smooth 0" & vbCrLf & "rope_wind_dist 500" & vbCrLf & "r_3dsky 1" & vbCrLf & "r_DispUseStaticMeshes 1"
        End If
        ' Passing 200 here needs the 1.2 family factor, because even full points with factor 1
        ' give only 200 × 0.9 = 180.
        If totalpts > 200 Then

            'Settings for 200 total
            compile = "budget_show_history 1" & vbCrLf & "budget_history_range_ms 20" & vbCrLf & "budget_history_numsamplesvisible 1" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & "cl_phys_props_max 75" & vbCrLf & "cl_ragdoll_physics_enable 1" & vbCrLf & "cl_show_splashes 1" & vbCrLf & _
                      "cl_smooth 0" & vbCrLf & "fog_enable 0" & vbCrLf & "mat_bloom 1" & vbCrLf & "mat_clipz 0" & vbCrLf & "mat_fastspecular 1" & vbCrLf & "mat_mipmaptextures 1" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_specular 1" & vbCrLf & "mp_decals 400" & vbCrLf & "r_avglight 3" & vbCrLf & "r_decal_cullsize 0" & vbCrLf & "r_decals 1000" & vbCrLf & "r_lod -3" & vbCrLf & "r_propsmaxdist 1000" & vbCrLf & "r_rainradius 0" & vbCrLf & "r_rainsplashpercentage 0" & vbCrLf & "r_rootlod 4" & vbCrLf & "r_WaterDrawReflection 1" & vbCrLf & "rope_smooth 1" & vbCrLf & "rope_wind_dist 200" & vbCrLf & "r_3dsky 1 " & vbCrLf & "r_DispUseStaticMeshes 0"
        End If


    End Sub

    ''' <summary>
    ''' Uses the same overwrite cascade as WhichSwitches, with larger values and one more tier. The
    ''' last threshold is &gt;249 rather than &gt;250, so a total of exactly 250 reaches the top
    ''' block. With the 1.25 mode factor, totals run up to 300.
    ''' </summary>
    Sub WhichSwitchesQuality()

        If totalpts = 0 Then

            compile = "rope_wind_dist 100" & vbCrLf & "rope_smooth 0" & vbCrLf & "r_WaterDrawReflection 0" & vbCrLf & "r_rootlod 1" & vbCrLf & "r_rainsplashpercentage 0" & vbCrLf & "r_rainradius 0" & vbCrLf & "r_propsmaxdist 20" & vbCrLf & "r_lod -1" & vbCrLf & "r_decals 10" & vbCrLf & "r_decal_cullsize 1" & vbCrLf & "r_avglight 1" & vbCrLf & _
          "mp_decals 35" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_mipmaptextures 0" & vbCrLf & "mat_fastspecular 1" & vbCrLf & "mat_clipz 0" & vbCrLf & "mat_bloom 0" & vbCrLf & "fog_enable 0" & vbCrLf & "cl_smooth 0" & vbCrLf & "cl_show_splashes 0" & vbCrLf & "cl_ragdoll_physics_enable 0" & vbCrLf & "cl_phys_props_max 10" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & "budget_history_numsamplesvisible 0" & vbCrLf & "budget_history_range_ms 0" & vbCrLf & "budget_show_history 0" & vbCrLf & "r_DispUseStaticMeshes 0" & vbCrLf & "r_3dsky 0" & vbCrLf & "cl_c4dynamiclight 1"
            'Set Quality to below set
        End If
        If totalpts > 0 Then

            compile = "rope_wind_dist 150" & vbCrLf & "rope_smooth 0" & vbCrLf & "r_WaterDrawReflection 1" & vbCrLf & "r_rootlod 1" & vbCrLf & "r_rainsplashpercentage 0" & vbCrLf & "r_rainradius 0" & vbCrLf & "r_propsmaxdist 35" & vbCrLf & "r_lod -1" & vbCrLf & "r_decals 40" & vbCrLf & "r_decal_cullsize 1" & vbCrLf & "r_avglight 1" & vbCrLf & "mp_decals 65" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_mipmaptextures 0" & vbCrLf & "mat_fastspecular 1" & vbCrLf & "mat_clipz 0" & vbCrLf & "mat_bloom 0" & vbCrLf & "fog_enable 0" & vbCrLf & "cl_smooth 0" & vbCrLf & "cl_show_splashes 1" & vbCrLf & "cl_ragdoll_physics_enable 0" & vbCrLf & "cl_phys_props_max 20" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & "budget_history_numsamplesvisible 1" & vbCrLf & "budget_history_range_ms 10" & vbCrLf & "budget_show_history 1" & vbCrLf & "r_DispUseStaticMeshes 0" & vbCrLf & "r_3dsky 0" & vbCrLf & "cl_c4dynamiclight 1" 'Default Settings
        End If

        If totalpts > 50 Then
            'Settings for 50 total
            compile = "rope_wind_dist 300" & vbCrLf & "rope_smooth 0" & vbCrLf & "r_WaterDrawReflection 1" & vbCrLf & "r_rootlod 2" & vbCrLf & "r_rainsplashpercentage 0" & vbCrLf & "r_rainradius 0" & vbCrLf & "r_propsmaxdist 200" & vbCrLf & "r_lod -2" & vbCrLf & "r_decals 100" & vbCrLf & "r_decal_cullsize 1" & vbCrLf & "r_avglight 2" & vbCrLf & _
           "mp_decals 200" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_mipmaptextures 0" & vbCrLf & "mat_fastspecular 1" & vbCrLf & "mat_clipz 0" & vbCrLf & "mat_bloom 1" & vbCrLf & "fog_enable 0" & vbCrLf & "cl_smooth 0" & vbCrLf & "cl_show_splashes 1" & vbCrLf & "cl_ragdoll_physics_enable 1" & vbCrLf & "cl_phys_props_max 35" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & "budget_history_numsamplesvisible 1" & vbCrLf & "budget_history_range_ms 15" & vbCrLf & "budget_show_history 1" & vbCrLf & "r_DispUseStaticMeshes 0" & _
           vbCrLf & "r_3dsky 1" & vbCrLf & "cl_ragdoll_collide 1" & vbCrLf & "cl_c4dynamiclight 1"

        End If
        If totalpts > 100 Then
            'Settings for hundred total
            compile = "rope_wind_dist 500" & vbCrLf & "rope_smooth 1" & vbCrLf & "r_WaterDrawReflection 1" & vbCrLf & "r_rootlod 3" & vbCrLf & "r_rainsplashpercentage 20" & vbCrLf & "r_rainradius 300" & vbCrLf & "r_propsmaxdist 350" & vbCrLf & "r_lod -3" & vbCrLf & "r_decals 250" & vbCrLf & "r_decal_cullsize 0" & vbCrLf & _
                    "r_avglight 3" & vbCrLf & "mp_decals 400" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_mipmaptextures 0" & vbCrLf & "mat_fastspecular 0" & vbCrLf & "mat_clipz 1" & vbCrLf & "mat_bloom 1" & vbCrLf & "fog_enable 0" & vbCrLf & "cl_smooth .4" & vbCrLf & "cl_show_splashes 1" & vbCrLf & "cl_ragdoll_physics_enable 1" & vbCrLf & "cl_phys_props_max 70" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & "budget_history_numsamplesvisible 1" & vbCrLf & _
                    "budget_history_range_ms 15" & vbCrLf & "budget_show_history 1" & vbCrLf & "r_DispUseStaticMeshes 0" & vbCrLf & "r_3dsky 1" & vbCrLf & "cl_c4dynamiclight 1" & vbCrLf & "cl_ragdoll_collide 1" & vbCrLf & "cl_show_bloodspray 1"

        End If

        If totalpts > 150 Then
            'Settings for 150 total
            compile = "rope_wind_dist 1000" & vbCrLf & "rope_smooth 1" & vbCrLf & _
                                "r_WaterDrawReflection 1" & vbCrLf & "r_rootlod 4" & vbCrLf & "r_rainsplashpercentage 50" & vbCrLf & "r_rainradius 700" & vbCrLf & "r_propsmaxdist 600" & vbCrLf & "r_lod -4" & vbCrLf & "r_decals 700" & vbCrLf & "r_decal_cullsize 0" & vbCrLf & "r_avglight 3" & vbCrLf & _
                   "mp_decals 1000" & vbCrLf & "fog_enable_water_fog 0" & vbCrLf & "mat_mipmaptextures 1" & vbCrLf & "mat_fastspecular 0" & vbCrLf & "mat_clipz 1" & vbCrLf & "mat_bloom 1" & vbCrLf & "fog_enable 0" & vbCrLf & "cl_smooth .7" & vbCrLf & "cl_show_splashes 1" & vbCrLf & "cl_ragdoll_physics_enable 1" & vbCrLf & "cl_phys_props_max 150" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & "budget_history_numsamplesvisible 1" & vbCrLf & _
                   "budget_history_range_ms 15" & vbCrLf & "budget_show_history 1" & vbCrLf & "r_DispUseStaticMeshes 1" & vbCrLf & "r_3dsky 1" & vbCrLf & "cl_c4dynamiclight 1" & vbCrLf & "cl_ragdoll_collide 1" & vbCrLf & "cl_show_bloodspray 1"
        End If
        ' The earlier example total of 206.25 stops at this block: it passes 200 but not 249.
        If totalpts > 200 Then
            'Settings for 200 total
            compile = "rope_wind_dist 1500" & vbCrLf & "rope_smooth 1" & vbCrLf & "r_WaterDrawReflection 1" & vbCrLf & "r_rootlod 5" & vbCrLf & "r_rainsplashpercentage 75" & vbCrLf & "r_rainradius 1000" & vbCrLf & "r_propsmaxdist 1000" & vbCrLf & "r_lod -5" & vbCrLf _
                & "r_decals 1500" & vbCrLf & "r_decal_cullsize 0" & vbCrLf & "r_avglight 4" & vbCrLf & "mp_decals 2000" & vbCrLf & "fog_enable_water_fog 1" & vbCrLf & "mat_mipmaptextures 1" & vbCrLf & "mat_fastspecular 0" & vbCrLf & "mat_clipz 1" & vbCrLf & "mat_bloom 1" & vbCrLf & "fog_enable 1" & vbCrLf & "cl_smooth 1" & vbCrLf & "cl_show_splashes 1" & vbCrLf & "cl_ragdoll_physics_enable 1" & vbCrLf & "cl_phys_props_max 350" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & _
                "budget_history_numsamplesvisible 1" & vbCrLf & "budget_history_range_ms 15" & vbCrLf & "budget_show_history 1" & vbCrLf & "r_DispUseStaticMeshes 1" & vbCrLf & "r_3dsky 1" & vbCrLf & "cl_c4dynamiclight 1" & vbCrLf & "cl_ragdoll_collide 1" & vbCrLf & "cl_show_bloodspray 1"
        End If
        ' Reaching this block with the 1.25 factor takes a product of at least 200 before it; for
        ' example, full points (200) with factor 1 give exactly 250.
        If totalpts > 249 Then
            'Settings for 250 total
            compile = "rope_wind_dist 2000" & vbCrLf & "rope_smooth 1" & vbCrLf & "r_WaterDrawReflection 1" & vbCrLf & "r_rootlod 7" & vbCrLf & "r_rainsplashpercentage 100" & vbCrLf & "r_rainradius 1800" & vbCrLf & "r_propsmaxdist 1500" & vbCrLf & "r_lod -5" & vbCrLf & _
                "r_decals 2048" & vbCrLf & "r_decal_cullsize 0" & vbCrLf & "r_avglight 4" & vbCrLf & "mp_decals 3000" & vbCrLf & "fog_enable_water_fog 1" & vbCrLf & "mat_mipmaptextures 1" & vbCrLf & "mat_fastspecular 0" & vbCrLf & "mat_clipz 1" & vbCrLf & "mat_bloom 1" & vbCrLf & "fog_enable 1" & vbCrLf & "cl_smooth 1" & vbCrLf & "cl_show_splashes 1" & vbCrLf & "cl_ragdoll_physics_enable 1" & vbCrLf & "cl_phys_props_max 500" & vbCrLf & "cl_phys_props_enable 1" & vbCrLf & "budget_history_numsamplesvisible 1" & vbCrLf & _
                "budget_history_range_ms 15" & vbCrLf & "budget_show_history 1" & vbCrLf & "r_DispUseStaticMeshes 1" & vbCrLf & "r_3dsky 1" & vbCrLf & "cl_c4dynamiclight 1" & vbCrLf & "cl_ragdoll_collide 1" & vbCrLf & "cl_show_bloodspray 1"
        End If

    End Sub
#End Region
#Region " Buttons, Form1 Loads ETC "

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region
End Class
