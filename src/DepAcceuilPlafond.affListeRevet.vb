Partial Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    ''' <summary>
    ''' Shows one button per entry of Liste_Revet_Interm, captioned with that entry's Nom. Item(k)
    ''' always goes to Button_(k+10), so the 27 buttons Button_10 to Button_36 cover indexes 0 to 26
    ''' and no more. All effects go through the buttons' Visible and Text properties.
    ''' </summary>
    Public Function affListeRevet()

        ' inc ends up equal to Liste_Revet_Interm.Count. It is the only value the Select Case
        ' below branches on.
        Dim inc As Integer = 0

        ' Counts up from zero until inc equals Count. A list of 3 runs the body at 0, 1 and 2 and
        ' leaves inc at 3. An empty list skips the body and leaves inc at 0. Count is read again
        ' at every test of the condition.
        Do While inc <> Liste_Revet_Interm.Count

            ' Each pass adds one, so the body runs once per entry and inc stops exactly on Count.
            ' For 27 entries the body runs 27 times and inc ends at 27, which reaches Case Is >=
            ' 27. For 5 entries it ends at 5 and Case "5" runs.
            inc = inc + 1

        Loop

        ' Runs after the count and before any button is shown. The cases below override its effect
        ' only on the buttons they set. Every button above the last one a case shows keeps the
        ' state this call leaves it in.
        effacerButtons_10()

        ' The quoted labels are compared as numbers against the Integer inc, so "10" matches ten.
        ' There is no Case "0". An empty list changes no button here, and the screen stays as
        ' effacerButtons_10 left it. A list of more than 27 entries takes the last case.
        Select Case inc

            ' One entry: only Button_10 is shown, captioned with Item(0). Button_11 to Button_36
            ' are not touched.
            Case "1"

                ' Reached only when Count is 1. Button_10 is the slot for index 0, because its
                ' number minus the offset of 10 gives 0.
                Button_10.Visible = True

                ' Item(0) is the one valid index for a single entry. If that entry is Nothing,
                ' reading Nom on it raises a NullReferenceException, and the method stops with
                ' Button_10 already made visible by the line above.
                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

            ' Each case repeats every pair from the case before it and adds one more. A case for N
            ' entries sets exactly N buttons, so the highest index it reads is N - 1, which stays
            ' below Count. A case with an extra pair would read past the end of the list.
            Case "2"

                ' This Button_10 pair is a copy of the one in Case "1". A change to how Button_10
                ' is captioned has to be repeated in all 27 branches that contain it, from Case
                ' "1" through Case Is >= 27. Otherwise some counts would show the old caption.
                Button_10.Visible = True

                ' Every branch from Case "1" upward writes this pair, so any non-empty list
                ' captions Button_10. Only the empty list, which matches no branch, leaves it as
                ' effacerButtons_10 set it.
                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                ' Button_11 maps to index 1, since 11 minus 10 gives 1. It is first touched in
                ' this branch, so a single-entry list never writes to it here.
                Button_11.Visible = True

                ' Index 1 equals inc minus 1, the highest index a count of 2 allows, so this read
                ' stays inside the list.
                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

            ' Three entries: Button_10 to Button_12 take Item(0) to Item(2).
            Case "3"

                ' Visual Basic runs only the first matching Case and has no fall-through. That is
                ' why this branch restates the earlier pairs instead of continuing from Case "2";
                ' six writes follow, two per entry.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                ' Button_12 takes index 2. Its pair appears in 25 branches, Case "3" to Case "26"
                ' plus the open-ended one, so a change to it must be made 25 times.
                Button_12.Visible = True

                ' If this read raises, for instance because the third entry is Nothing, Button_10
                ' and Button_11 already carry their captions. Button_12 is then visible but still
                ' shows the text it had before this call.
                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

            ' Four entries: Button_10 to Button_13 take Item(0) to Item(3). Button_14 and up are
            ' left alone.
            Case "4"

                ' The first three pairs here are the same as in Case "3". From this branch on, the
                ' first four pairs stay identical in every branch, and only the tail grows by one
                ' button per extra entry.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                ' Button_13 takes index 3, the fourth entry. With four entries inc is 4, and the
                ' last valid index is 4 minus 1, the 3 read on the next line.
                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

            ' Five entries: Button_10 to Button_14 show Item(0) to Item(4).
            Case "5"

                ' Five entries mean ten property writes. The pairs run in button order, so an
                ' exception part-way through leaves the lower buttons updated and the higher ones
                ' untouched.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                ' Button_14 stands for index 4, the fifth entry. Its pair occurs in 23 branches,
                ' which is 37 minus 14: Case "5" to Case "26" and Case Is >= 27.
                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

            ' Six entries: Button_10 to Button_15 show Item(0) to Item(5).
            Case "6"

                ' Within a pair, setting Visible before Text does not change the end state,
                ' because both writes land before the method returns. Swapping them only matters
                ' if the Text read raises between the two.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                ' Button_15 maps to index 5, since 15 minus 10 gives 5. Six entries give a top
                ' index of 5, which is read on the next line.
                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

            ' Seven entries: Button_10 to Button_16 show Item(0) to Item(6).
            Case "7"

                ' Seven entries mean fourteen writes, reading Item(0) to Item(6) once each in
                ' rising order.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                ' Button_16 takes index 6. Seven is the smallest count that writes to it, and its
                ' pair is repeated in 21 branches.
                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

            ' Eight entries: Button_10 to Button_17 show Item(0) to Item(7).
            Case "8"

                ' Sixteen property writes follow, two for each of the eight entries, touching
                ' Button_10 through Button_17 in rising order.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                ' Button_17 holds index 7. Its pair is copied into 20 branches, Case "8" to Case
                ' "26" and Case Is >= 27, and all copies must stay alike.
                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

            ' Nine entries: Button_10 to Button_18 show Item(0) to Item(8).
            Case "9"

                ' Nine entries mean eighteen writes. The loop above ran nine times to leave inc at
                ' 9.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                ' Button_18 corresponds to index 8, since 18 minus 10 gives 8, which is the ninth
                ' entry. Nine is the smallest count that writes to it.
                Button_18.Visible = True

                ' Item(8) is the last valid index when Count is 9, because indexes start at 0.
                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

            ' Ten entries: Button_10 to Button_19 show Item(0) to Item(9). This is the first case
            ' where the button number has two digits that differ from the index by 10, for example
            ' Button_19 for Item(9).
            Case "10"

                ' Ten entries give twenty writes in this branch, reading every index from 0 to 9.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                ' Item(9) is the tenth entry and the highest index a count of 10 allows.
                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

            ' Eleven entries: Button_10 to Button_20 show Item(0) to Item(10).
            Case "11"

                ' Eleven entries mean twenty-two writes. This is the first branch whose reads
                ' reach a two-digit index.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                ' Button_20 takes index 10, the first two-digit index. The subtraction of 10 still
                ' holds: 20 minus 10 gives 10.
                Button_20.Visible = True

                ' If the eleventh entry is Nothing, this read raises after Button_10 to Button_19
                ' have their captions and Button_20 has just been made visible.
                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

            ' Twelve entries: Button_10 to Button_21 show Item(0) to Item(11).
            Case "12"

                ' Twelve entries mean twenty-four writes, with Item(0) to Item(11) each read
                ' exactly once in this branch.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                ' Button_21 maps to index 11. It appears in 16 branches, from Case "12" to Case
                ' "26" plus Case Is >= 27.
                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

            ' Thirteen entries: Button_10 to Button_22 show Item(0) to Item(12).
            Case "13"

                ' Thirteen entries mean twenty-six writes, ending on Button_22.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                ' Button_22 takes index 12, since 22 minus 10 gives 12. Thirteen is the smallest
                ' count that reaches it.
                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

            ' Fourteen entries: Button_10 to Button_23 show Item(0) to Item(13).
            Case "14"

                ' The link between list position and button is fixed only by these names. Moving
                ' an entry to another position in Liste_Revet_Interm moves its caption to a
                ' different button on the next call.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                ' Button_23 takes index 13. With fourteen entries, 13 is inc minus 1, the last
                ' index read in this branch.
                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

            ' Fifteen entries: Button_10 to Button_24 show Item(0) to Item(14).
            Case "15"

                ' Thirty writes follow, two for each of the fifteen entries.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                ' Button_24 holds index 14. Its pair is repeated in 13 branches, Case "15" to Case
                ' "26" and Case Is >= 27, and all copies must stay alike.
                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

            ' Sixteen entries: Button_10 to Button_25 show Item(0) to Item(15).
            Case "16"

                ' Sixteen entries mean thirty-two writes, ending on Button_25.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                ' Button_25 takes index 15, since 25 minus 10 gives 15. Only counts of 16 and
                ' above reach it.
                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

            ' Seventeen entries: Button_10 to Button_26 show Item(0) to Item(16).
            Case "17"

                ' Seventeen entries mean thirty-four writes. The Integer 17 left by the loop
                ' matches the label "17" here.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                ' Button_26 stands for index 16. It is set in 11 branches, from Case "17" through
                ' Case Is >= 27.
                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

            ' Eighteen entries: Button_10 to Button_27 show Item(0) to Item(17).
            Case "18"

                ' Eighteen entries give thirty-six writes, two per entry, running from Button_10
                ' upward.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                ' Button_27 takes index 17, since 27 minus 10 gives 17. A count of 18 is the
                ' smallest that reaches it.
                Button_27.Visible = True

                ' If the eighteenth entry is Nothing, this read raises with Button_10 to Button_26
                ' already captioned. Button_27 is then visible but still shows its earlier text.
                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

            ' Nineteen entries: Button_10 to Button_28 show Item(0) to Item(18).
            Case "19"

                ' Nineteen entries mean thirty-eight writes, ending on Button_28.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                Button_27.Visible = True

                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

                ' Button_28 maps to index 18. Its pair is repeated in 9 branches, Case "19" to
                ' Case "26" plus Case Is >= 27.
                Button_28.Visible = True

                Button_28.Text = Liste_Revet_Interm.Item(18).Nom

            ' Twenty entries: Button_10 to Button_29 show Item(0) to Item(19).
            Case "20"

                ' Twenty entries mean forty writes, reading Item(0) to Item(19).
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                Button_27.Visible = True

                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

                Button_28.Visible = True

                Button_28.Text = Liste_Revet_Interm.Item(18).Nom

                ' Button_29 takes index 19, the twentieth entry and the top index a count of 20
                ' allows.
                Button_29.Visible = True

                Button_29.Text = Liste_Revet_Interm.Item(19).Nom

            ' Twenty-one entries: Button_10 to Button_30 show Item(0) to Item(20).
            Case "21"

                ' Twenty-one entries mean forty-two writes, from Button_10 to Button_30.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                Button_27.Visible = True

                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

                Button_28.Visible = True

                Button_28.Text = Liste_Revet_Interm.Item(18).Nom

                Button_29.Visible = True

                Button_29.Text = Liste_Revet_Interm.Item(19).Nom

                ' Button_30 stands for index 20, since 30 minus 10 gives 20. Counts of 21 and more
                ' reach it, and its pair occurs in 7 branches.
                Button_30.Visible = True

                Button_30.Text = Liste_Revet_Interm.Item(20).Nom

            ' Twenty-two entries: Button_10 to Button_31 show Item(0) to Item(21).
            Case "22"

                ' Twenty-two entries fill Button_10 to Button_31 with forty-four writes.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                Button_27.Visible = True

                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

                Button_28.Visible = True

                Button_28.Text = Liste_Revet_Interm.Item(18).Nom

                Button_29.Visible = True

                Button_29.Text = Liste_Revet_Interm.Item(19).Nom

                Button_30.Visible = True

                Button_30.Text = Liste_Revet_Interm.Item(20).Nom

                ' Button_31 takes index 21, which equals inc minus 1 for inc 22, so the read stays
                ' in range.
                Button_31.Visible = True

                Button_31.Text = Liste_Revet_Interm.Item(21).Nom

            ' Twenty-three entries: Button_10 to Button_32 show Item(0) to Item(22).
            Case "23"

                ' Twenty-three entries mean forty-six writes, ending at Button_32.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                Button_27.Visible = True

                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

                Button_28.Visible = True

                Button_28.Text = Liste_Revet_Interm.Item(18).Nom

                Button_29.Visible = True

                Button_29.Text = Liste_Revet_Interm.Item(19).Nom

                Button_30.Visible = True

                Button_30.Text = Liste_Revet_Interm.Item(20).Nom

                Button_31.Visible = True

                Button_31.Text = Liste_Revet_Interm.Item(21).Nom

                ' Button_32 maps to index 22. Only Case "23" to Case "26" and Case Is >= 27 write
                ' to it, five branches in all.
                Button_32.Visible = True

                Button_32.Text = Liste_Revet_Interm.Item(22).Nom

            ' Twenty-four entries: Button_10 to Button_33 show Item(0) to Item(23).
            Case "24"

                ' Twenty-four entries: Item(0) to Item(23) are each read once, with two writes
                ' apiece.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                Button_27.Visible = True

                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

                Button_28.Visible = True

                Button_28.Text = Liste_Revet_Interm.Item(18).Nom

                Button_29.Visible = True

                Button_29.Text = Liste_Revet_Interm.Item(19).Nom

                Button_30.Visible = True

                Button_30.Text = Liste_Revet_Interm.Item(20).Nom

                Button_31.Visible = True

                Button_31.Text = Liste_Revet_Interm.Item(21).Nom

                Button_32.Visible = True

                Button_32.Text = Liste_Revet_Interm.Item(22).Nom

                ' Button_33 takes index 23, since 33 minus 10 gives 23. Four branches contain this
                ' pair: Case "24", Case "25", Case "26" and Case Is >= 27.
                Button_33.Visible = True

                Button_33.Text = Liste_Revet_Interm.Item(23).Nom

            ' Twenty-five entries: Button_10 to Button_34 show Item(0) to Item(24).
            Case "25"

                ' Twenty-five entries mean fifty writes, ending at Button_34.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                Button_27.Visible = True

                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

                Button_28.Visible = True

                Button_28.Text = Liste_Revet_Interm.Item(18).Nom

                Button_29.Visible = True

                Button_29.Text = Liste_Revet_Interm.Item(19).Nom

                Button_30.Visible = True

                Button_30.Text = Liste_Revet_Interm.Item(20).Nom

                Button_31.Visible = True

                Button_31.Text = Liste_Revet_Interm.Item(21).Nom

                Button_32.Visible = True

                Button_32.Text = Liste_Revet_Interm.Item(22).Nom

                Button_33.Visible = True

                Button_33.Text = Liste_Revet_Interm.Item(23).Nom

                ' Button_34 holds index 24, the twenty-fifth entry. It appears in three branches:
                ' Case "25", Case "26" and Case Is >= 27.
                Button_34.Visible = True

                Button_34.Text = Liste_Revet_Interm.Item(24).Nom

            ' Twenty-six entries: Button_10 to Button_35 show Item(0) to Item(25). Only Button_36
            ' is left as effacerButtons_10 set it.
            Case "26"

                ' Fifty-two writes follow, two for each of the twenty-six entries.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                Button_27.Visible = True

                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

                Button_28.Visible = True

                Button_28.Text = Liste_Revet_Interm.Item(18).Nom

                Button_29.Visible = True

                Button_29.Text = Liste_Revet_Interm.Item(19).Nom

                Button_30.Visible = True

                Button_30.Text = Liste_Revet_Interm.Item(20).Nom

                Button_31.Visible = True

                Button_31.Text = Liste_Revet_Interm.Item(21).Nom

                Button_32.Visible = True

                Button_32.Text = Liste_Revet_Interm.Item(22).Nom

                Button_33.Visible = True

                Button_33.Text = Liste_Revet_Interm.Item(23).Nom

                Button_34.Visible = True

                Button_34.Text = Liste_Revet_Interm.Item(24).Nom

                ' Button_35 takes index 25, the top index for a count of 26. Its pair appears only
                ' here and in Case Is >= 27.
                Button_35.Visible = True

                Button_35.Text = Liste_Revet_Interm.Item(25).Nom

            ' Twenty-seven entries, the largest count handled: every button from Button_10 to
            ' Button_36 is shown. A 28th entry would need its own case and a Button_37; until then a
            ' count of 28 or more shows the first 27 here.
            Case Is >= 27

                ' For a count of 30, the test 30 >= 27 holds and this branch runs. Item(27) to
                ' Item(29) are never read, so those three entries get no button. The branch always
                ' makes fifty-four writes.
                Button_10.Visible = True

                Button_10.Text = Liste_Revet_Interm.Item(0).Nom

                Button_11.Visible = True

                Button_11.Text = Liste_Revet_Interm.Item(1).Nom

                Button_12.Visible = True

                Button_12.Text = Liste_Revet_Interm.Item(2).Nom

                Button_13.Visible = True

                Button_13.Text = Liste_Revet_Interm.Item(3).Nom

                Button_14.Visible = True

                Button_14.Text = Liste_Revet_Interm.Item(4).Nom

                Button_15.Visible = True

                Button_15.Text = Liste_Revet_Interm.Item(5).Nom

                Button_16.Visible = True

                Button_16.Text = Liste_Revet_Interm.Item(6).Nom

                Button_17.Visible = True

                Button_17.Text = Liste_Revet_Interm.Item(7).Nom

                Button_18.Visible = True

                Button_18.Text = Liste_Revet_Interm.Item(8).Nom

                Button_19.Visible = True

                Button_19.Text = Liste_Revet_Interm.Item(9).Nom

                Button_20.Visible = True

                Button_20.Text = Liste_Revet_Interm.Item(10).Nom

                Button_21.Visible = True

                Button_21.Text = Liste_Revet_Interm.Item(11).Nom

                Button_22.Visible = True

                Button_22.Text = Liste_Revet_Interm.Item(12).Nom

                Button_23.Visible = True

                Button_23.Text = Liste_Revet_Interm.Item(13).Nom

                Button_24.Visible = True

                Button_24.Text = Liste_Revet_Interm.Item(14).Nom

                Button_25.Visible = True

                Button_25.Text = Liste_Revet_Interm.Item(15).Nom

                Button_26.Visible = True

                Button_26.Text = Liste_Revet_Interm.Item(16).Nom

                Button_27.Visible = True

                Button_27.Text = Liste_Revet_Interm.Item(17).Nom

                Button_28.Visible = True

                Button_28.Text = Liste_Revet_Interm.Item(18).Nom

                Button_29.Visible = True

                Button_29.Text = Liste_Revet_Interm.Item(19).Nom

                Button_30.Visible = True

                Button_30.Text = Liste_Revet_Interm.Item(20).Nom

                Button_31.Visible = True

                Button_31.Text = Liste_Revet_Interm.Item(21).Nom

                Button_32.Visible = True

                Button_32.Text = Liste_Revet_Interm.Item(22).Nom

                Button_33.Visible = True

                Button_33.Text = Liste_Revet_Interm.Item(23).Nom

                Button_34.Visible = True

                Button_34.Text = Liste_Revet_Interm.Item(24).Nom

                Button_35.Visible = True

                ' Every index read in this branch exists, because the branch runs only when inc,
                ' which equals Count, is at least 27. Index 25 is therefore always in range here.
                Button_35.Text = Liste_Revet_Interm.Item(25).Nom

                ' Button_36 with Item(26) is the last slot. Index 26 plus the offset of 10 gives
                ' the highest button number used on this screen.
                Button_36.Visible = True

                ' Item(26) is the 27th entry, guaranteed by the same lower bound of 27. If it is
                ' Nothing, reading Nom raises with Button_36 already visible and every lower
                ' button already captioned.
                Button_36.Text = Liste_Revet_Interm.Item(26).Nom

        End Select


    End Function
#End Region
End Class
