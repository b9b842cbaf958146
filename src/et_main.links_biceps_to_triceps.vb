' Routes clicks on the form's exercise link labels to one shared display routine. Each handler in
' this part of et_main is bound by its Handles clause to one LinkLabel's LinkClicked event and
' makes a single call to p_show_animation with three literal strings: an underscore-joined
' identifier, a readable title, and a "Y" or "N" flag. No handler reads sender or e or keeps any
' state, so the handlers are linked only by the values they pass. Several exercises can be opened
' from more than one muscle group with identical arguments. Adding an exercise means adding a link
' control and a one-line handler in the same pattern.
Partial Public Class et_main
    Inherits System.Windows.Forms.Form

#Region "Link Click Event Handlers - called when user selects a specific Physical Location or Exercise"

    ''' <summary>
    ''' Bound by Handles to ll_biceps_4_d.LinkClicked, so it runs on the form's UI thread once for
    ''' each link click on that label. The effect of the click is whatever p_show_animation does
    ''' with the three literals; nothing is returned or stored here.
    ''' </summary>
    Private Sub ll_biceps_4_d_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_4_d.LinkClicked
        ' The three strings are passed as they are. The identifier and the title are separate
        ' literals, so editing the title never changes the identifier, which must keep matching
        ' what p_show_animation expects.
        p_show_animation("Standing_Hammer_Single", "Hammer Curl Standing Single", "N")
    End Sub

    ''' <summary>
    ''' Starts a run in which 5_a, 5_b, 6_a and 6_b all pass "Y", while 4_d before it and 7_a and
    ''' 7_b after it pass "N". The flag does not follow the muscle group and has to be chosen for
    ''' each link.
    ''' </summary>
    Private Sub ll_biceps_5_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_5_a.LinkClicked
        p_show_animation("Incline_Bench_Dumbberll_Curl", "Inclined Bench Dumbbell Curl", "Y")
    End Sub

    ''' <summary>
    ''' Shares the group number 5 with 5_a, and the letter marks a variant of the same exercise.
    ''' Both variants pass the same flag here, but the code does not enforce that, as the 8_a and
    ''' 8_b pair shows.
    ''' </summary>
    Private Sub ll_biceps_5_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_5_b.LinkClicked
        p_show_animation("Incline_Bench_Dumbbell_Curl_Hammer", "Inclined Bench Dumbbell Curl Hammer Down", "Y")
    End Sub

    Private Sub ll_biceps_6_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_6_a.LinkClicked
        p_show_animation("Preacher_Curl_Barbell", "Preacher Curl Barbell", "Y")
    End Sub

    Private Sub ll_biceps_6_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_6_b.LinkClicked
        p_show_animation("Preacher_Curl_Dumbbell", "Preacher Curl Dumbbell", "Y")
    End Sub

    ''' <summary>
    ''' Reverse grip variants pass "N". The title leaves out the word Curl that appears in the
    ''' identifier, which has no effect here because the two strings are never compared in this
    ''' method.
    ''' </summary>
    Private Sub ll_biceps_7_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_7_a.LinkClicked
        p_show_animation("Reverse_Bicep_Curl_Barbell", "Reverse Grip Barbell", "N")
    End Sub

    ''' <summary>
    ''' 7_b repeats 7_a with Dumbbell in place of Barbell in both strings and keeps the "N" flag.
    ''' </summary>
    Private Sub ll_biceps_7_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_7_b.LinkClicked
        p_show_animation("Reverse_Bicep_Curl_Dumbbell", "Reverse Grip Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' In group 8 the cable variant passes "Y" and the dumbbell variant in 8_b passes "N". It is
    ''' the only biceps pair in this file whose letters disagree on the flag.
    ''' </summary>
    Private Sub ll_biceps_8_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_8_a.LinkClicked
        p_show_animation("Single_Bench_Incline_Cable", "Single Arm Incline Cable", "Y")
    End Sub

    Private Sub ll_biceps_8_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_8_b.LinkClicked
        p_show_animation("Single_Bench_Incline_Dumbbell", "Single Arm Incline Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' Group 1 has only 1_a. Its title says Single Leg, but its identifier has no Single suffix,
    ''' unlike 2_b and 4_b, so the suffix convention is not uniform.
    ''' </summary>
    Private Sub ll_calves_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_1_a.LinkClicked
        p_show_animation("Calf_Raise_Dumbbell", "Dumbbell Calf Raise Single Leg", "N")
    End Sub

    ''' <summary>
    ''' Group 2's both-legs and single-leg handlers pass "Y", as do the seated group 3 handlers. The
    ''' standing group 4 passes "N".
    ''' </summary>
    Private Sub ll_calves_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_2_a.LinkClicked
        p_show_animation("Leg_Press_Calf_Raise", "Leg Press Calf Raise Both Legs", "Y")
    End Sub

    Private Sub ll_calves_2_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_2_b.LinkClicked
        p_show_animation("Leg_Press_Calf_Raise_Single", "Leg Press Calf Raise Single Leg", "Y")
    End Sub

    Private Sub ll_calves_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_3_a.LinkClicked
        p_show_animation("Seated_Calf_Raise", "Seated Calf Raise Machine", "Y")
    End Sub

    ''' <summary>
    ''' 3_b's identifier begins with Flat_Bench while its title begins with Seated. Word order need
    ''' not agree between the two strings, so search for both when locating an exercise.
    ''' </summary>
    Private Sub ll_calves_3_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_3_b.LinkClicked
        p_show_animation("Flat_Bench_Calf_Raise", "Seated Calf Raise Flat Bench", "Y")
    End Sub

    Private Sub ll_calves_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_4_a.LinkClicked
        p_show_animation("Standing_Calf_Raise", "Standing Calf Raise Both Legs", "N")
    End Sub

    Private Sub ll_calves_4_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_calves_4_b.LinkClicked
        p_show_animation("Standing_Calf_Raise_Single", "Standing Calf Raise Single Leg", "N")
    End Sub

    ''' <summary>
    ''' Every chest handler from here through 7_b passes "Y". The flag switches to "N" at the dip
    ''' group 8, stays "N" for 9_a, returns to "Y" for the press-up group 10, and is "N" again for
    ''' 11_a.
    ''' </summary>
    Private Sub ll_chest_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_1_a.LinkClicked
        p_show_animation("Cable_Crossover", "Cable Crossover", "Y")
    End Sub

    Private Sub ll_chest_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_2_a.LinkClicked
        p_show_animation("Decline_Flyes_Cable", "Decline Flyes Cable", "Y")
    End Sub

    Private Sub ll_chest_2_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_2_b.LinkClicked
        p_show_animation("Decline_Flyes_Dumbbell", "Decline Flyes Dumbbell", "Y")
    End Sub

    Private Sub ll_chest_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_3_a.LinkClicked
        p_show_animation("Decline_Press_Barbell", "Decline Press Barbell", "Y")
    End Sub

    Private Sub ll_chest_3_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_3_b.LinkClicked
        p_show_animation("Decline_Press_Dumbbell", "Decline Press Dumbbell", "Y")
    End Sub

    Private Sub ll_chest_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_4_a.LinkClicked
        p_show_animation("Flat_Flyes_Bench_Cables", "Flat Flyes Cable", "Y")
    End Sub

    Private Sub ll_chest_4_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_4_b.LinkClicked
        p_show_animation("Flat_Flyes_Dumbbell", "Flat Flyes Dumbbell", "Y")
    End Sub

    ''' <summary>
    ''' Group 4 has four variants, a through d. Each letter is a separate control with its own
    ''' handler, so removing a variant means removing both the control and this method; otherwise
    ''' the Handles clause no longer compiles.
    ''' </summary>
    Private Sub ll_chest_4_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_4_c.LinkClicked
        p_show_animation("Flat_Flyes_Swiss_Ball_Cable", "Flat Flyes Swiss Ball Cable", "Y")
    End Sub

    Private Sub ll_chest_4_d_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_4_d.LinkClicked
        p_show_animation("Flat_Flyes_Swiss_Ball_Dumbbell", "Flat Flyes Swiss Ball Dumbbell", "Y")
    End Sub

    Private Sub ll_chest_5_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_5_a.LinkClicked
        p_show_animation("Flat_Press_Barbell", "Flat Press Barbell", "Y")
    End Sub

    ''' <summary>
    ''' Group 5 follows group 4's four-variant layout of barbell, dumbbell and two Swiss ball forms,
    ''' all passing "Y".
    ''' </summary>
    Private Sub ll_chest_5_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_5_b.LinkClicked
        p_show_animation("Flat_Press_Dumbbell", "Flat Press Dumbbell", "Y")
    End Sub

    Private Sub ll_chest_5_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_5_c.LinkClicked
        p_show_animation("Flat_Press_Swiss_Ball_Barbell", "Flat Press Swiss Ball Barbell", "Y")
    End Sub

    Private Sub ll_chest_5_d_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_5_d.LinkClicked
        p_show_animation("Flat_Press_Swiss_Ball_Dumbbell", "Flat Press Swiss Ball Dumbbell", "Y")
    End Sub

    Private Sub ll_chest_6_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_6_a.LinkClicked
        p_show_animation("Incline_Flyes_Cable", "Incline Flyes Cable", "Y")
    End Sub

    Private Sub ll_chest_6_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_6_b.LinkClicked
        p_show_animation("Incline_Flyes_Dumbbell", "Incline Flyes Dumbbell", "Y")
    End Sub

    Private Sub ll_chest_7_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_7_a.LinkClicked
        p_show_animation("Incline_Press_Barbell", "Incline Press Barbell", "Y")
    End Sub

    Private Sub ll_chest_7_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_7_b.LinkClicked
        p_show_animation("Incline_Press_Dumbbell", "Incline Press Dumbbell", "Y")
    End Sub

    ''' <summary>
    ''' The three group 8 variants differ only in the last words of the identifier, and all pass
    ''' "N".
    ''' </summary>
    Private Sub ll_chest_8_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_8_a.LinkClicked
        p_show_animation("Machine_Dip_Body_Weight", "Machine Dip Body Weight", "N")
    End Sub

    Private Sub ll_chest_8_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_8_b.LinkClicked
        p_show_animation("Machine_Dip_Dumbbell", "Machine Dip Dumbbell", "N")
    End Sub

    Private Sub ll_chest_8_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_8_c.LinkClicked
        p_show_animation("Machine_Dip_Weight_Belt", "Machine Dip Weight Belt", "N")
    End Sub

    ''' <summary>
    ''' Pec_Deck_Flyes is the only member of group 9 and passes "N", unlike the flyes groups 2, 4
    ''' and 6, which pass "Y".
    ''' </summary>
    Private Sub ll_chest_9_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_9_a.LinkClicked
        p_show_animation("Pec_Deck_Flyes", "Pec Deck Flyes", "N")
    End Sub

    ''' <summary>
    ''' Press_Up_Full, with this exact title and flag, also appears under ll_shoulders_8_a, so the
    ''' same exercise opens from two groups. Changing the flag or title here leaves the shoulders
    ''' link passing the old values.
    ''' </summary>
    Private Sub ll_chest_10_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_10_a.LinkClicked
        p_show_animation("Press_Up_Full", "Press Up Floor", "Y")
    End Sub

    Private Sub ll_chest_10_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_10_b.LinkClicked
        p_show_animation("Press_Up_Kneeling", "Press Up Kneeling", "Y")
    End Sub

    Private Sub ll_chest_10_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_10_c.LinkClicked
        p_show_animation("Press_Up_Swiss_Ball", "Press Up Swiss Ball", "Y")
    End Sub

    Private Sub ll_chest_11_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_chest_11_a.LinkClicked
        p_show_animation("Seated_Chest_Machine", "Seated Chest Machine", "N")
    End Sub

    ''' <summary>
    ''' Every forearms handler, 1_a through 5_b, passes "N". Groups 1 and 2 have a single variant,
    ''' and groups 3 to 5 pair a barbell form with a dumbbell form.
    ''' </summary>
    Private Sub ll_forearms_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_forearms_1_a.LinkClicked
        p_show_animation("Arm_Extension", "Arm Extension", "N")
    End Sub

    Private Sub ll_forearms_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_forearms_2_a.LinkClicked
        p_show_animation("Arm_Rotation", "Arm Rotation", "N")
    End Sub

    Private Sub ll_forearms_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_forearms_3_a.LinkClicked
        p_show_animation("Wrist_Curl_Seated_Barbell", "Seated Wrist Curl Barbell", "N")
    End Sub

    Private Sub ll_forearms_3_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_forearms_3_b.LinkClicked
        p_show_animation("Wrist_Curl_Seated_Dumbbell", "Seated Wrist Curl Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' The identifiers here contain Reversal while the titles drop the word Curl. The two strings
    ''' are written independently.
    ''' </summary>
    Private Sub ll_forearms_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_forearms_4_a.LinkClicked
        p_show_animation("Wrist_Curl_Seated_Reversal_Barbell", "Seated Wrist Reversal Barbell", "N")
    End Sub

    Private Sub ll_forearms_4_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_forearms_4_b.LinkClicked
        p_show_animation("Wrist_Curl_Seated_Reversal_Dumbbell", "Seated Wrist Reversal Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' Standing_Reverse_Barbell is a different identifier from Reverse_Bicep_Curl_Barbell in biceps
    ''' 7_a, even though both titles describe reverse curls.
    ''' </summary>
    Private Sub ll_forearms_5_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_forearms_5_a.LinkClicked
        p_show_animation("Standing_Reverse_Barbell", "Standing Reverse Curl Barbell", "N")
    End Sub

    Private Sub ll_forearms_5_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_forearms_5_b.LinkClicked
        p_show_animation("Standing_Reverse_Dumbbell", "Standing Reverse Curl Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' Group 1 passes the same three identifiers, titles and flag as the quadriceps group 1
    ''' handlers further down, so both sections open these exercises.
    ''' </summary>
    Private Sub ll_glutes_hips_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_1_a.LinkClicked
        p_show_animation("Alternate_Lunge_Barbell", "Alternate Lunge Barbell", "N")
    End Sub

    Private Sub ll_glutes_hips_1_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_1_b.LinkClicked
        p_show_animation("Alternate_Lunge_Body_Weight", "Alternate Lunge Body Weight", "N")
    End Sub

    Private Sub ll_glutes_hips_1_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_1_c.LinkClicked
        p_show_animation("Alternate_Lunge_Dumbbell", "Alternate Lunge Dumbbell", "N")
    End Sub

    Private Sub ll_glutes_hips_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_2_a.LinkClicked
        p_show_animation("Bent_Leg_Raise", "Bent Leg Raise", "N")
    End Sub

    ''' <summary>
    ''' Hip_Extensors is the only glutes and hips handler that passes "Y"; every other handler in
    ''' this group passes "N".
    ''' </summary>
    Private Sub ll_glutes_hips_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_3_a.LinkClicked
        p_show_animation("Hip_Extensors", "Hip Extensors", "Y")
    End Sub

    Private Sub ll_glutes_hips_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_4_a.LinkClicked
        p_show_animation("Pulley_Abduction", "Pulley Abduction", "N")
    End Sub

    ''' <summary>
    ''' Squats_Back and Squats_Front repeat exactly in quadriceps 8_a and 8_b, with the same "N"
    ''' flag.
    ''' </summary>
    Private Sub ll_glutes_hips_5_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_5_a.LinkClicked
        p_show_animation("Squats_Back", "Squats Back", "N")
    End Sub

    Private Sub ll_glutes_hips_5_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_5_b.LinkClicked
        p_show_animation("Squats_Front", "Squats Front", "N")
    End Sub

    ''' <summary>
    ''' Standing_Leg_Curl_Machine sits under glutes and hips and passes "N". The lying and seated
    ''' leg curls sit under hamstrings and pass "Y".
    ''' </summary>
    Private Sub ll_glutes_hips_6_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_6_a.LinkClicked
        p_show_animation("Standing_Leg_Curl_Machine", "Standing Leg Curl Machine", "N")
    End Sub

    Private Sub ll_glutes_hips_7_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_7_a.LinkClicked
        p_show_animation("Standing_Rear_Squats", "Standing Rear Squats", "N")
    End Sub

    ''' <summary>
    ''' The stationary lunge identifiers and flags match quadriceps 10_a to 10_c, but the title
    ''' literals in the two groups are not identical. The same exercise can therefore receive a
    ''' different second argument depending on which link was clicked.
    ''' </summary>
    Private Sub ll_glutes_hips_8_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_8_a.LinkClicked
        p_show_animation("Stationary_Lunge_Barbell", "Statinary Lunge Barbell", "N")
    End Sub

    Private Sub ll_glutes_hips_8_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_8_b.LinkClicked
        p_show_animation("Stationary_Lunge_Body_Weight", "Statinary Lunge Body Weight", "N")
    End Sub

    Private Sub ll_glutes_hips_8_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_8_c.LinkClicked
        p_show_animation("Stationary_Lunge_Dumbbell", "Statinary Lunge Dumbbell", "N")
    End Sub

    Private Sub ll_glutes_hips_9_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_glutes_hips_9_a.LinkClicked
        p_show_animation("Straight_Back_Deadlift", "Straight Back Deadlifts", "N")
    End Sub
    ''' <summary>
    ''' Hamstrings groups 1 and 2 pass "Y" for both the both-legs and single-leg variants; groups 3
    ''' and 4 pass "N".
    ''' </summary>
    Private Sub ll_hamstrings_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_hamstrings_1_a.LinkClicked
        p_show_animation("Lying_Leg_Curl_Machine", "Lying Leg Curl Both Legs", "Y")
    End Sub

    Private Sub ll_hamstrings_1_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_hamstrings_1_b.LinkClicked
        p_show_animation("Lying_Leg_Curl_Machine_Single", "Lying Leg Curl Single Leg", "Y")
    End Sub

    ''' <summary>
    ''' The both-legs identifier here is Seated_Leg_Curl without Machine, while 2_b's is
    ''' Seated_Leg_Curl_Machine_Single. The identifiers of a pair do not share a fixed stem and must
    ''' be copied exactly.
    ''' </summary>
    Private Sub ll_hamstrings_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_hamstrings_2_a.LinkClicked
        p_show_animation("Seated_Leg_Curl", "Seated Leg Curl Both Legs", "Y")
    End Sub

    Private Sub ll_hamstrings_2_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_hamstrings_2_b.LinkClicked
        p_show_animation("Seated_Leg_Curl_Machine_Single", "Seated Leg Curl Single Leg", "Y")
    End Sub

    Private Sub ll_hamstrings_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_hamstrings_3_a.LinkClicked
        p_show_animation("Cable_Pull", "Cable Pull", "N")
    End Sub

    ''' <summary>
    ''' Stiff_Legged_Deadlifts is a different identifier from Straight_Back_Deadlift in glutes 9_a,
    ''' even though this title uses the word Straight. The title is not a reliable guide to the
    ''' identifier.
    ''' </summary>
    Private Sub ll_hamstrings_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_hamstrings_4_a.LinkClicked
        p_show_animation("Stiff_Legged_Deadlifts", "Straight Legged Deadlifts", "N")
    End Sub

    ''' <summary>
    ''' This control is named ll_quadriceps_1a, with no underscore before the letter, unlike every
    ''' other link in this file. The Handles clause must use that exact name, so a rename of the
    ''' control has to be repeated here.
    ''' </summary>
    Private Sub ll_quadriceps_1a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_1a.LinkClicked
        p_show_animation("Alternate_Lunge_Barbell", "Alternate Lunge Barbell", "N")
    End Sub
    ''' <summary>
    ''' Quadriceps groups 1, 8 and 10 reuse identifiers from the glutes and hips section with the
    ''' same "N" flag. A flag change in one section leaves its twin unchanged.
    ''' </summary>
    Private Sub ll_quadriceps_1_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_1_b.LinkClicked
        p_show_animation("Alternate_Lunge_Body_Weight", "Alternate Lunge Body Weight", "N")
    End Sub

    Private Sub ll_quadriceps_1_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_1_c.LinkClicked
        p_show_animation("Alternate_Lunge_Dumbbell", "Alternate Lunge Dumbbell", "N")
    End Sub

    Private Sub ll_quadriceps_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_2_a.LinkClicked
        p_show_animation("Hack_Squats", "Hack Squats", "N")
    End Sub

    ''' <summary>
    ''' 3_a and 4_a pair the abduction and adduction machines. The pulley abduction is in glutes 4_a
    ''' and the pulley adduction in quadriceps 7_a, so the four related identifiers are spread
    ''' across two sections.
    ''' </summary>
    Private Sub ll_quadriceps_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_3_a.LinkClicked
        p_show_animation("Hip_Abduction_Machine", "Hip Abduction Machine", "N")
    End Sub

    Private Sub ll_quadriceps_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_4_a.LinkClicked
        p_show_animation("Hip_Adduction_Machine", "Hip Adduction Machine", "N")
    End Sub

    ''' <summary>
    ''' Groups 5 and 6, leg extension and leg press, are the only quadriceps handlers that pass "Y".
    ''' </summary>
    Private Sub ll_quadriceps_5_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_5_a.LinkClicked
        p_show_animation("Leg_Extension", "Leg Extension Both Legs", "Y")
    End Sub

    Private Sub ll_quadriceps_5_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_5_b.LinkClicked
        p_show_animation("Leg_Extension_Single", "Leg Extension Single Leg", "Y")
    End Sub

    Private Sub ll_quadriceps_6_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_6_a.LinkClicked
        p_show_animation("Leg_Press", "Leg Press Both Legs", "Y")
    End Sub

    Private Sub ll_quadriceps_6_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_6_b.LinkClicked
        p_show_animation("Leg_Press_Single", "Leg Press Single Leg", "Y")
    End Sub

    Private Sub ll_quadriceps_7_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_7_a.LinkClicked
        p_show_animation("Pulley_Adduction", "Pulley Adduction", "N")
    End Sub

    Private Sub ll_quadriceps_8_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_8_a.LinkClicked
        p_show_animation("Squats_Back", "Squats Back", "N")
    End Sub

    Private Sub ll_quadriceps_8_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_8_b.LinkClicked
        p_show_animation("Squats_Front", "Squats Front", "N")
    End Sub

    ''' <summary>
    ''' The identifier Jumps and the title Stationary Jump share no words, a plain example of the
    ''' two strings being written independently.
    ''' </summary>
    Private Sub ll_quadriceps_9_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_9_a.LinkClicked
        p_show_animation("Jumps", "Stationary Jump", "N")
    End Sub

    Private Sub ll_quadriceps_10_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_10_a.LinkClicked
        p_show_animation("Stationary_Lunge_Barbell", "Stationary Lunge Barbell", "N")
    End Sub

    Private Sub ll_quadriceps_10_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_10_b.LinkClicked
        p_show_animation("Stationary_Lunge_Body_Weight", "Stationary Lunge Body Weight", "N")
    End Sub

    Private Sub ll_quadriceps_10_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_10_c.LinkClicked
        p_show_animation("Stationary_Lunge_Dumbbell", "Stationary Lunge Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' Group 11 has three step-up variants using the barbell, body weight and dumbbell suffix
    ''' pattern of the lunge groups, and all pass "N".
    ''' </summary>
    Private Sub ll_quadriceps_11_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_11_a.LinkClicked
        p_show_animation("Step_Up_Barbell", "Step Up Barbell", "N")
    End Sub

    Private Sub ll_quadriceps_11_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_11_b.LinkClicked
        p_show_animation("Step_Up_Body_Weight", "Step Up Body Weight", "N")
    End Sub

    Private Sub ll_quadriceps_11_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_quadriceps_11_c.LinkClicked
        p_show_animation("Step_Up_Dumbbell", "Step Up Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' Shoulders handlers pass "N" throughout except group 8. That group holds the press-up links,
    ''' which repeat the chest group 10 identifiers, titles and "Y" flag.
    ''' </summary>
    Private Sub ll_shoulders_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_1_a.LinkClicked
        p_show_animation("Arnold_Press", "Arnold Press Seated", "N")
    End Sub

    Private Sub ll_shoulders_1_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_1_b.LinkClicked
        p_show_animation("Arnold_Press_Swiss_Ball", "Arnold Press Swiss Ball", "N")
    End Sub

    Private Sub ll_shoulders_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_2_a.LinkClicked
        p_show_animation("Bent_Over_Raise_Seated", "Bent Over Raise Seated", "N")
    End Sub

    Private Sub ll_shoulders_2_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_2_b.LinkClicked
        p_show_animation("Bent_Over_Raise_Standing", "Bent Over Raise Standing", "N")
    End Sub

    Private Sub ll_shoulders_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_3_a.LinkClicked
        p_show_animation("Breast_Stroke", "Breast Stroke", "N")
    End Sub

    ''' <summary>
    ''' Cable_Crossover_Shoulders is a different identifier from Cable_Crossover in chest 1_a, and
    ''' the two links also pass different flags.
    ''' </summary>
    Private Sub ll_shoulders_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_4_a.LinkClicked
        p_show_animation("Cable_Crossover_Shoulders", "Cable Crossover Raises", "N")
    End Sub

    Private Sub ll_shoulders_5_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_5_a.LinkClicked
        p_show_animation("Curl_Press", "Curl Press", "N")
    End Sub

    Private Sub ll_shoulders_6_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_6_a.LinkClicked
        p_show_animation("Front_Raise_Cable", "Front Raise Cable", "N")
    End Sub

    ''' <summary>
    ''' 6_b's identifier Front_Raise has no equipment suffix, while 6_a adds _Cable and 6_c adds
    ''' _Single. Only the title says Dumbbell.
    ''' </summary>
    Private Sub ll_shoulders_6_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_6_b.LinkClicked
        p_show_animation("Front_Raise", "Front Raise Dumbbell", "N")
    End Sub

    Private Sub ll_shoulders_6_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_6_c.LinkClicked
        p_show_animation("Front_Raise_Single", "Front Raise Single", "N")
    End Sub

    Private Sub ll_shoulders_7_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_7_a.LinkClicked
        p_show_animation("Military_Press_Seated", "Military Press Seated", "N")
    End Sub

    Private Sub ll_shoulders_7_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_7_b.LinkClicked
        p_show_animation("Military_Press_Standing", "Military Press Standing", "N")
    End Sub

    ''' <summary>
    ''' Same three arguments as ll_chest_10_a. Keeping the two links consistent requires editing
    ''' both handlers.
    ''' </summary>
    Private Sub ll_shoulders_8_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_8_a.LinkClicked
        p_show_animation("Press_Up_Full", "Press Up Floor", "Y")
    End Sub

    Private Sub ll_shoulders_8_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_8_b.LinkClicked
        p_show_animation("Press_Up_Kneeling", "Press Up Kneeling", "Y")
    End Sub

    Private Sub ll_shoulders_8_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_8_c.LinkClicked
        p_show_animation("Press_Up_Swiss_Ball", "Press Up Swiss Ball", "Y")
    End Sub

    ''' <summary>
    ''' 9_a's title adds Barbell, which its identifier Push_Press lacks, while 9_b's identifier
    ''' carries _Dumbbell. This is the same shape as Front_Raise in 6_b.
    ''' </summary>
    Private Sub ll_shoulders_9_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_9_a.LinkClicked
        p_show_animation("Push_Press", "Push Press Barbell", "N")
    End Sub

    Private Sub ll_shoulders_9_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_9_b.LinkClicked
        p_show_animation("Push_Press_Dumbbell", "Push Press Dumbbell", "N")
    End Sub


    Private Sub ll_shoulders_10_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_10_a.LinkClicked
        p_show_animation("Rotator_Cuff_Cable", "Rotator Cuff Cable", "N")
    End Sub

    Private Sub ll_shoulders_10_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_10_b.LinkClicked
        p_show_animation("Rotator_Cuff_Dumbbell", "Rotator Cuff Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' Group 11 spans five letters, a to e. The Both and Single suffixes in the identifiers of b to
    ''' e separate two-arm and one-arm forms, while the titles mark only the single forms.
    ''' </summary>
    Private Sub ll_shoulders_11_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_11_a.LinkClicked
        p_show_animation("Shoulder_Press_Machine", "Shoulder Press Machine", "N")
    End Sub

    Private Sub ll_shoulders_11_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_11_b.LinkClicked
        p_show_animation("Shoulder_Press_Seated_Both", "Shoulder Press Seated Dumbbell", "N")
    End Sub

    Private Sub ll_shoulders_11_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_11_c.LinkClicked
        p_show_animation("Shoulder_Press_Seated_Single", "Shoulder Press Seated Dumbbell Single", "N")
    End Sub

    Private Sub ll_shoulders_11_d_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_11_d.LinkClicked
        p_show_animation("Shoulder_Press_Swiss_Ball_Both", "Shoulder Press Swiss Ball", "N")
    End Sub

    Private Sub ll_shoulders_11_e_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_11_e.LinkClicked
        p_show_animation("Shoulder_Press_Swiss_Ball_Single", "Shoulder Press Swiss Ball Single", "N")
    End Sub

    ''' <summary>
    ''' Shrugs here and in trapezius 1_a and 1_b pass identical arguments.
    ''' </summary>
    Private Sub ll_shoulders_12_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_12_a.LinkClicked
        p_show_animation("Shrugs_Barbell", "Shrugs Barbell", "N")
    End Sub

    Private Sub ll_shoulders_12_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_12_b.LinkClicked
        p_show_animation("Shrugs_Dumbbell", "Shrugs Dumbbell", "N")
    End Sub

    Private Sub ll_shoulders_13_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_13_a.LinkClicked
        p_show_animation("Side_Lateral_Machine", "Side Lateral Raise Machine", "N")
    End Sub

    ''' <summary>
    ''' Group 14 is the largest in the file, with six variants a to f, each tied to its own control.
    ''' </summary>
    Private Sub ll_shoulders_14_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_14_a.LinkClicked
        p_show_animation("Side_Raise_Cable", "Side Raise Cable", "N")
    End Sub

    Private Sub ll_shoulders_14_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_14_b.LinkClicked
        p_show_animation("Side_Raise_Seated_Dumbbell_Both", "Side Raise Seated Dumbbell", "N")
    End Sub

    Private Sub ll_shoulders_14_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_14_c.LinkClicked
        p_show_animation("Side_Raise_Seated_Dumbbell_Single", "Side Raise Seated Dumbbell Single", "N")
    End Sub

    Private Sub ll_shoulders_14_d_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_14_d.LinkClicked
        p_show_animation("Side_Raise_Standing_Dumbbell_Both", "Side Raise Standing Dumbbell", "N")
    End Sub

    Private Sub ll_shoulders_14_e_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_14_e.LinkClicked
        p_show_animation("Side_Raise_Standing_Dumbbell_Single", "Side Raise Standing Dumbbell Single", "N")
    End Sub

    Private Sub ll_shoulders_14_f_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_14_f.LinkClicked
        p_show_animation("Side_Raise_Swiss_Ball", "Side Raise Swiss Ball", "N")
    End Sub

    ''' <summary>
    ''' The upright row variants repeat in trapezius group 2 with the same identifiers, titles and
    ''' flag.
    ''' </summary>
    Private Sub ll_shoulders_15_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_15_a.LinkClicked
        p_show_animation("Upright_Row_Barbell", "Upright Row Barbell", "N")
    End Sub

    Private Sub ll_shoulders_15_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_15_b.LinkClicked
        p_show_animation("Upright_Row_Cable", "Upright Row Cable", "N")
    End Sub

    Private Sub ll_shoulders_15_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_shoulders_15_c.LinkClicked
        p_show_animation("Upright_Row_Dumbbell", "Upright Row Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' All five trapezius handlers match shoulder handlers argument for argument: 1_a and 1_b match
    ''' shoulders 12, and 2_a to 2_c match shoulders 15.
    ''' </summary>
    Private Sub ll_trapezius_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_trapezius_1_a.LinkClicked
        p_show_animation("Shrugs_Barbell", "Shrugs Barbell", "N")
    End Sub

    Private Sub ll_trapezius_1_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_trapezius_1_b.LinkClicked
        p_show_animation("Shrugs_Dumbbell", "Shrugs Dumbbell", "N")
    End Sub

    Private Sub ll_trapezius_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_trapezius_2_a.LinkClicked
        p_show_animation("Upright_Row_Barbell", "Upright Row Barbell", "N")
    End Sub

    Private Sub ll_trapezius_2_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_trapezius_2_b.LinkClicked
        p_show_animation("Upright_Row_Cable", "Upright Row Cable", "N")
    End Sub

    ''' <summary>
    ''' 2_c is the last of the repeated upright row links. Editing shoulders 15_c alone would leave
    ''' this link passing the old strings.
    ''' </summary>
    Private Sub ll_trapezius_2_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_trapezius_2_c.LinkClicked
        p_show_animation("Upright_Row_Dumbbell", "Upright Row Dumbbell", "N")
    End Sub

    ''' <summary>
    ''' The two triceps handlers, 1_a and 2_a, both pass "Y".
    ''' </summary>
    Private Sub ll_triceps_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_1_a.LinkClicked
        p_show_animation("Close_Grip_Bench_Press", "Close Grip Bench Press", "Y")
    End Sub

    ''' <summary>
    ''' Handlers are ordered alphabetically by group name, then by number and letter. A new handler
    ''' placed at its point in that sequence stays easy to find.
    ''' </summary>
    Private Sub ll_triceps_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_triceps_2_a.LinkClicked
        p_show_animation("Decline_Tricep_Extension_Barbell", "Decline Tricep Extension Barbell", "Y")
    End Sub

#End Region

End Class
