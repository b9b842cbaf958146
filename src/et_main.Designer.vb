Partial Class et_main
    Inherits System.Windows.Forms.Form

    'The whole view: the tree's leaves and the tab pages share their texts, which tv_main_AfterSelect
    'matches to move a page from tc_hidden into tc_main.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim lo_muscle, lo_factor, lo_workout, lo_sheet As TreeNode
        Me.tsmi_exit = New ToolStripMenuItem("Exit")
        Me.tsmi_file = New ToolStripMenuItem("File", Nothing, Me.tsmi_exit)
        Me.tsmi_contents = New ToolStripMenuItem("Contents")
        Me.tsmi_website = New ToolStripMenuItem("Website")
        Me.tsmi_registration = New ToolStripMenuItem("Registration")
        Me.tsmi_about = New ToolStripMenuItem("About")
        Me.tsmi_help = New ToolStripMenuItem("Help", Nothing, Me.tsmi_contents, Me.tsmi_website, Me.tsmi_registration, Me.tsmi_about)
        Me.ms_main = New MenuStrip
        Me.ms_main.Items.AddRange(New ToolStripItem() {Me.tsmi_file, Me.tsmi_help})
        Me.tssl_main = New ToolStripStatusLabel
        Me.ss_main = New StatusStrip
        Me.ss_main.Items.Add(Me.tssl_main)
        Me.tv_main = New TreeView
        Me.tv_main.Dock = DockStyle.Fill
        Me.tv_main.HideSelection = False
        Me.tc_main = New TabControl
        Me.tc_main.Dock = DockStyle.Fill
        Me.tc_hidden = New TabControl
        Me.tc_hidden.Visible = False
        Me.spc_main = New SplitContainer
        Me.spc_main.Dock = DockStyle.Fill
        Me.spc_main.Panel1.Controls.Add(Me.tv_main)
        Me.spc_main.Panel2.Controls.Add(Me.tc_main)
        lo_muscle = Me.tv_main.Nodes.Add("Exercise").Nodes.Add("Muscle")
        lo_factor = Me.tv_main.Nodes.Add("Training").Nodes.Add("Factor")
        lo_workout = Me.tv_main.Nodes(1).Nodes.Add("Workout")
        lo_sheet = Me.tv_main.Nodes(1).Nodes.Add("Sheet")
        Me.tp_abdominals = f_page(lo_muscle, "Abdominals")
        Me.tp_back = f_page(lo_muscle, "Back")
        Me.tp_biceps = f_page(lo_muscle, "Biceps")
        Me.tp_calves = f_page(lo_muscle, "Calves")
        Me.tp_chest = f_page(lo_muscle, "Chest")
        Me.tp_forearms = f_page(lo_muscle, "Forearms")
        Me.tp_glutes_hips = f_page(lo_muscle, "Glutes & Hips")
        Me.tp_hamstrings = f_page(lo_muscle, "Hamstrings")
        Me.tp_quadriceps = f_page(lo_muscle, "Quadriceps")
        Me.tp_shoulders = f_page(lo_muscle, "Shoulders")
        Me.tp_trapezius = f_page(lo_muscle, "Trapezius")
        Me.tp_triceps = f_page(lo_muscle, "Triceps")
        Me.GroupBox1 = f_group(Me.tp_abdominals, "Bridging")
        Me.ll_abdominals_1_a = f_link(Me.GroupBox1, "Bridging Floor")
        Me.ll_abdominals_1_b = f_link(Me.GroupBox1, "Bridging Swiss Ball")
        Me.GroupBox2 = f_group(Me.tp_abdominals, "Crunches")
        Me.ll_abdominals_2_a = f_link(Me.GroupBox2, "Crunches Floor")
        Me.ll_abdominals_2_b = f_link(Me.GroupBox2, "Crunches Floor Weighted")
        Me.ll_abdominals_2_c = f_link(Me.GroupBox2, "Crunches Swiss Ball")
        Me.ll_abdominals_2_d = f_link(Me.GroupBox2, "Crunches Swiss Ball Weighted")
        Me.GroupBox3 = f_group(Me.tp_abdominals, "Decline Bench Crunch")
        Me.ll_abdominals_3_a = f_link(Me.GroupBox3, "Decline Bench Crunch")
        Me.GroupBox4 = f_group(Me.tp_abdominals, "Elbow to Knee Situp")
        Me.ll_abdominals_4_a = f_link(Me.GroupBox4, "Elbow to Knee Situp")
        Me.GroupBox5 = f_group(Me.tp_abdominals, "Hands to Knee Situp")
        Me.ll_abdominals_5_a = f_link(Me.GroupBox5, "Hands to Knee Situp")
        Me.GroupBox6 = f_group(Me.tp_abdominals, "Hands to Knee Oblique")
        Me.ll_abdominals_6_a = f_link(Me.GroupBox6, "Hands to Knee Oblique")
        Me.GroupBox7 = f_group(Me.tp_abdominals, "Hanging Knee Raise")
        Me.ll_abdominals_7_a = f_link(Me.GroupBox7, "Hanging Knee Raise Machine")
        Me.ll_abdominals_7_b = f_link(Me.GroupBox7, "Hanging Knee Raise Pullup Bar")
        Me.GroupBox8 = f_group(Me.tp_abdominals, "Hanging Leg Raise")
        Me.ll_abdominals_8_a = f_link(Me.GroupBox8, "Hanging Leg Raise Machine")
        Me.ll_abdominals_8_b = f_link(Me.GroupBox8, "Hanging Leg Raise Pullup Bar")
        Me.GroupBox9 = f_group(Me.tp_abdominals, "Hanging Twists")
        Me.ll_abdominals_9_a = f_link(Me.GroupBox9, "Hanging Twists Machine")
        Me.ll_abdominals_9_b = f_link(Me.GroupBox9, "Hanging Twists Pullup Bar")
        Me.GroupBox10 = f_group(Me.tp_abdominals, "Heel High Situp")
        Me.ll_abdominals_10_a = f_link(Me.GroupBox10, "Heel High Situp")
        Me.GroupBox11 = f_group(Me.tp_abdominals, "Hip Roll")
        Me.ll_abdominals_11_a = f_link(Me.GroupBox11, "Hip Roll Floor")
        Me.ll_abdominals_11_b = f_link(Me.GroupBox11, "Hip Roll Swiss Ball")
        Me.GroupBox12 = f_group(Me.tp_abdominals, "Jack Knife")
        Me.ll_abdominals_12_a = f_link(Me.GroupBox12, "Jack Knife Floor")
        Me.ll_abdominals_12_b = f_link(Me.GroupBox12, "Swiss Ball Prone Tuck")
        Me.GroupBox13 = f_group(Me.tp_abdominals, "Knees to Chest")
        Me.ll_abdominals_13_a = f_link(Me.GroupBox13, "Knees to Chest")
        Me.GroupBox14 = f_group(Me.tp_abdominals, "Knees to Side Obliques")
        Me.ll_abdominals_14_a = f_link(Me.GroupBox14, "Knees to Side Obliques")
        Me.GroupBox15 = f_group(Me.tp_abdominals, "Leg Raise")
        Me.ll_abdominals_15_a = f_link(Me.GroupBox15, "Leg Raise Floor")
        Me.ll_abdominals_15_b = f_link(Me.GroupBox15, "Leg Raise Incline Bench")
        Me.GroupBox16 = f_group(Me.tp_abdominals, "Lying Side Bend")
        Me.ll_abdominals_16_a = f_link(Me.GroupBox16, "Lying Side Bend")
        Me.GroupBox17 = f_group(Me.tp_abdominals, "Pulley Crunches")
        Me.ll_abdominals_17_a = f_link(Me.GroupBox17, "Pulley Crunches Bar")
        Me.ll_abdominals_17_b = f_link(Me.GroupBox17, "Pulley Crunches Rope")
        Me.GroupBox18 = f_group(Me.tp_abdominals, "Reverse Crunches")
        Me.ll_abdominals_18_a = f_link(Me.GroupBox18, "Reverse Crunches")
        Me.GroupBox19 = f_group(Me.tp_abdominals, "Seated Leg Tuck")
        Me.ll_abdominals_19_a = f_link(Me.GroupBox19, "Seated Leg Tuck")
        Me.GroupBox20 = f_group(Me.tp_abdominals, "Side Bends")
        Me.ll_abdominals_20_a = f_link(Me.GroupBox20, "Side Bends Cable")
        Me.ll_abdominals_20_b = f_link(Me.GroupBox20, "Side Bends Dumbbell")
        Me.GroupBox21 = f_group(Me.tp_abdominals, "Situp")
        Me.ll_abdominals_21_a = f_link(Me.GroupBox21, "Situp")
        Me.ll_abdominals_21_b = f_link(Me.GroupBox21, "Situp Weighted")
        Me.GroupBox22 = f_group(Me.tp_abdominals, "Static Abs")
        Me.ll_abdominals_22_a = f_link(Me.GroupBox22, "Static Abs Advanced")
        Me.ll_abdominals_22_b = f_link(Me.GroupBox22, "Static Abs Full")
        Me.ll_abdominals_22_c = f_link(Me.GroupBox22, "Static Abs Kneeling")
        Me.GroupBox23 = f_group(Me.tp_abdominals, "Swiss Ball Cable Crunches")
        Me.ll_abdominals_23_a = f_link(Me.GroupBox23, "Swiss Ball Cable Crunches")
        Me.GroupBox24 = f_group(Me.tp_abdominals, "Swiss Ball Oblique")
        Me.ll_abdominals_24_a = f_link(Me.GroupBox24, "Swiss Ball Oblique")
        Me.GroupBox25 = f_group(Me.tp_abdominals, "Twists")
        Me.ll_abdominals_25_a = f_link(Me.GroupBox25, "Twists Stick")
        Me.ll_abdominals_25_b = f_link(Me.GroupBox25, "Twists Weighted")
        Me.GroupBox26 = f_group(Me.tp_abdominals, "Twisting Situp")
        Me.ll_abdominals_26_a = f_link(Me.GroupBox26, "Twisting Situp")
        Me.GroupBox27 = f_group(Me.tp_back, "Back Extension")
        Me.ll_back_1_a = f_link(Me.GroupBox27, "Back Extension Floor")
        Me.ll_back_1_b = f_link(Me.GroupBox27, "Back Extension Machine")
        Me.ll_back_1_c = f_link(Me.GroupBox27, "Back Extension Supermans")
        Me.GroupBox28 = f_group(Me.tp_back, "Bent Over Row")
        Me.ll_back_2_a = f_link(Me.GroupBox28, "Bent Over Row Barbell")
        Me.ll_back_2_b = f_link(Me.GroupBox28, "Bent Over Row Dumbbell")
        Me.GroupBox29 = f_group(Me.tp_back, "Bridging")
        Me.ll_back_3_a = f_link(Me.GroupBox29, "Bridging Floor")
        Me.ll_back_3_b = f_link(Me.GroupBox29, "Bridging Swiss Ball")
        Me.GroupBox30 = f_group(Me.tp_back, "Flat Bench Row")
        Me.ll_back_4_a = f_link(Me.GroupBox30, "Flat Bench Row Barbell")
        Me.ll_back_4_b = f_link(Me.GroupBox30, "Flat Bench Row Dumbbell")
        Me.GroupBox31 = f_group(Me.tp_back, "Incline Bench Row")
        Me.ll_back_5_a = f_link(Me.GroupBox31, "Incline Bench Row Barbell")
        Me.ll_back_5_b = f_link(Me.GroupBox31, "Incline Bench Row Dumbbell")
        Me.GroupBox32 = f_group(Me.tp_back, "Lateral Pulldown")
        Me.ll_back_6_a = f_link(Me.GroupBox32, "Lateral Pulldown Medium Grip")
        Me.ll_back_6_b = f_link(Me.GroupBox32, "Lateral Pulldown Reverse Grip")
        Me.ll_back_6_c = f_link(Me.GroupBox32, "Lateral Pulldown Wide Grip")
        Me.GroupBox33 = f_group(Me.tp_back, "One Arm Dumbbell Rows")
        Me.ll_back_7_a = f_link(Me.GroupBox33, "One Arm Dumbbell Rows")
        Me.GroupBox34 = f_group(Me.tp_back, "Pullup to Chest")
        Me.ll_back_8_a = f_link(Me.GroupBox34, "Pullup to Chest Close Grip")
        Me.ll_back_8_b = f_link(Me.GroupBox34, "Pullup to Chest Close Grip Weighted")
        Me.ll_back_8_c = f_link(Me.GroupBox34, "Pullup to Chest Wide Grip")
        Me.ll_back_8_d = f_link(Me.GroupBox34, "Pullup to Chest Wide Grip Weighted")
        Me.GroupBox35 = f_group(Me.tp_back, "Seated Cable Row")
        Me.ll_back_9_a = f_link(Me.GroupBox35, "Seated Cable Row Both Arms")
        Me.ll_back_9_b = f_link(Me.GroupBox35, "Seated Cable Row Single Arm")
        Me.GroupBox36 = f_group(Me.tp_back, "Straight Arm Pulldown")
        Me.ll_back_10_a = f_link(Me.GroupBox36, "Straight Arm Pulldown")
        Me.GroupBox37 = f_group(Me.tp_back, "Straight Arm Cable Pullover")
        Me.ll_back_11_a = f_link(Me.GroupBox37, "Straight Arm Cable Pullover")
        Me.GroupBox38 = f_group(Me.tp_back, "Straight Back Deadlifts")
        Me.ll_back_12_a = f_link(Me.GroupBox38, "Straight Back Deadlifts")
        Me.GroupBox39 = f_group(Me.tp_back, "Straight Legged Deadlifts")
        Me.ll_back_13_a = f_link(Me.GroupBox39, "Straight Legged Deadlifts")
        Me.GroupBox40 = f_group(Me.tp_back, "T-Bar Row")
        Me.ll_back_14_a = f_link(Me.GroupBox40, "T-Bar Row")
        Me.GroupBox41 = f_group(Me.tp_back, "Upright Row")
        Me.ll_back_15_a = f_link(Me.GroupBox41, "Upright Row Barbell")
        Me.ll_back_15_b = f_link(Me.GroupBox41, "Upright Row Cable")
        Me.ll_back_15_c = f_link(Me.GroupBox41, "Upright Row Dumbbell")
        Me.GroupBox42 = f_group(Me.tp_back, "Vertical Seated Machine Row")
        Me.ll_back_16_a = f_link(Me.GroupBox42, "Vertical Seated Machine Row")
        Me.GroupBox43 = f_group(Me.tp_biceps, "Alternate Dumbbell Curl")
        Me.ll_biceps_1_a = f_link(Me.GroupBox43, "Alternate Dumbbell Curl Seated")
        Me.ll_biceps_1_b = f_link(Me.GroupBox43, "Alternate Dumbbell Curl")
        Me.GroupBox44 = f_group(Me.tp_biceps, "Bicep Curl")
        Me.ll_biceps_2_a = f_link(Me.GroupBox44, "Bicep Curl Barbell")
        Me.ll_biceps_2_b = f_link(Me.GroupBox44, "Bicep Curl Cable")
        Me.ll_biceps_2_c = f_link(Me.GroupBox44, "Bicep Curl Dumbbell")
        Me.GroupBox45 = f_group(Me.tp_biceps, "Concentrated Curl")
        Me.ll_biceps_3_a = f_link(Me.GroupBox45, "Concentrated Curl Seated")
        Me.ll_biceps_3_b = f_link(Me.GroupBox45, "Concentrated Curl Standing")
        Me.GroupBox46 = f_group(Me.tp_biceps, "Hammer Curl")
        Me.ll_biceps_4_a = f_link(Me.GroupBox46, "Hammer Curl Seated")
        Me.ll_biceps_4_b = f_link(Me.GroupBox46, "Hammer Curl Seated Single")
        Me.ll_biceps_4_c = f_link(Me.GroupBox46, "Hammer Curl Standing")
        Me.ll_biceps_4_d = f_link(Me.GroupBox46, "Hammer Curl Standing Single")
        Me.GroupBox47 = f_group(Me.tp_biceps, "Inclined Bench Dumbbell Curl")
        Me.ll_biceps_5_a = f_link(Me.GroupBox47, "Inclined Bench Dumbbell Curl")
        Me.ll_biceps_5_b = f_link(Me.GroupBox47, "Inclined Bench Dumbbell Curl Hammer Down")
        Me.GroupBox48 = f_group(Me.tp_biceps, "Preacher Curl")
        Me.ll_biceps_6_a = f_link(Me.GroupBox48, "Preacher Curl Barbell")
        Me.ll_biceps_6_b = f_link(Me.GroupBox48, "Preacher Curl Dumbbell")
        Me.GroupBox49 = f_group(Me.tp_biceps, "Reverse Grip")
        Me.ll_biceps_7_a = f_link(Me.GroupBox49, "Reverse Grip Barbell")
        Me.ll_biceps_7_b = f_link(Me.GroupBox49, "Reverse Grip Dumbbell")
        Me.GroupBox50 = f_group(Me.tp_biceps, "Single Arm Incline")
        Me.ll_biceps_8_a = f_link(Me.GroupBox50, "Single Arm Incline Cable")
        Me.ll_biceps_8_b = f_link(Me.GroupBox50, "Single Arm Incline Dumbbell")
        Me.GroupBox51 = f_group(Me.tp_calves, "Dumbbell Calf Raise Single Leg")
        Me.ll_calves_1_a = f_link(Me.GroupBox51, "Dumbbell Calf Raise Single Leg")
        Me.GroupBox52 = f_group(Me.tp_calves, "Leg Press Calf Raise")
        Me.ll_calves_2_a = f_link(Me.GroupBox52, "Leg Press Calf Raise Both Legs")
        Me.ll_calves_2_b = f_link(Me.GroupBox52, "Leg Press Calf Raise Single Leg")
        Me.GroupBox53 = f_group(Me.tp_calves, "Seated Calf Raise")
        Me.ll_calves_3_a = f_link(Me.GroupBox53, "Seated Calf Raise Machine")
        Me.ll_calves_3_b = f_link(Me.GroupBox53, "Seated Calf Raise Flat Bench")
        Me.GroupBox54 = f_group(Me.tp_calves, "Standing Calf Raise")
        Me.ll_calves_4_a = f_link(Me.GroupBox54, "Standing Calf Raise Both Legs")
        Me.ll_calves_4_b = f_link(Me.GroupBox54, "Standing Calf Raise Single Leg")
        Me.GroupBox59 = f_group(Me.tp_chest, "Cable Crossover")
        Me.ll_chest_1_a = f_link(Me.GroupBox59, "Cable Crossover")
        Me.GroupBox60 = f_group(Me.tp_chest, "Decline Flyes")
        Me.ll_chest_2_a = f_link(Me.GroupBox60, "Decline Flyes Cable")
        Me.ll_chest_2_b = f_link(Me.GroupBox60, "Decline Flyes Dumbbell")
        Me.GroupBox61 = f_group(Me.tp_chest, "Decline Press")
        Me.ll_chest_3_a = f_link(Me.GroupBox61, "Decline Press Barbell")
        Me.ll_chest_3_b = f_link(Me.GroupBox61, "Decline Press Dumbbell")
        Me.GroupBox62 = f_group(Me.tp_chest, "Flat Flyes")
        Me.ll_chest_4_a = f_link(Me.GroupBox62, "Flat Flyes Cable")
        Me.ll_chest_4_b = f_link(Me.GroupBox62, "Flat Flyes Dumbbell")
        Me.ll_chest_4_c = f_link(Me.GroupBox62, "Flat Flyes Swiss Ball Cable")
        Me.ll_chest_4_d = f_link(Me.GroupBox62, "Flat Flyes Swiss Ball Dumbbell")
        Me.GroupBox63 = f_group(Me.tp_chest, "Flat Press")
        Me.ll_chest_5_a = f_link(Me.GroupBox63, "Flat Press Barbell")
        Me.ll_chest_5_b = f_link(Me.GroupBox63, "Flat Press Dumbbell")
        Me.ll_chest_5_c = f_link(Me.GroupBox63, "Flat Press Swiss Ball Barbell")
        Me.ll_chest_5_d = f_link(Me.GroupBox63, "Flat Press Swiss Ball Dumbbell")
        Me.GroupBox64 = f_group(Me.tp_chest, "Incline Flyes")
        Me.ll_chest_6_a = f_link(Me.GroupBox64, "Incline Flyes Cable")
        Me.ll_chest_6_b = f_link(Me.GroupBox64, "Incline Flyes Dumbbell")
        Me.GroupBox65 = f_group(Me.tp_chest, "Incline Press")
        Me.ll_chest_7_a = f_link(Me.GroupBox65, "Incline Press Barbell")
        Me.ll_chest_7_b = f_link(Me.GroupBox65, "Incline Press Dumbbell")
        Me.GroupBox66 = f_group(Me.tp_chest, "Machine Dip")
        Me.ll_chest_8_a = f_link(Me.GroupBox66, "Machine Dip Body Weight")
        Me.ll_chest_8_b = f_link(Me.GroupBox66, "Machine Dip Dumbbell")
        Me.ll_chest_8_c = f_link(Me.GroupBox66, "Machine Dip Weight Belt")
        Me.GroupBox67 = f_group(Me.tp_chest, "Pec Deck Flyes")
        Me.ll_chest_9_a = f_link(Me.GroupBox67, "Pec Deck Flyes")
        Me.GroupBox68 = f_group(Me.tp_chest, "Press Up")
        Me.ll_chest_10_a = f_link(Me.GroupBox68, "Press Up Floor")
        Me.ll_chest_10_b = f_link(Me.GroupBox68, "Press Up Kneeling")
        Me.ll_chest_10_c = f_link(Me.GroupBox68, "Press Up Swiss Ball")
        Me.GroupBox69 = f_group(Me.tp_chest, "Seated Chest Machine")
        Me.ll_chest_11_a = f_link(Me.GroupBox69, "Seated Chest Machine")
        Me.GroupBox123 = f_group(Me.tp_forearms, "Arm Extension")
        Me.ll_forearms_1_a = f_link(Me.GroupBox123, "Arm Extension")
        Me.GroupBox55 = f_group(Me.tp_forearms, "Arm Rotation")
        Me.ll_forearms_2_a = f_link(Me.GroupBox55, "Arm Rotation")
        Me.GroupBox56 = f_group(Me.tp_forearms, "Seated Wrist Curl")
        Me.ll_forearms_3_a = f_link(Me.GroupBox56, "Seated Wrist Curl Barbell")
        Me.ll_forearms_3_b = f_link(Me.GroupBox56, "Seated Wrist Curl Dumbbell")
        Me.GroupBox57 = f_group(Me.tp_forearms, "Seated Wrist Reversal")
        Me.ll_forearms_4_a = f_link(Me.GroupBox57, "Seated Wrist Reversal Barbell")
        Me.ll_forearms_4_b = f_link(Me.GroupBox57, "Seated Wrist Reversal Dumbbell")
        Me.GroupBox58 = f_group(Me.tp_forearms, "Standing Reverse Curl")
        Me.ll_forearms_5_a = f_link(Me.GroupBox58, "Standing Reverse Curl Barbell")
        Me.ll_forearms_5_b = f_link(Me.GroupBox58, "Standing Reverse Curl Dumbbell")
        Me.GroupBox70 = f_group(Me.tp_glutes_hips, "Alternate Lunge")
        Me.ll_glutes_hips_1_a = f_link(Me.GroupBox70, "Alternate Lunge Barbell")
        Me.ll_glutes_hips_1_b = f_link(Me.GroupBox70, "Alternate Lunge Body Weight")
        Me.ll_glutes_hips_1_c = f_link(Me.GroupBox70, "Alternate Lunge Dumbbell")
        Me.GroupBox71 = f_group(Me.tp_glutes_hips, "Bent Leg Raise")
        Me.ll_glutes_hips_2_a = f_link(Me.GroupBox71, "Bent Leg Raise")
        Me.GroupBox72 = f_group(Me.tp_glutes_hips, "Hip Extensors")
        Me.ll_glutes_hips_3_a = f_link(Me.GroupBox72, "Hip Extensors")
        Me.GroupBox73 = f_group(Me.tp_glutes_hips, "Pulley Abduction")
        Me.ll_glutes_hips_4_a = f_link(Me.GroupBox73, "Pulley Abduction")
        Me.GroupBox74 = f_group(Me.tp_glutes_hips, "Squats")
        Me.ll_glutes_hips_5_a = f_link(Me.GroupBox74, "Squats Back")
        Me.ll_glutes_hips_5_b = f_link(Me.GroupBox74, "Squats Front")
        Me.GroupBox75 = f_group(Me.tp_glutes_hips, "Standing Leg Curl Machine")
        Me.ll_glutes_hips_6_a = f_link(Me.GroupBox75, "Standing Leg Curl Machine")
        Me.GroupBox76 = f_group(Me.tp_glutes_hips, "Standing Rear Squats")
        Me.ll_glutes_hips_7_a = f_link(Me.GroupBox76, "Standing Rear Squats")
        Me.GroupBox77 = f_group(Me.tp_glutes_hips, "Statinary Lunge")
        Me.ll_glutes_hips_8_a = f_link(Me.GroupBox77, "Statinary Lunge Barbell")
        Me.ll_glutes_hips_8_b = f_link(Me.GroupBox77, "Statinary Lunge Body Weight")
        Me.ll_glutes_hips_8_c = f_link(Me.GroupBox77, "Statinary Lunge Dumbbell")
        Me.GroupBox78 = f_group(Me.tp_glutes_hips, "Straight Back Deadlifts")
        Me.ll_glutes_hips_9_a = f_link(Me.GroupBox78, "Straight Back Deadlifts")
        Me.GroupBox79 = f_group(Me.tp_hamstrings, "Lying Leg Curl")
        Me.ll_hamstrings_1_a = f_link(Me.GroupBox79, "Lying Leg Curl Both Legs")
        Me.ll_hamstrings_1_b = f_link(Me.GroupBox79, "Lying Leg Curl Single Leg")
        Me.GroupBox80 = f_group(Me.tp_hamstrings, "Seated Leg Curl")
        Me.ll_hamstrings_2_a = f_link(Me.GroupBox80, "Seated Leg Curl Both Legs")
        Me.ll_hamstrings_2_b = f_link(Me.GroupBox80, "Seated Leg Curl Single Leg")
        Me.GroupBox81 = f_group(Me.tp_hamstrings, "Cable Pull")
        Me.ll_hamstrings_3_a = f_link(Me.GroupBox81, "Cable Pull")
        Me.GroupBox82 = f_group(Me.tp_hamstrings, "Straight Legged Deadlifts")
        Me.ll_hamstrings_4_a = f_link(Me.GroupBox82, "Straight Legged Deadlifts")
        Me.GroupBox83 = f_group(Me.tp_quadriceps, "Alternate Lunge")
        Me.ll_quadriceps_1a = f_link(Me.GroupBox83, "Alternate Lunge Barbell")
        Me.ll_quadriceps_1_b = f_link(Me.GroupBox83, "Alternate Lunge Body Weight")
        Me.ll_quadriceps_1_c = f_link(Me.GroupBox83, "Alternate Lunge Dumbbell")
        Me.GroupBox84 = f_group(Me.tp_quadriceps, "Hack Squats")
        Me.ll_quadriceps_2_a = f_link(Me.GroupBox84, "Hack Squats")
        Me.GroupBox85 = f_group(Me.tp_quadriceps, "Hip Abduction Machine")
        Me.ll_quadriceps_3_a = f_link(Me.GroupBox85, "Hip Abduction Machine")
        Me.GroupBox86 = f_group(Me.tp_quadriceps, "Hip Adduction Machine")
        Me.ll_quadriceps_4_a = f_link(Me.GroupBox86, "Hip Adduction Machine")
        Me.GroupBox87 = f_group(Me.tp_quadriceps, "Leg Extension")
        Me.ll_quadriceps_5_a = f_link(Me.GroupBox87, "Leg Extension Both Legs")
        Me.ll_quadriceps_5_b = f_link(Me.GroupBox87, "Leg Extension Single Leg")
        Me.GroupBox88 = f_group(Me.tp_quadriceps, "Leg Press")
        Me.ll_quadriceps_6_a = f_link(Me.GroupBox88, "Leg Press Both Legs")
        Me.ll_quadriceps_6_b = f_link(Me.GroupBox88, "Leg Press Single Leg")
        Me.GroupBox90 = f_group(Me.tp_quadriceps, "Pulley Adduction")
        Me.ll_quadriceps_7_a = f_link(Me.GroupBox90, "Pulley Adduction")
        Me.GroupBox91 = f_group(Me.tp_quadriceps, "Squats")
        Me.ll_quadriceps_8_a = f_link(Me.GroupBox91, "Squats Back")
        Me.ll_quadriceps_8_b = f_link(Me.GroupBox91, "Squats Front")
        Me.GroupBox92 = f_group(Me.tp_quadriceps, "Stationary Jump")
        Me.ll_quadriceps_9_a = f_link(Me.GroupBox92, "Stationary Jump")
        Me.GroupBox93 = f_group(Me.tp_quadriceps, "Stationary Lunge")
        Me.ll_quadriceps_10_a = f_link(Me.GroupBox93, "Stationary Lunge Barbell")
        Me.ll_quadriceps_10_b = f_link(Me.GroupBox93, "Stationary Lunge Body Weight")
        Me.ll_quadriceps_10_c = f_link(Me.GroupBox93, "Stationary Lunge Dumbbell")
        Me.GroupBox94 = f_group(Me.tp_quadriceps, "Step Up")
        Me.ll_quadriceps_11_a = f_link(Me.GroupBox94, "Step Up Barbell")
        Me.ll_quadriceps_11_b = f_link(Me.GroupBox94, "Step Up Body Weight")
        Me.ll_quadriceps_11_c = f_link(Me.GroupBox94, "Step Up Dumbbell")
        Me.GroupBox95 = f_group(Me.tp_shoulders, "Arnold Press")
        Me.ll_shoulders_1_a = f_link(Me.GroupBox95, "Arnold Press Seated")
        Me.ll_shoulders_1_b = f_link(Me.GroupBox95, "Arnold Press Swiss Ball")
        Me.GroupBox96 = f_group(Me.tp_shoulders, "Bent Over Raise")
        Me.ll_shoulders_2_a = f_link(Me.GroupBox96, "Bent Over Raise Seated")
        Me.ll_shoulders_2_b = f_link(Me.GroupBox96, "Bent Over Raise Standing")
        Me.GroupBox97 = f_group(Me.tp_shoulders, "Breast Stroke")
        Me.ll_shoulders_3_a = f_link(Me.GroupBox97, "Breast Stroke")
        Me.GroupBox98 = f_group(Me.tp_shoulders, "Cable Crossover Raises")
        Me.ll_shoulders_4_a = f_link(Me.GroupBox98, "Cable Crossover Raises")
        Me.GroupBox99 = f_group(Me.tp_shoulders, "Curl Press")
        Me.ll_shoulders_5_a = f_link(Me.GroupBox99, "Curl Press")
        Me.GroupBox100 = f_group(Me.tp_shoulders, "Front Raise")
        Me.ll_shoulders_6_a = f_link(Me.GroupBox100, "Front Raise Cable")
        Me.ll_shoulders_6_b = f_link(Me.GroupBox100, "Front Raise Dumbbell")
        Me.ll_shoulders_6_c = f_link(Me.GroupBox100, "Front Raise Single")
        Me.GroupBox101 = f_group(Me.tp_shoulders, "Military Press")
        Me.ll_shoulders_7_a = f_link(Me.GroupBox101, "Military Press Seated")
        Me.ll_shoulders_7_b = f_link(Me.GroupBox101, "Military Press Standing")
        Me.GroupBox102 = f_group(Me.tp_shoulders, "Press Up")
        Me.ll_shoulders_8_a = f_link(Me.GroupBox102, "Press Up Floor")
        Me.ll_shoulders_8_b = f_link(Me.GroupBox102, "Press Up Kneeling")
        Me.ll_shoulders_8_c = f_link(Me.GroupBox102, "Press Up Swiss Ball")
        Me.GroupBox103 = f_group(Me.tp_shoulders, "Push Press")
        Me.ll_shoulders_9_a = f_link(Me.GroupBox103, "Push Press Barbell")
        Me.ll_shoulders_9_b = f_link(Me.GroupBox103, "Push Press Dumbbell")
        Me.GroupBox104 = f_group(Me.tp_shoulders, "Rotator Cuff")
        Me.ll_shoulders_10_a = f_link(Me.GroupBox104, "Rotator Cuff Cable")
        Me.ll_shoulders_10_b = f_link(Me.GroupBox104, "Rotator Cuff Dumbbell")
        Me.GroupBox105 = f_group(Me.tp_shoulders, "Shoulder Press")
        Me.ll_shoulders_11_a = f_link(Me.GroupBox105, "Shoulder Press Machine")
        Me.ll_shoulders_11_b = f_link(Me.GroupBox105, "Shoulder Press Seated Dumbbell")
        Me.ll_shoulders_11_c = f_link(Me.GroupBox105, "Shoulder Press Seated Dumbbell Single")
        Me.ll_shoulders_11_d = f_link(Me.GroupBox105, "Shoulder Press Swiss Ball")
        Me.ll_shoulders_11_e = f_link(Me.GroupBox105, "Shoulder Press Swiss Ball Single")
        Me.GroupBox106 = f_group(Me.tp_shoulders, "Shrugs")
        Me.ll_shoulders_12_a = f_link(Me.GroupBox106, "Shrugs Barbell")
        Me.ll_shoulders_12_b = f_link(Me.GroupBox106, "Shrugs Dumbbell")
        Me.GroupBox107 = f_group(Me.tp_shoulders, "Side Lateral Raise Machine")
        Me.ll_shoulders_13_a = f_link(Me.GroupBox107, "Side Lateral Raise Machine")
        Me.GroupBox108 = f_group(Me.tp_shoulders, "Side Raise")
        Me.ll_shoulders_14_a = f_link(Me.GroupBox108, "Side Raise Cable")
        Me.ll_shoulders_14_b = f_link(Me.GroupBox108, "Side Raise Seated Dumbbell")
        Me.ll_shoulders_14_c = f_link(Me.GroupBox108, "Side Raise Seated Dumbbell Single")
        Me.ll_shoulders_14_d = f_link(Me.GroupBox108, "Side Raise Standing Dumbbell")
        Me.ll_shoulders_14_e = f_link(Me.GroupBox108, "Side Raise Standing Dumbbell Single")
        Me.ll_shoulders_14_f = f_link(Me.GroupBox108, "Side Raise Swiss Ball")
        Me.GroupBox109 = f_group(Me.tp_shoulders, "Upright Row")
        Me.ll_shoulders_15_a = f_link(Me.GroupBox109, "Upright Row Barbell")
        Me.ll_shoulders_15_b = f_link(Me.GroupBox109, "Upright Row Cable")
        Me.ll_shoulders_15_c = f_link(Me.GroupBox109, "Upright Row Dumbbell")
        Me.GroupBox110 = f_group(Me.tp_trapezius, "Shrugs")
        Me.ll_trapezius_1_a = f_link(Me.GroupBox110, "Shrugs Barbell")
        Me.ll_trapezius_1_b = f_link(Me.GroupBox110, "Shrugs Dumbbell")
        Me.GroupBox111 = f_group(Me.tp_trapezius, "Upright Row")
        Me.ll_trapezius_2_a = f_link(Me.GroupBox111, "Upright Row Barbell")
        Me.ll_trapezius_2_b = f_link(Me.GroupBox111, "Upright Row Cable")
        Me.ll_trapezius_2_c = f_link(Me.GroupBox111, "Upright Row Dumbbell")
        Me.GroupBox112 = f_group(Me.tp_triceps, "Close Grip Bench Press")
        Me.ll_triceps_1_a = f_link(Me.GroupBox112, "Close Grip Bench Press")
        Me.GroupBox113 = f_group(Me.tp_triceps, "Decline Tricep Extension")
        Me.ll_triceps_2_a = f_link(Me.GroupBox113, "Decline Tricep Extension Barbell")
        Me.ll_triceps_2_b = f_link(Me.GroupBox113, "Decline Tricep Extension Dumbbell")
        Me.GroupBox114 = f_group(Me.tp_triceps, "Tricep Extension")
        Me.ll_triceps_3_a = f_link(Me.GroupBox114, "Tricep Extension Barbell")
        Me.ll_triceps_3_b = f_link(Me.GroupBox114, "Tricep Extension Dumbbell")
        Me.GroupBox115 = f_group(Me.tp_triceps, "Lying Tricep Extension")
        Me.ll_triceps_4_a = f_link(Me.GroupBox115, "Lying Tricep Extension Barbell")
        Me.ll_triceps_4_b = f_link(Me.GroupBox115, "Lying Tricep Extension Dumbbell")
        Me.GroupBox116 = f_group(Me.tp_triceps, "Machine Dip")
        Me.ll_triceps_5_a = f_link(Me.GroupBox116, "Machine Dip Body Weight")
        Me.ll_triceps_5_b = f_link(Me.GroupBox116, "Machine Dip Dumbbell")
        Me.ll_triceps_5_c = f_link(Me.GroupBox116, "Machine Dip Weight Belt")
        Me.GroupBox117 = f_group(Me.tp_triceps, "Single Arm Extension")
        Me.ll_triceps_6_a = f_link(Me.GroupBox117, "Single Arm Extension Cable")
        Me.ll_triceps_6_b = f_link(Me.GroupBox117, "Single Arm Extension Dumbbell")
        Me.GroupBox118 = f_group(Me.tp_triceps, "Tricep Dip")
        Me.ll_triceps_7_a = f_link(Me.GroupBox118, "Tricep Dip Body Weight")
        Me.ll_triceps_7_b = f_link(Me.GroupBox118, "Tricep Dip Weighted")
        Me.GroupBox119 = f_group(Me.tp_triceps, "Kickback")
        Me.ll_triceps_8_a = f_link(Me.GroupBox119, "Kickback Cable")
        Me.ll_triceps_8_b = f_link(Me.GroupBox119, "Kickback Dumbbell")
        Me.GroupBox120 = f_group(Me.tp_triceps, "Tricep Pushdown Palms")
        Me.ll_triceps_9_a = f_link(Me.GroupBox120, "Tricep Pushdown Palms Down")
        Me.ll_triceps_9_b = f_link(Me.GroupBox120, "Tricep Pushdown Palms Up")
        Me.GroupBox121 = f_group(Me.tp_triceps, "Tricep Overhead Pull")
        Me.ll_triceps_10_a = f_link(Me.GroupBox121, "Tricep Overhead Pull Straight")
        Me.ll_triceps_10_b = f_link(Me.GroupBox121, "Tricep Overhead Pull Outwards")
        Me.GroupBox122 = f_group(Me.tp_triceps, "Tricep Pulldown Rope")
        Me.ll_triceps_11_a = f_link(Me.GroupBox122, "Tricep Pulldown Rope Standing")
        Me.ll_triceps_11_b = f_link(Me.GroupBox122, "Tricep Pulldown Rope Kneeling")
        Me.tp_heart_rate_chart = f_page(lo_factor, "Heart Rate Chart")
        Me.wb_heart_rate_chart = f_browser(Me.tp_heart_rate_chart)
        p_print_button(Me.tp_heart_rate_chart, AddressOf btn_heart_rate_chart_Click)
        Me.tp_target_training = f_page(lo_factor, "Target Training")
        Me.wb_target_training = f_browser(Me.tp_target_training)
        p_print_button(Me.tp_target_training, AddressOf btn_target_training_Click)
        Me.tp_recovery = f_page(lo_factor, "Recovery")
        Me.wb_recovery = f_browser(Me.tp_recovery)
        p_print_button(Me.tp_recovery, AddressOf btn_recovery_Click)
        Me.tp_training_factors = f_page(lo_factor, "Training Factors")
        Me.wb_training_factors = f_browser(Me.tp_training_factors)
        p_print_button(Me.tp_training_factors, AddressOf btn_training_factors_Click)
        Me.tp_4_week_cycle = f_page(lo_workout, "4 Week Cycle")
        Me.wb_4_week_cycle = f_browser(Me.tp_4_week_cycle)
        Me.tp_compound_set = f_page(lo_workout, "Compound Set")
        Me.wb_compound_set = f_browser(Me.tp_compound_set)
        Me.tp_fat_loss = f_page(lo_workout, "Fat Loss")
        Me.wb_fat_loss = f_browser(Me.tp_fat_loss)
        Me.tp_jump_set = f_page(lo_workout, "Jump Set")
        Me.wb_jump_set = f_browser(Me.tp_jump_set)
        Me.tp_mens_workout = f_page(lo_workout, "Men's Workout")
        Me.wb_mens_workout = f_browser(Me.tp_mens_workout)
        Me.tp_muscle_gain = f_page(lo_workout, "Muscle Gain")
        Me.wb_muscle_gain = f_browser(Me.tp_muscle_gain)
        Me.tp_sample_routine = f_page(lo_workout, "Sample Routine")
        Me.wb_sample_routine = f_browser(Me.tp_sample_routine)
        Me.tp_super_set = f_page(lo_workout, "Super Set")
        Me.wb_super_set = f_browser(Me.tp_super_set)
        Me.tp_womens_mass = f_page(lo_workout, "Women's Mass")
        Me.wb_womens_mass = f_browser(Me.tp_womens_mass)
        Me.tp_womens_workout = f_page(lo_workout, "Women's Workout")
        Me.wb_womens_workout = f_browser(Me.tp_womens_workout)
        Me.tp_4_week_cycle_sht = f_page(lo_sheet, "4 Week Cycle Sht")
        Me.wb_4_week_cycle_sht = f_browser(Me.tp_4_week_cycle_sht)
        Me.tp_compound_set_sht = f_page(lo_sheet, "Compound Set Sht")
        Me.wb_compound_set_sht = f_browser(Me.tp_compound_set_sht)
        Me.tp_fat_loss_sht = f_page(lo_sheet, "Fat Loss Sht")
        Me.wb_fat_loss_sht = f_browser(Me.tp_fat_loss_sht)
        Me.tp_jump_set_sht = f_page(lo_sheet, "Jump Set Sht")
        Me.wb_jump_set_sht = f_browser(Me.tp_jump_set_sht)
        Me.tp_mens_workout_sht = f_page(lo_sheet, "Men's Workout Sht")
        Me.wb_mens_workout_sht = f_browser(Me.tp_mens_workout_sht)
        Me.tp_muscle_gain_sht = f_page(lo_sheet, "Muscle Gain Sht")
        Me.wb_muscle_gain_sht = f_browser(Me.tp_muscle_gain_sht)
        Me.tp_sample_routine_sht = f_page(lo_sheet, "Sample Routine Sht")
        Me.wb_sample_routine_sht = f_browser(Me.tp_sample_routine_sht)
        Me.tp_super_set_sht = f_page(lo_sheet, "Super Set Sht")
        Me.wb_super_set_sht = f_browser(Me.tp_super_set_sht)
        Me.tp_womens_mass_sht = f_page(lo_sheet, "Women's Mass Sht")
        Me.wb_womens_mass_sht = f_browser(Me.tp_womens_mass_sht)
        Me.tp_womens_workout_sht = f_page(lo_sheet, "Women's Workout Sht")
        Me.wb_womens_workout_sht = f_browser(Me.tp_womens_workout_sht)
        Me.ClientSize = New Size(800, 600)
        Me.Controls.Add(Me.spc_main)
        Me.Controls.Add(Me.tc_hidden)
        Me.Controls.Add(Me.ss_main)
        Me.Controls.Add(Me.ms_main)
        Me.MainMenuStrip = Me.ms_main
        Me.Text = "Exercise & Training"
    End Sub

    'A tab page kept in tc_hidden, with a leaf of the same text under ao_node.
    Private Function f_page(ByVal ao_node As TreeNode, ByVal as_text As String) As TabPage
        Dim lo_page As New TabPage(as_text)

        lo_page.AutoScroll = True
        ao_node.Nodes.Add(as_text)
        Me.tc_hidden.TabPages.Add(lo_page)
        Return lo_page
    End Function

    Private Function f_browser(ByVal ao_page As TabPage) As WebBrowser
        Dim lo_browser As New WebBrowser

        lo_browser.Dock = DockStyle.Fill
        ao_page.Controls.Add(lo_browser)
        Return lo_browser
    End Function

    Private Sub p_print_button(ByVal ao_page As TabPage, ByVal ao_click As EventHandler)
        Dim lo_button As New Button

        lo_button.Text = "Print"
        lo_button.Dock = DockStyle.Top
        AddHandler lo_button.Click, ao_click
        ao_page.Controls.Add(lo_button)
    End Sub

    'An exercise group below the page's last one; f_link makes it taller by one row a link.
    Private Function f_group(ByVal ao_page As TabPage, ByVal as_text As String) As GroupBox
        Dim lo_group As New GroupBox

        lo_group.Text = as_text
        lo_group.SetBounds(8, 8, 400, 26)
        If ao_page.Controls.Count > 0 Then lo_group.Top = ao_page.Controls(ao_page.Controls.Count - 1).Bottom + 8
        ao_page.Controls.Add(lo_group)
        Return lo_group
    End Function

    Private Function f_link(ByVal ao_group As GroupBox, ByVal as_text As String) As LinkLabel
        Dim lo_link As New LinkLabel

        lo_link.Text = as_text
        lo_link.SetBounds(12, ao_group.Height - 8, 376, 20)
        ao_group.Height += 20
        ao_group.Controls.Add(lo_link)
        Return lo_link
    End Function

    Friend WithEvents ms_main As System.Windows.Forms.MenuStrip
    Friend WithEvents ss_main As System.Windows.Forms.StatusStrip
    Friend WithEvents tc_hidden As System.Windows.Forms.TabControl
    Friend WithEvents tp_4_week_cycle As System.Windows.Forms.TabPage
    Friend WithEvents tp_compound_set As System.Windows.Forms.TabPage
    Friend WithEvents tp_fat_loss As System.Windows.Forms.TabPage
    Friend WithEvents tp_jump_set As System.Windows.Forms.TabPage
    Friend WithEvents tp_mens_workout As System.Windows.Forms.TabPage
    Friend WithEvents tp_muscle_gain As System.Windows.Forms.TabPage
    Friend WithEvents tp_sample_routine As System.Windows.Forms.TabPage
    Friend WithEvents tp_super_set As System.Windows.Forms.TabPage
    Friend WithEvents tp_womens_mass As System.Windows.Forms.TabPage
    Friend WithEvents tp_womens_workout As System.Windows.Forms.TabPage
    Friend WithEvents tp_heart_rate_chart As System.Windows.Forms.TabPage
    Friend WithEvents tp_recovery As System.Windows.Forms.TabPage
    Friend WithEvents tp_target_training As System.Windows.Forms.TabPage
    Friend WithEvents tp_training_factors As System.Windows.Forms.TabPage
    Friend WithEvents tp_4_week_cycle_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_compound_set_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_fat_loss_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_jump_set_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_mens_workout_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_muscle_gain_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_sample_routine_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_super_set_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_womens_mass_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_womens_workout_sht As System.Windows.Forms.TabPage
    Friend WithEvents tp_biceps As System.Windows.Forms.TabPage
    Friend WithEvents tp_calves As System.Windows.Forms.TabPage
    Friend WithEvents tp_chest As System.Windows.Forms.TabPage
    Friend WithEvents tp_forearms As System.Windows.Forms.TabPage
    Friend WithEvents tp_glutes_hips As System.Windows.Forms.TabPage
    Friend WithEvents tp_hamstrings As System.Windows.Forms.TabPage
    Friend WithEvents tp_quadriceps As System.Windows.Forms.TabPage
    Friend WithEvents tp_shoulders As System.Windows.Forms.TabPage
    Friend WithEvents tp_trapezius As System.Windows.Forms.TabPage
    Friend WithEvents tp_triceps As System.Windows.Forms.TabPage
    Friend WithEvents tp_back As System.Windows.Forms.TabPage
    Friend WithEvents tp_abdominals As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_abdominals_12_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_abdominals_12_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_abdominals_11_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_abdominals_11_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox12 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_abdominals_10_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_abdominals_9_b As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox10 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_abdominals_9_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_abdominals_8_b As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents ll_abdominals_8_a As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ll_abdominals_7_b As System.Windows.Forms.LinkLabel
    Friend WithEvents ll_abdominals_7_a As System.Windows.Forms.LinkLabel
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
End Class
