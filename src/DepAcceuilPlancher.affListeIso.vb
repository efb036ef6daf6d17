Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one button per entry of Liste_Iso_Interm, labelled with that entry's Nom, for lists of
    ''' 1 to 27 entries. Entry k goes on Button_(10+k), so the buttons used always run from
    ''' Button_10 up without gaps. For example, 4 entries fill Button_10 to Button_13. An empty list
    ''' matches no case below and gets no button turned on here. A longer list shows its first 27:
    ''' 30 entries show the first 27.
    ''' </summary>
    Public Function affListeIso()
        ' Ends up holding the number of entries in the list. It drives the choice of case below.
        Dim compteur As Integer = 0
        ' Stops as soon as compteur reaches Liste_Iso_Interm.Count, so compteur leaves the loop
        ' equal to that count. When the list is empty, the condition already holds and the loop
        ' body never runs, leaving compteur at 0.
        Do Until compteur = Liste_Iso_Interm.Count
            compteur += 1
        Loop

        ' Must run before the Select. Every case below only turns buttons on and sets their text;
        ' none turns a button off. So a button left visible by an earlier, longer list would stay
        ' on screen with its old label unless it is cleared here first.
        effacerButtons_10()
        ' The case labels are written as strings but are matched against the integer count by
        ' value. Case "3" is taken when compteur is 3. A count of 0 falls through every case and
        ' leaves the buttons as effacerButtons_10 left them; a count above 27 takes the last case.
        Select Case compteur
            ' One entry shows only Button_10, using index 0. Index 0 is the first entry, and each
            ' case reads indexes 0 to compteur - 1, which all exist when compteur equals the
            ' count.
            Case "1"
                ' With compteur at 1, index 0 is both the first and the last entry, so this case
                ' reads no other index. Button_11 to Button_36 are not touched in this case and
                ' keep whatever state effacerButtons_10 gave them.
                Button_10.Visible = True
                ' The button text is the entry's Nom as it stands, with no trimming or length
                ' check.
                Button_10.Text = Liste_Iso_Interm(0).Nom
            ' Each case repeats every assignment of the case before it and adds one button. Case n
            ' sets Button_10 to Button_(9+n) from indexes 0 to n-1. A change to how one button is
            ' filled has to be made in every case that uses it, or lists of different lengths will
            ' show it differently.
            Case "2"
                ' Select Case runs exactly one branch, so this two-entry case cannot build on Case
                ' "1". It starts again from Button_10 and sets index 0 the same way, so the first
                ' button reads the same for one entry or for two.
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                ' Button_11 is the one button this case adds over Case "1". It takes index 1,
                ' which is compteur - 1 and so the last index a two-entry list has.
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
            ' Three entries map to Button_10, Button_11 and Button_12, reading indexes 0, 1 and 2.
            ' Each read stays below compteur, so none of them goes past the end of a three-entry
            ' list.
            Case "3"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                ' Index 2 is the last entry of a three-entry list. Button_12 is the first button
                ' past the two that Case "2" fills, and 12 - 10 = 2 keeps the index-plus-ten rule.
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom

            ' Four entries: the three pairs of Case "3" are written out again, then Button_13
            ' takes index 3. In every line of this branch the button number minus 10 gives the
            ' index read.
            Case "4"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                ' Index 3 is the highest index this case reads, one below the count of 4.
                ' Button_14 and every later button keep the state effacerButtons_10 gave them.
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom

            ' Worked example: 5 entries light Button_10 to Button_14 with indexes 0 to 4.
            ' Button_15 and above are left as cleared.
            Case "5"
                ' Each branch lists every button from Button_10 up, because only the matching
                ' branch runs. Copying just the new pair into a case would leave Button_10 and the
                ' others cleared for that list length.
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                ' Button_14 with index 4 is the pair this case adds over Case "4". Placed in Case
                ' "4", this same line would read index 4 of a four-entry list, past its end.
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom

            ' Six entries fill Button_10 to Button_15 from indexes 0 to 5, by the same rule of
            ' button number equals index plus ten. Button_16 and above stay as cleared.
            Case "6"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                ' Button_15 reads index 5, which exists only because compteur is 6 in this branch.
                ' The count taken by the loop is what guarantees this read, since no branch checks
                ' an index itself.
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom

            ' Seven entries fill Button_10 to Button_16. The number of Visible and Text pairs in a
            ' branch equals its case number, here seven pairs for seven entries, which gives a
            ' quick way to check a branch after an edit.
            Case "7"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                ' Index 6 is the seventh and last entry read for this length. 16 - 10 = 6, so
                ' Button_16 follows the same offset as every earlier button.
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom

            ' Eight entries: Button_10 to Button_17 take indexes 0 to 7. The first seven pairs are
            ' identical to Case "7", line for line.
            Case "8"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                ' Button_17 is new in this case and reads index 7, the last index of an
                ' eight-entry list. Button_18 onward is not set when the count is 8.
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom

            ' Nine entries: Button_10 to Button_18 take indexes 0 to 8. Button_19 and later keep
            ' the state effacerButtons_10 gave them for this length.
            Case "9"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                ' Button_18 with index 8 closes this branch; 18 - 10 = 8. A nine-entry list has no
                ' index 9, so the Button_19 pair only appears from the ten-entry case on.
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom

            ' From ten entries onward, the button number no longer matches the index plus one.
            ' Button_19 carries index 9 and Button_20 carries index 10, always the index plus ten.
            Case "10"
                ' The ten-entry branch fills Button_10 to Button_19 from indexes 0 to 9. All of
                ' these pairs match Case "9" except the last one.
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                ' Button_19 takes index 9, the tenth entry. With compteur at 10 this is compteur -
                ' 1, the last valid index.
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom

            ' Eleven entries: Button_10 to Button_20 take indexes 0 to 10. Index 10 is read only
            ' in this branch and the ones after it, where compteur is at least 11.
            Case "11"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                ' Button_20 reads index 10; 20 - 10 = 10. It is the only pair this branch adds to
                ' the ten-entry case.
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom

            ' Twelve entries fill Button_10 to Button_21 from indexes 0 to 11. Button_22 through
            ' Button_36 are left as cleared.
            Case "12"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                ' Button_21 with index 11 is the one pair added over Case "11". Index 11 is the
                ' twelfth entry and the last one a twelve-entry list holds.
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom

            ' Thirteen entries fill Button_10 to Button_22. The highest index read is 12, one
            ' below the count, as in every branch.
            Case "13"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                ' Button_22 carries index 12, since 22 - 10 = 12. Any change to how Button_22 is
                ' filled must also be made in each later branch that sets it, fifteen branches in
                ' all.
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom

            ' Fourteen entries: Button_10 to Button_23 take indexes 0 to 13. The thirteen pairs
            ' before the last one repeat Case "13" exactly.
            Case "14"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                ' Button_23 with index 13 is new in this branch. Button_24 and above keep their
                ' cleared state for a fourteen-entry list.
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom

            ' Fifteen entries fill Button_10 to Button_24 from indexes 0 to 14. The label "15" is
            ' compared as the number 15 against compteur.
            Case "15"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                ' Button_24 takes index 14, the fifteenth entry and the last one read here; 24 -
                ' 10 = 14.
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom

            ' Sixteen entries: Button_10 to Button_25 from indexes 0 to 15. Only the final pair
            ' differs from Case "15".
            Case "16"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                ' Button_25 reads index 15, which a sixteen-entry list has as its last. Moving
                ' this pair into Case "15" would read one past the end of that list.
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom

            ' Seventeen entries fill Button_10 to Button_26 from indexes 0 to 16. Seventeen
            ' Visible and Text pairs appear in this branch, one for each entry.
            Case "17"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                ' Button_26 with index 16 is the pair this branch adds. With compteur at 17, index
                ' 16 is compteur - 1.
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom

            ' Eighteen entries: Button_10 to Button_27 take indexes 0 to 17. Button_28 onward is
            ' left as effacerButtons_10 set it.
            Case "18"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                ' Button_27 reads index 17; 27 - 10 = 17. From here the button numbers climb past
                ' the case number, since the offset of ten never changes.
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom

            ' Nineteen entries fill Button_10 to Button_28 from indexes 0 to 18. As with every
            ' branch, the indexes were never checked one by one; the loop's count alone keeps them
            ' in range.
            Case "19"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom
                ' Button_28 takes index 18, the nineteenth and last entry for this length. This is
                ' the only pair not already in Case "18".
                Button_28.Visible = True
                Button_28.Text = Liste_Iso_Interm(18).Nom

            ' Twenty entries: Button_10 to Button_29 from indexes 0 to 19. Button_30 and later
            ' stay cleared when the count is 20.
            Case "20"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Iso_Interm(18).Nom
                ' Button_29 with index 19 is new in this branch; 29 - 10 = 19. A twenty-entry list
                ' has nothing at index 20, which is why Button_30 waits for the next case.
                Button_29.Visible = True
                Button_29.Text = Liste_Iso_Interm(19).Nom

            ' Twenty-one entries fill Button_10 to Button_30, reading indexes 0 to 20. The first
            ' twenty pairs repeat Case "20" unchanged.
            Case "21"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Iso_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Iso_Interm(19).Nom
                ' Button_30 reads index 20, the twenty-first entry. With compteur at 21 it is the
                ' highest index this branch may read.
                Button_30.Visible = True
                Button_30.Text = Liste_Iso_Interm(20).Nom

            ' Twenty-two entries: Button_10 to Button_31 take indexes 0 to 21. Button_32 through
            ' Button_36 keep their cleared state.
            Case "22"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Iso_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Iso_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Iso_Interm(20).Nom
                ' Button_31 with index 21 is the one pair added over Case "21"; 31 - 10 = 21.
                Button_31.Visible = True
                Button_31.Text = Liste_Iso_Interm(21).Nom

            ' Twenty-three entries fill Button_10 to Button_32 from indexes 0 to 22. Each pair
            ' sets Visible first and then Text, as in every other branch.
            Case "23"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Iso_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Iso_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Iso_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Iso_Interm(21).Nom
                ' Button_32 takes index 22, the last entry of a twenty-three-entry list. No later
                ' button is set for this length.
                Button_32.Visible = True
                Button_32.Text = Liste_Iso_Interm(22).Nom

            ' Twenty-four entries: Button_10 to Button_33 from indexes 0 to 23. Only the last pair
            ' is missing from Case "23".
            Case "24"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Iso_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Iso_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Iso_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Iso_Interm(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Iso_Interm(22).Nom
                ' Button_33 reads index 23; 33 - 10 = 23. With compteur at 24 that is compteur -
                ' 1.
                Button_33.Visible = True
                Button_33.Text = Liste_Iso_Interm(23).Nom

            ' Twenty-five entries fill Button_10 to Button_34 from indexes 0 to 24. Button_35 and
            ' Button_36 stay cleared for this count.
            Case "25"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Iso_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Iso_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Iso_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Iso_Interm(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Iso_Interm(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Iso_Interm(23).Nom
                ' Button_34 with index 24 is new in this branch. Index 24 is the twenty-fifth
                ' entry, the last one this list length holds.
                Button_34.Visible = True
                Button_34.Text = Liste_Iso_Interm(24).Nom

            ' Twenty-six entries: Button_10 to Button_35 take indexes 0 to 25. This is the last
            ' branch that matches one exact count; the next one matches a range.
            Case "26"
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Iso_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Iso_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Iso_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Iso_Interm(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Iso_Interm(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Iso_Interm(23).Nom
                Button_34.Visible = True
                Button_34.Text = Liste_Iso_Interm(24).Nom
                ' Button_35 reads index 25; 35 - 10 = 25. Button_36 is not set here, so for a
                ' twenty-six-entry list it keeps the state effacerButtons_10 gave it.
                Button_35.Visible = True
                Button_35.Text = Liste_Iso_Interm(25).Nom

            ' This is the largest list shown: 27 entries fill Button_10 to Button_36 from indexes
            ' 0 to 26. A 28th entry needs its own case with one more button. Without one, a
            ' 28-entry list shows its first 27 here.
            Case Is >= 27
                ' Is >= 27 matches a range rather than one value, so every count of 27 or more
                ' lands here. Only a count of 0 matches no branch. The pairs up to Button_35
                ' repeat Case "26" line for line.
                Button_10.Visible = True
                Button_10.Text = Liste_Iso_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Iso_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Iso_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Iso_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Iso_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Iso_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Iso_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Iso_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Iso_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Iso_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Iso_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Iso_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Iso_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Iso_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Iso_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Iso_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Iso_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Iso_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Iso_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Iso_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Iso_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Iso_Interm(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Iso_Interm(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Iso_Interm(23).Nom
                Button_34.Visible = True
                Button_34.Text = Liste_Iso_Interm(24).Nom
                Button_35.Visible = True
                Button_35.Text = Liste_Iso_Interm(25).Nom
                ' Button_36 is the last button this method sets, and only this case reaches it.
                Button_36.Visible = True
                ' Index 26 always exists when this line runs, since the branch needs compteur of
                ' at least 27. No index above 26 is read anywhere, so entries past the
                ' twenty-seventh never reach a button.
                Button_36.Text = Liste_Iso_Interm(26).Nom


        End Select

        ' The function has no declared return type and always returns Nothing. The result of the
        ' call is the change to the buttons, not the returned value.
        Return Nothing
    End Function

End Class
