Partial Public Class et_main
    Inherits System.Windows.Forms.Form

#Region "load_html_file"
    'Code to  load the html files into the web browser

    Private Sub p_load_html(ByVal awb_browswer As System.Windows.Forms.WebBrowser, _
                               ByVal as_page_name As String)

        ' Loads one of the built-in HTML guides into the given browser, chosen by page name, and
        ' does not return until the page text is in place. The control is first sent to a blank
        ' page so the wait below starts from a fresh, empty document rather than from whichever
        ' guide was shown before.
        awb_browswer.Url = New Uri("about:blank")

        ' Loading is driven by window messages on this same thread, so ReadyState can only reach
        ' Complete while DoEvents keeps pumping them. An empty loop here would never end. While
        ' the loop runs, any other queued UI event, including a second link click, can execute
        ' before this method returns.
        While awb_browswer.ReadyState <> WebBrowserReadyState.Complete
            ' Each pass handles every message already queued and then tests ReadyState again.
            ' There is no pause between passes, so the loop runs flat out until the move to
            ' about:blank reports Complete. Any handler that runs inside DoEvents sees this
            ' browser still partway through that navigation.
            Application.DoEvents()
        End While

        ' The page name must equal one of these Case strings exactly. A name with no match falls
        ' through the Select with nothing assigned, which leaves the blank page from above. Each
        ' guide also has a second page whose key adds " Sht". For example, "Fat Loss" and "Fat
        ' Loss Sht" load different resources.
        Select Case as_page_name
            ' The 24 Case keys are all different, so the Select reaches the same branch whatever
            ' order they are listed in, even though it tests them from the top and takes the first
            ' match. Ten keys carry the " Sht" suffix. Heart Rate Chart, Target Training, Recovery
            ' and Training Factors have no such partner, so a caller asking for "Recovery Sht" is
            ' left with the blank page.
            Case "Heart Rate Chart"
                ' The key and the resource name need not line up. The key "Heart Rate Chart" loads
                ' the property Heart_Rate, which has no "Chart" part. Renaming the resource means
                ' editing the property name here and in the wait loop below, while callers keep
                ' using the same key.
                awb_browswer.DocumentText = My.Resources.Heart_Rate
                ' Assigning DocumentText does not finish at once. Reading it back returns the new
                ' text only after the control has loaded it. This loop has no time limit: it ends
                ' only when the text read back equals the resource string character for character.
                ' The same assign-and-wait pair follows every case below, so a new page added here
                ' needs both lines.
                Do Until awb_browswer.DocumentText = My.Resources.Heart_Rate
                    ' Each test reads DocumentText back from the control. It also reads
                    ' My.Resources.Heart_Rate again, which fetches the string through the resource
                    ' manager on every pass. For a long page both strings are compared in full
                    ' each time, so the cost of the wait grows with page size as well as with load
                    ' time.
                    Application.DoEvents()
                Loop
            ' Here the key maps to its resource by replacing each space with an underscore, so
            ' "Target Training" becomes Target_Training. The Heart Rate case above shows that this
            ' mapping is written out by hand in each Case, not computed. A new key therefore needs
            ' its own Case.
            Case "Target Training"
                awb_browswer.DocumentText = My.Resources.Target_Training
                Do Until awb_browswer.DocumentText = My.Resources.Target_Training
                    Application.DoEvents()
                Loop
            ' A one-word key such as "Recovery" maps to a resource with the same spelling and no
            ' underscore at all.
            Case "Recovery"
                awb_browswer.DocumentText = My.Resources.Recovery
                Do Until awb_browswer.DocumentText = My.Resources.Recovery
                    Application.DoEvents()
                Loop
            ' Like Heart Rate Chart, Target Training and Recovery, this guide has a single Case
            ' here. None of these four has a " Sht" Case further down.
            Case "Training Factors"
                awb_browswer.DocumentText = My.Resources.Training_Factors
                Do Until awb_browswer.DocumentText = My.Resources.Training_Factors
                    Application.DoEvents()
                Loop
            ' A resource name cannot begin with a digit in My.Resources, so it takes a leading
            ' underscore. For example, the key "4 Week Cycle" maps to _4_Week_Cycle.
            Case "4 Week Cycle"
                awb_browswer.DocumentText = My.Resources._4_Week_Cycle
                Do Until awb_browswer.DocumentText = My.Resources._4_Week_Cycle
                    Application.DoEvents()
                Loop
            ' As with 4 Week Cycle, this key has a twin later in the Select that adds " Sht" and
            ' loads a resource ending in "_Sht". For example, "Compound Set" loads Compound_Set
            ' and "Compound Set Sht" loads Compound_Set_Sht. A guide added to this group needs
            ' both Cases to be reachable under both keys.
            Case "Compound Set"
                awb_browswer.DocumentText = My.Resources.Compound_Set
                Do Until awb_browswer.DocumentText = My.Resources.Compound_Set
                    Application.DoEvents()
                Loop
            Case "Fat Loss"
                awb_browswer.DocumentText = My.Resources.Fat_Loss
                Do Until awb_browswer.DocumentText = My.Resources.Fat_Loss
                    Application.DoEvents()
                Loop
            Case "Jump Set"
                awb_browswer.DocumentText = My.Resources.Jump_Set
                Do Until awb_browswer.DocumentText = My.Resources.Jump_Set
                    Application.DoEvents()
                Loop
            ' "Mens Workout" and "Womens Workout" are separate keys with separate resources.
            ' Select Case compares the whole string, so the shorter key never matches as part of
            ' the longer one.
            Case "Mens Workout"
                awb_browswer.DocumentText = My.Resources.Mens_Workout
                Do Until awb_browswer.DocumentText = My.Resources.Mens_Workout
                    Application.DoEvents()
                Loop
            Case "Muscle Gain"
                awb_browswer.DocumentText = My.Resources.Muscle_Gain
                Do Until awb_browswer.DocumentText = My.Resources.Muscle_Gain
                    Application.DoEvents()
                Loop
            Case "Sample Routine"
                awb_browswer.DocumentText = My.Resources.Sample_Routine
                Do Until awb_browswer.DocumentText = My.Resources.Sample_Routine
                    Application.DoEvents()
                Loop
            Case "Super Set"
                awb_browswer.DocumentText = My.Resources.Super_Set
                Do Until awb_browswer.DocumentText = My.Resources.Super_Set
                    Application.DoEvents()
                Loop
            ' "Womens Mass" and "Womens Workout" end the single-page keys. The Sht Cases below
            ' follow the same order as these ten keys, from 4 Week Cycle through Womens Workout,
            ' so the two lists can be compared line by line when adding a guide.
            Case "Womens Mass"
                awb_browswer.DocumentText = My.Resources.Womens_Mass
                Do Until awb_browswer.DocumentText = My.Resources.Womens_Mass
                    Application.DoEvents()
                Loop
            Case "Womens Workout"
                awb_browswer.DocumentText = My.Resources.Womens_Workout
                Do Until awb_browswer.DocumentText = My.Resources.Womens_Workout
                    Application.DoEvents()
                Loop
            ' The " Sht" suffix is part of the key, so the caller must send the full string "4
            ' Week Cycle Sht"; this method never adds or strips the suffix. The resource name
            ' keeps the leading underscore of _4_Week_Cycle and adds _Sht.
            Case "4 Week Cycle Sht"
                awb_browswer.DocumentText = My.Resources._4_Week_Cycle_Sht
                Do Until awb_browswer.DocumentText = My.Resources._4_Week_Cycle_Sht
                    Application.DoEvents()
                Loop
            Case "Compound Set Sht"
                awb_browswer.DocumentText = My.Resources.Compound_Set_Sht
                Do Until awb_browswer.DocumentText = My.Resources.Compound_Set_Sht
                    Application.DoEvents()
                Loop
            Case "Fat Loss Sht"
                awb_browswer.DocumentText = My.Resources.Fat_Loss_Sht
                Do Until awb_browswer.DocumentText = My.Resources.Fat_Loss_Sht
                    Application.DoEvents()
                Loop
            Case "Jump Set Sht"
                awb_browswer.DocumentText = My.Resources.Jump_Set_Sht
                Do Until awb_browswer.DocumentText = My.Resources.Jump_Set_Sht
                    Application.DoEvents()
                Loop
            Case "Mens Workout Sht"
                awb_browswer.DocumentText = My.Resources.Mens_Workout_Sht
                Do Until awb_browswer.DocumentText = My.Resources.Mens_Workout_Sht
                    Application.DoEvents()
                Loop
            Case "Muscle Gain Sht"
                awb_browswer.DocumentText = My.Resources.Muscle_Gain_Sht
                Do Until awb_browswer.DocumentText = My.Resources.Muscle_Gain_Sht
                    Application.DoEvents()
                Loop
            Case "Sample Routine Sht"
                awb_browswer.DocumentText = My.Resources.Sample_Routine_Sht
                Do Until awb_browswer.DocumentText = My.Resources.Sample_Routine_Sht
                    Application.DoEvents()
                Loop
            Case "Super Set Sht"
                awb_browswer.DocumentText = My.Resources.Super_Set_Sht
                Do Until awb_browswer.DocumentText = My.Resources.Super_Set_Sht
                    Application.DoEvents()
                Loop
            Case "Womens Mass Sht"
                awb_browswer.DocumentText = My.Resources.Womens_Mass_Sht
                Do Until awb_browswer.DocumentText = My.Resources.Womens_Mass_Sht
                    Application.DoEvents()
                Loop
            ' This is the last Case. After End Select the method returns with no further step, so
            ' whatever the chosen branch left in the browser is what the caller sees. Keys with no
            ' Case leave the blank page.
            Case "Womens Workout Sht"
                awb_browswer.DocumentText = My.Resources.Womens_Workout_Sht
                Do Until awb_browswer.DocumentText = My.Resources.Womens_Workout_Sht
                    Application.DoEvents()
                Loop
        End Select

    End Sub

#End Region

    ''' <summary>
    ''' Loads an embedded GIF by its base name into animatedImage. The resource name is built from
    ''' the root namespace, so "Bridging_Floor" becomes "ExerciseTraining.Bridging_Floor.gif". For
    ''' that reason, picname must keep the exact spelling, case and underscores of the embedded
    ''' file.
    ''' </summary>
    Private Sub init_pic(ByVal picname As String)
        ' After this method returns, the only path to this stream is through the Image stored in
        ' animatedImage, which keeps reading from it.
        Dim stream As IO.Stream

        ' GetManifestResourceStream returns Nothing when no resource has that name.
        ' Image.FromStream then throws rather than giving an empty picture.
        stream = System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("ExerciseTraining." & picname & ".gif")
        ' An Image created by FromStream keeps reading from its stream for as long as the Image
        ' lives, which matters for the frames of an animated GIF. Closing or disposing the stream
        ' here would break later drawing of the image.
        animatedImage = Image.FromStream(stream)
    End Sub

    ''' <summary>
    ''' Each link handler passes three values to p_show_animation: an underscore name in the same
    ''' form init_pic takes, a spaced title, and a one-letter flag that is "Y" or "N" in every call
    ''' shown. Handlers are named by muscle group, exercise number and a letter per variant, so
    ''' ll_abdominals_2_a to 2_d are four forms of crunches. Handles binds each handler to its
    ''' LinkLabel, so that label must stay declared WithEvents under the same name.
    ''' </summary>
    Private Sub ll_abdominals_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_1_a.LinkClicked
        ' Every handler in this file ignores sender and e and only calls p_show_animation with
        ' three string literals, so what each label shows is fixed at compile time. Changing it
        ' means editing that handler's literals.
        p_show_animation("Bridging_Floor", "Bridging Floor", "Y")
    End Sub

    Private Sub ll_abdominals_1_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_1_b.LinkClicked
        ' Variants a and b of one exercise number share the stem Bridging and differ only in the
        ' tail, Floor or Swiss_Ball. Many numbers below follow the same stem-plus-equipment
        ' pattern.
        p_show_animation("Bridging_Swiss_Ball", "Bridging Swiss Ball", "Y")
    End Sub

    Private Sub ll_abdominals_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_2_a.LinkClicked
        ' The four crunch names build up step by step: stem, then equipment, then an optional
        ' Weighted. For example, 2_d ends as Crunches_Swiss_Ball_Weighted.
        p_show_animation("Crunches_Floor", "Crunches Floor", "Y")
    End Sub

    Private Sub ll_abdominals_2_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_2_b.LinkClicked
        p_show_animation("Crunches_Floor_Weighted", "Crunches Floor Weighted", "Y")
    End Sub

    Private Sub ll_abdominals_2_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_2_c.LinkClicked
        p_show_animation("Crunches_Swiss_Ball", "Crunches Swiss Ball", "Y")
    End Sub

    Private Sub ll_abdominals_2_d_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_2_d.LinkClicked
        p_show_animation("Crunches_Swiss_Ball_Weighted", "Crunches Swiss Ball Weighted", "Y")
    End Sub

    Private Sub ll_abdominals_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_3_a.LinkClicked
        ' The name uses the plural "Crunches" and the title uses the singular "Crunch". Only the
        ' name has to match the embedded file, so a text search for the title will not find the
        ' name.
        p_show_animation("Decline_Bench_Crunches", "Decline Bench Crunch", "Y")
    End Sub

    Private Sub ll_abdominals_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_4_a.LinkClicked
        ' The title adds "Situp", which the name Elbow_To_Knee does not contain. Editing the label
        ' text leaves the animation lookup untouched.
        p_show_animation("Elbow_To_Knee", "Elbow to Knee Situp", "Y")
    End Sub

    Private Sub ll_abdominals_5_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_5_a.LinkClicked
        p_show_animation("Hands_To_Knee", "Hands to Knee Situp", "Y")
    End Sub

    Private Sub ll_abdominals_6_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_6_a.LinkClicked
        ' This name uses the singular "Hand_To_Knee", while 5_a above uses "Hands_To_Knee". Each
        ' name must match its embedded file as spelled, so neither should be made consistent
        ' without renaming the file too.
        p_show_animation("Hand_To_Knee_Oblique", "Hands to Knee Oblique", "Y")
    End Sub

    Private Sub ll_abdominals_7_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_7_a.LinkClicked
        ' Abdominal exercises 7, 8 and 9 pass "N" for both of their variants, and so do 17 and 20.
        ' Every other abdominal handler in this file passes "Y".
        p_show_animation("Hanging_Knee_Raise_Machine", "Hanging Knee Raise Machine", "N")
    End Sub

    Private Sub ll_abdominals_7_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_7_b.LinkClicked
        ' The title spells out "Pullup Bar" where the name ends in just "Bar". The same shortening
        ' recurs in 8_b and 9_b, so those titles cannot be rebuilt from their names by turning
        ' underscores into spaces.
        p_show_animation("Hanging_Knee_Raise_Bar", "Hanging Knee Raise Pullup Bar", "N")
    End Sub

    Private Sub ll_abdominals_8_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_8_a.LinkClicked
        ' The title ends in "Machine" but the name has no Machine part, unlike 7_a and 9_a, whose
        ' names do include it. The name has to stay as the resource is spelled.
        p_show_animation("Hanging_Leg_Raise", "Hanging Leg Raise Machine", "N")
    End Sub

    Private Sub ll_abdominals_8_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_8_b.LinkClicked
        p_show_animation("Hanging_Leg_Raise_Bar", "Hanging Leg Raise Pullup Bar", "N")
    End Sub

    Private Sub ll_abdominals_9_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_9_a.LinkClicked
        ' The name says Oblique_Twist while the title says "Twists", so searching for the title
        ' words "Hanging Twists" finds only the title string.
        p_show_animation("Hanging_Oblique_Twist_Machine", "Hanging Twists Machine", "N")
    End Sub

    Private Sub ll_abdominals_9_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_9_b.LinkClicked
        p_show_animation("Hanging_Oblique_Twist_Bar", "Hanging Twists Pullup Bar", "N")
    End Sub

    Private Sub ll_abdominals_10_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_10_a.LinkClicked
        ' Exercise 10 has a single variant, so only an _a handler exists for it. Another variant
        ' would take a new label named in the same pattern, such as ll_abdominals_10_b, together
        ' with its own handler.
        p_show_animation("Heel_High_Situp", "Heel High Situp", "Y")
    End Sub

    Private Sub ll_abdominals_11_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_11_a.LinkClicked
        p_show_animation("Hip_Roll_Floor", "Hip Roll Floor", "Y")
    End Sub

    Private Sub ll_abdominals_11_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_11_b.LinkClicked
        p_show_animation("Hip_Roll_Swiss_Ball", "Hip Roll Swiss Ball", "Y")
    End Sub

    Private Sub ll_abdominals_12_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_12_a.LinkClicked
        p_show_animation("Jack_Knife_Floor", "Jack Knife Floor", "Y")
    End Sub

    Private Sub ll_abdominals_12_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_12_b.LinkClicked
        ' The underscore name and the title are separate strings and need not agree. Here the name
        ' is Jack_Knife_Swiss_Ball while the title reads Swiss Ball Prone Tuck. Changing one never
        ' changes the other.
        p_show_animation("Jack_Knife_Swiss_Ball", "Swiss Ball Prone Tuck", "Y")
    End Sub

    Private Sub ll_abdominals_13_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_13_a.LinkClicked
        p_show_animation("Knees_To_Chest", "Knees to Chest", "Y")
    End Sub

    Private Sub ll_abdominals_14_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_14_a.LinkClicked
        ' Here the name ends in the singular Oblique while the title ends in the plural
        ' "Obliques".
        p_show_animation("Knees_To_Side_Oblique", "Knees to Side Obliques", "Y")
    End Sub

    Private Sub ll_abdominals_15_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_15_a.LinkClicked
        p_show_animation("Leg_Raise_Floor", "Leg Raise Floor", "Y")
    End Sub

    Private Sub ll_abdominals_15_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_15_b.LinkClicked
        p_show_animation("Leg_Raise_Incline_Bench", "Leg Raise Incline Bench", "Y")
    End Sub

    Private Sub ll_abdominals_16_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_16_a.LinkClicked
        p_show_animation("Lying_Side_Bend", "Lying Side Bend", "Y")
    End Sub

    Private Sub ll_abdominals_17_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_17_a.LinkClicked
        ' Both pulley crunch variants pass "N", while Swiss_Ball_Pulley_Crunches in 23_a passes
        ' "Y". The flag belongs to each call, not to a shared word in the name.
        p_show_animation("Pulley_Crunches_Bar", "Pulley Crunches Bar", "N")
    End Sub

    Private Sub ll_abdominals_17_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_17_b.LinkClicked
        p_show_animation("Pulley_Crunches_Rope", "Pulley Crunches Rope", "N")
    End Sub

    Private Sub ll_abdominals_18_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_18_a.LinkClicked
        ' The name Reverse_Crunch is singular while the title "Reverse Crunches" is plural.
        p_show_animation("Reverse_Crunch", "Reverse Crunches", "Y")
    End Sub

    Private Sub ll_abdominals_19_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_19_a.LinkClicked
        p_show_animation("Seated_Leg_Tuck", "Seated Leg Tuck", "Y")
    End Sub

    Private Sub ll_abdominals_20_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_20_a.LinkClicked
        ' The side bend names use the singular Side_Bend and the titles use "Side Bends". Both
        ' variants pass "N".
        p_show_animation("Side_Bend_Cable", "Side Bends Cable", "N")
    End Sub

    Private Sub ll_abdominals_20_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_20_b.LinkClicked
        p_show_animation("Side_Bend_Dumbbell", "Side Bends Dumbbell", "N")
    End Sub

    Private Sub ll_abdominals_21_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_21_a.LinkClicked
        ' This is the one handler here whose name and title are the identical single word "Situp".
        ' With no underscore in the name, spaces and underscores make no difference.
        p_show_animation("Situp", "Situp", "Y")
    End Sub

    Private Sub ll_abdominals_21_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_21_b.LinkClicked
        p_show_animation("Situp_Weighted", "Situp Weighted", "Y")
    End Sub

    Private Sub ll_abdominals_22_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_22_a.LinkClicked
        p_show_animation("Static_Abs_Advanced", "Static Abs Advanced", "Y")
    End Sub

    Private Sub ll_abdominals_22_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_22_b.LinkClicked
        p_show_animation("Static_Abs_Full", "Static Abs Full", "Y")
    End Sub

    Private Sub ll_abdominals_22_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_22_c.LinkClicked
        p_show_animation("Static_Abs_Kneeling", "Static Abs Kneeling", "Y")
    End Sub

    Private Sub ll_abdominals_23_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_23_a.LinkClicked
        ' The name says Pulley where the title says "Cable".
        p_show_animation("Swiss_Ball_Pulley_Crunches", "Swiss Ball Cable Crunches", "Y")
    End Sub

    Private Sub ll_abdominals_24_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_24_a.LinkClicked
        p_show_animation("Swiss_Ball_Obliques", "Swiss Ball Oblique", "Y")
    End Sub

    Private Sub ll_abdominals_25_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_25_a.LinkClicked
        ' Both twist variants pair a singular Twist name with a plural "Twists" title. In 25_b the
        ' name ends in Weight while the title ends in "Weighted".
        p_show_animation("Twist_Stick", "Twists Stick", "Y")
    End Sub

    Private Sub ll_abdominals_25_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_25_b.LinkClicked
        p_show_animation("Twist_Weight", "Twists Weighted", "Y")
    End Sub

    Private Sub ll_abdominals_26_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_abdominals_26_a.LinkClicked
        ' This is the last abdominal handler. The back handlers start again at 1, so an exercise
        ' number in a handler name is unique only within its muscle group.
        p_show_animation("Twisting_Situp", "Twisting Situp", "Y")
    End Sub

    Private Sub ll_back_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_1_a.LinkClicked
        p_show_animation("Back_Extension_Floor", "Back Extension Floor", "Y")
    End Sub

    Private Sub ll_back_1_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_1_b.LinkClicked
        p_show_animation("Back_Extension_Machine", "Back Extension Machine", "Y")
    End Sub

    Private Sub ll_back_1_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_1_c.LinkClicked
        ' The name is just Supermans, without the Back_Extension prefix that 1_a and 1_b carry.
        ' The prefix appears only in the title.
        p_show_animation("Supermans", "Back Extension Supermans", "Y")
    End Sub

    Private Sub ll_back_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_2_a.LinkClicked
        ' Both bent-over rows pass "N", while the flat and incline bench rows in 4 and 5 pass "Y".
        p_show_animation("Bent_Over_Row_Barbell", "Bent Over Row Barbell", "N")
    End Sub

    Private Sub ll_back_2_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_2_b.LinkClicked
        p_show_animation("Bent_Over_Row_Dumbbell", "Bent Over Row Dumbbell", "N")
    End Sub

    Private Sub ll_back_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_3_a.LinkClicked
        ' This passes the same three arguments as ll_abdominals_1_a. The same animation is
        ' reachable from both the abdominals and the back group, so an edit to one call has to be
        ' repeated in the other.
        p_show_animation("Bridging_Floor", "Bridging Floor", "Y")
    End Sub

    Private Sub ll_back_3_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_3_b.LinkClicked
        ' This matches ll_abdominals_1_b argument for argument. Keep the two calls the same when
        ' either changes.
        p_show_animation("Bridging_Swiss_Ball", "Bridging Swiss Ball", "Y")
    End Sub

    Private Sub ll_back_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_4_a.LinkClicked
        p_show_animation("Flat_Bench_Row_Barbell", "Flat Bench Row Barbell", "Y")
    End Sub

    Private Sub ll_back_4_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_4_b.LinkClicked
        p_show_animation("Flat_Bench_Row_Dumbbell", "Flat Bench Row Dumbbell", "Y")
    End Sub

    Private Sub ll_back_5_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_5_a.LinkClicked
        p_show_animation("Incline_Bench_Row_Barbell", "Incline Bench Row Barbell", "Y")
    End Sub

    Private Sub ll_back_5_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_5_b.LinkClicked
        p_show_animation("Incline_Bench_Row_Dumbbell", "Incline Bench Row Dumbbell", "Y")
    End Sub

    Private Sub ll_back_6_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_6_a.LinkClicked
        ' The three pulldown names shorten "Lateral" to Lat and leave out "Grip", which every
        ' title includes.
        p_show_animation("Lat_Pulldown_Medium", "Lateral Pulldown Medium Grip", "N")
    End Sub

    Private Sub ll_back_6_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_6_b.LinkClicked
        ' The name ends in Close but the title says "Reverse Grip". The two strings are passed
        ' separately, so editing one does not touch the other.
        p_show_animation("Lat_Pulldown_Close", "Lateral Pulldown Reverse Grip", "N")
    End Sub

    Private Sub ll_back_6_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_6_c.LinkClicked
        p_show_animation("Lat_Pulldown_Wide", "Lateral Pulldown Wide Grip", "N")
    End Sub

    Private Sub ll_back_7_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_7_a.LinkClicked
        ' The name Single_Arm_Row and the title "One Arm Dumbbell Rows" share only the word Row,
        ' so neither can be used to find the other.
        p_show_animation("Single_Arm_Row", "One Arm Dumbbell Rows", "Y")
    End Sub

    Private Sub ll_back_8_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_8_a.LinkClicked
        ' The four pullup handlers, 8_a to 8_d, have names that start with Close_Grip or
        ' Wide_Grip, while every title starts with "Pullup to Chest". All four pass "N".
        p_show_animation("Close_Grip_Pullup", "Pullup to Chest Close Grip", "N")
    End Sub

    Private Sub ll_back_8_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_8_b.LinkClicked
        p_show_animation("Close_Grip_Pullup_Weighted", "Pullup to Chest Close Grip Weighted", "N")
    End Sub

    Private Sub ll_back_8_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_8_c.LinkClicked
        p_show_animation("Wide_Grip_Pullup", "Pullup to Chest Wide Grip", "N")
    End Sub

    Private Sub ll_back_8_d_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_8_d.LinkClicked
        p_show_animation("Wide_Grip_Pullup_Weighted", "Pullup to Chest Wide Grip Weighted", "N")
    End Sub

    Private Sub ll_back_9_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_9_a.LinkClicked
        ' The names end in Both or Single, while the titles add "Arms" or "Arm" and the word
        ' "Cable".
        p_show_animation("Seated_Row_Both", "Seated Cable Row Both Arms", "Y")
    End Sub

    Private Sub ll_back_9_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_9_b.LinkClicked
        p_show_animation("Seated_Row_Single", "Seated Cable Row Single Arm", "Y")
    End Sub

    Private Sub ll_back_10_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_10_a.LinkClicked
        p_show_animation("Straight_Arm_Pulldown", "Straight Arm Pulldown", "N")
    End Sub

    Private Sub ll_back_11_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_11_a.LinkClicked
        p_show_animation("Straight_Arm_Cable_Pullover", "Straight Arm Cable Pullover", "Y")
    End Sub

    Private Sub ll_back_12_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_12_a.LinkClicked
        p_show_animation("Straight_Back_Deadlift", "Straight Back Deadlifts", "N")
    End Sub

    Private Sub ll_back_13_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_13_a.LinkClicked
        ' The name starts with Stiff_Legged but the title reads "Straight Legged". The name has to
        ' stay as the resource is spelled.
        p_show_animation("Stiff_Legged_Deadlifts", "Straight Legged Deadlifts", "N")
    End Sub

    Private Sub ll_back_14_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_14_a.LinkClicked
        ' The title keeps the hyphen in "T-Bar", while the name writes it as T_Bar_Row.
        p_show_animation("T_Bar_Row", "T-Bar Row", "N")
    End Sub

    Private Sub ll_back_15_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_15_a.LinkClicked
        ' Upright rows have three variants, a to c, differing in the last word of the name. All
        ' three pass "N".
        p_show_animation("Upright_Row_Barbell", "Upright Row Barbell", "N")
    End Sub

    Private Sub ll_back_15_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_15_b.LinkClicked
        p_show_animation("Upright_Row_Cable", "Upright Row Cable", "N")
    End Sub

    Private Sub ll_back_15_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_15_c.LinkClicked
        p_show_animation("Upright_Row_Dumbbell", "Upright Row Dumbbell", "N")
    End Sub

    Private Sub ll_back_16_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_back_16_a.LinkClicked
        ' This is the last back handler. The title "Vertical Seated Machine Row" reorders the
        ' words of Vertical_Row_Machine and adds "Seated".
        p_show_animation("Vertical_Row_Machine", "Vertical Seated Machine Row", "N")
    End Sub

    Private Sub ll_biceps_1_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_1_a.LinkClicked
        ' Every biceps handler in this file passes "N" except 3_a. The alternate curl names use
        ' the plural Curls, while the titles use "Curl".
        p_show_animation("Alternate_Dumbbell_Curls_Seated", "Alternate Dumbbell Curl Seated", "N")
    End Sub

    Private Sub ll_biceps_1_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_1_b.LinkClicked
        p_show_animation("Alternate_Dumbbell_Curls", "Alternate Dumbbell Curl", "N")
    End Sub

    Private Sub ll_biceps_2_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_2_a.LinkClicked
        p_show_animation("Bicep_Curl_Barbell", "Bicep Curl Barbell", "N")
    End Sub

    Private Sub ll_biceps_2_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_2_b.LinkClicked
        p_show_animation("Bicep_Curl_Cable", "Bicep Curl Cable", "N")
    End Sub

    Private Sub ll_biceps_2_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_2_c.LinkClicked
        p_show_animation("Bicep_Curl_Dumbbell", "Bicep Curl Dumbbell", "N")
    End Sub

    Private Sub ll_biceps_3_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_3_a.LinkClicked
        ' The seated form passes "Y" while the standing form below passes "N". The flag is set per
        ' link, not per exercise, so each variant has to be checked on its own when the flag
        ' changes.
        p_show_animation("Concentration_Curl_Seated", "Concentrated Curl Seated", "Y")
    End Sub

    Private Sub ll_biceps_3_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_3_b.LinkClicked
        p_show_animation("Concentration_Curl_Standing", "Concentrated Curl Standing", "N")
    End Sub

    Private Sub ll_biceps_4_a_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_4_a.LinkClicked
        ' The hammer names put Seated or Standing first and leave out "Curl". For example,
        ' Seated_Hammer_Both is shown as "Hammer Curl Seated", and 4_b's title adds "Single".
        p_show_animation("Seated_Hammer_Both", "Hammer Curl Seated", "N")
    End Sub

    Private Sub ll_biceps_4_b_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_4_b.LinkClicked
        p_show_animation("Seated_Hammer_Single", "Hammer Curl Seated Single", "N")
    End Sub

    Private Sub ll_biceps_4_c_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ll_biceps_4_c.LinkClicked
        ' This is the last handler in the class. Its name contains Both, but its title "Hammer
        ' Curl Standing" has no matching word.
        p_show_animation("Standing_Hammer_Both", "Hammer Curl Standing", "N")
    End Sub

End Class
