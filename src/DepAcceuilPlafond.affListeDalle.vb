Imports System.Security.AccessControl
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the tile buttons from Liste_Dalle_Interm. The tile at index i always goes to
    ''' Button_(10 + i), so Button_10 to Button_36 cover indices 0 to 26. It has no return type and
    ''' never assigns a result, so every caller gets Nothing back.
    ''' </summary>
    Public Function affListeDalle()
        ' Ends up holding the number of tiles in Liste_Dalle_Interm. It is the only value the
        ' Select Case below uses to decide how many buttons to fill.
        Dim intCpt As Integer

        ' Must start at zero. The loop stops only when the counter equals Count exactly. A start
        ' above Count would never match, and the loop would run until the Integer overflows.
        intCpt = 0

        ' Liste_Dalle_Interm must be set before this call. A Nothing list fails here, before any
        ' button is touched. Count is read again on every pass, so the list must not change while
        ' the loop runs. With an empty list the body never runs and intCpt stays 0.
        Do While intCpt <> Liste_Dalle_Interm.Count

            ' After the last pass intCpt equals Count. For example, a list of 5 tiles gives 5
            ' passes and a count of 5.
            intCpt = intCpt + 1
        Loop

        '------------On efface la liste présente----------------
        effacerButtons_10()


        '------------On affiche la nouvelle liste------------

        Select Case intCpt

            ' The case labels are strings, while intCpt is an Integer. A match depends on Visual
            ' Basic converting between them, so count 1 matches "1". A count of 0 matches no case and
            ' none of the assignments below run; anything above 27 takes the last case. No case
            ' ever sets Visible back to False. Buttons left over from an earlier, longer list are
            ' hidden only by the clearing call made before the Select Case, so that call must stay
            ' ahead of it.
            Case "1"
                ' With a single tile, Button_10 is the only tile button shown. Button_11 to
                ' Button_36, 26 buttons in all, keep the Visible False set by the clearing call
                ' that ran just before this Select Case.
                Button_10.Visible = True
                ' The button text is the tile's Nom exactly as stored; nothing else is added to it
                ' here.
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
            ' Each case repeats every assignment of the case before it and adds one more button.
            ' Case n fills Button_10 to Button_(9 + n) from Item(0) to Item(n - 1). For example,
            ' case 2 fills Button_10 and Button_11 from Item(0) and Item(1). The highest index
            ' read in a case is always one below the count it matches, so no case reads past the
            ' end of the list.
            Case "2"
                ' Two tiles. Button_10 takes Item(0) again, just as in case 1. A Visual Basic
                ' Select Case runs only the first matching case and never falls through, so each
                ' case has to set every button it shows.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                ' Button_11 reads index 1, the highest index that is valid for a two-tile list.
                ' Button_12 to Button_36, 25 buttons, stay hidden.
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
            Case "3"
                ' Three tiles fill Button_10 to Button_12 from Item(0) to Item(2). Twenty-seven
                ' buttons minus the 3 filled here leaves 24 buttons hidden, from Button_13 to
                ' Button_36.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                ' Item(2) is the last index read in this case. A list with a fourth entry would
                ' have counted to 4 in the loop and gone to case 4 instead.
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
            Case "4"
                ' Four tiles fill Button_10 to Button_13. Because the count comes from the loop
                ' above and the list is only read here, Item(3) is the highest index this case
                ' needs.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                ' Button_13 shows the fourth name. Buttons from Button_14 on keep Visible False,
                ' but they still hold whatever Text an earlier, longer list gave them, because the
                ' clearing call changes only Visible.
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
            Case "5"
                ' Five tiles fill Button_10 to Button_14. Each button shown gets its Text replaced
                ' outright, so no name from an earlier list can remain on a visible button.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                ' When two tiles share the same Nom, two buttons show the same text. Nothing here
                ' merges, skips or marks duplicates, so the number of buttons shown always equals
                ' the tile count, up to 27.
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                ' Item(4), the fifth and last tile, goes on Button_14. That leaves 22 buttons,
                ' Button_15 to Button_36, hidden.
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
            Case "6"
                ' Six tiles fill Button_10 to Button_15 in index order. This method neither sorts
                ' nor filters the list, so the button numbering follows the order the list already
                ' holds.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                ' Button_15 takes Item(5), the sixth name, and is the last button made visible for
                ' six tiles. Twenty-one buttons remain hidden.
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
            Case "7"
                ' Seven tiles fill Button_10 to Button_16. If an entry in the list is Nothing,
                ' reading its Nom fails at that point. The buttons already set earlier in the same
                ' case then stay visible with their new names, and the later ones stay hidden.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                ' In case n, Button_k is filled only when k is at most 9 + n. Here n is 7, so
                ' Button_10 to Button_16 qualify and Button_17 does not.
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                ' Button_16 takes Item(6). Twenty-seven minus 7 leaves 20 buttons, Button_17 to
                ' Button_36, hidden.
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
            Case "8"
                ' Eight tiles fill Button_10 to Button_17. Each button is made visible and then
                ' given its text. Both assignments finish before the method returns, so the order
                ' within each pair does not change what the form ends up showing.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                ' Item(7) on Button_17 ends this case. Button_18 and every button after it keep
                ' the Visible False set by the clearing call.
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
            Case "9"
                ' Nine tiles fill Button_10 to Button_18, indices 0 to 8. Case labels are tried
                ' from the top and the first match wins, so the labels from "10" onward are
                ' reached only when no earlier label equals the count.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                ' Each case has two assignment lines per tile, so this case has 18 and the largest
                ' case, for 27 tiles or more, has 54. Any change to how a button is filled
                ' multiplies across those lines.
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                ' Button_18, with index 8, is the last button filled for nine tiles. Eighteen
                ' buttons stay hidden.
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
            ' Here 10 tiles fill Button_10 to Button_19, and the last button, Button_19, takes
            ' Item(9). The button number minus 10 gives the index in every case.
            Case "10"
                ' Ten tiles. The ten Item reads here use indices 0 to 9, so a list of exactly ten
                ' entries is read in full and nothing past its end is touched.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                ' Button_19 shows the tenth name. Seventeen buttons, Button_20 to Button_36, stay
                ' hidden.
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
            Case "11"
                ' Eleven tiles fill Button_10 to Button_20. Every button shown here was hidden
                ' moments earlier by the clearing call, so each one needs Visible set to True, not
                ' only the newly added Button_20.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                ' Button_20 takes Item(10), the eleventh tile. Sixteen buttons stay hidden.
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
            Case "12"
                ' Twelve tiles fill Button_10 to Button_21. Each Item call goes through the
                ' Liste_Dalle_Interm getter, which returns the stored reference itself, so the
                ' names come straight from the list the caller set and not from a copy.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                ' Button_15 still shows Item(5) here, as it does in every case from 6 upward. A
                ' button's index never depends on which case runs, only on its own number.
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                ' Button_21 takes Item(11). Fifteen buttons, Button_22 to Button_36, stay hidden.
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
            Case "13"
                ' Thirteen tiles fill Button_10 to Button_22 from indices 0 to 12. This is the
                ' last case before the one that reaches Button_23.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                ' Item(12) on Button_22 is the last read in this case. Fourteen buttons remain
                ' hidden.
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom


            ' 14 tiles fill Button_10 to Button_23, with Item(13) on Button_23. A change to how
            ' one button is filled must be repeated in this case and in every case that follows.
            Case "14"
                ' Fourteen tiles. The counting loop that chose this case passed through its body
                ' 14 times, once per entry, before the condition became false.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                ' Button_23 is filled last. Thirteen buttons, Button_24 to Button_36, stay hidden.
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
            Case "15"
                ' Fifteen tiles fill Button_10 to Button_24, from Item(0) to Item(14).
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                ' Button_17 gets Item(7) here, as in every case from 8 upward. In a case for n
                ' tiles, the index read on each line is always lower than n.
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                ' Button_24 takes Item(14), and 12 buttons stay hidden. Their Text is untouched,
                ' so a name left on Button_25 by an earlier, longer list is still there, just not
                ' visible.
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
            Case "16"
                ' Sixteen tiles fill Button_10 to Button_25, indices 0 to 15.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                ' Button_25 takes Item(15). Button_26 to Button_36, 11 buttons, stay hidden.
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
            Case "17"
                ' Seventeen tiles fill Button_10 to Button_26, indices 0 to 16.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                ' Only Text and Visible are set on each button. Any other property a button had,
                ' such as its position or size, is left as the form already had it.
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                ' Item(16) goes on Button_26. Ten buttons remain hidden.
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
            Case "18"
                ' Eighteen tiles fill Button_10 to Button_27, one button for each index from 0 to
                ' 17.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                ' Button_27 takes Item(17). Nine buttons, Button_28 to Button_36, stay hidden.
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
            Case "19"
                ' Nineteen tiles fill Button_10 to Button_28, indices 0 to 18.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
                ' Item(18) is the last index read in this case. Eight buttons stay hidden.
                Button_28.Visible = True
                Button_28.Text = Liste_Dalle_Interm.Item(18).Nom
            Case "20"
                ' Twenty tiles fill Button_10 to Button_29, indices 0 to 19. For this count, 9 +
                ' 20 gives 29 as the last button number.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Dalle_Interm.Item(18).Nom
                ' Button_29 takes Item(19). That leaves Button_30 to Button_36, 7 buttons, hidden.
                Button_29.Visible = True
                Button_29.Text = Liste_Dalle_Interm.Item(19).Nom
            Case "21"
                ' Twenty-one tiles fill Button_10 to Button_30. This is the first case whose last
                ' button number, 30, reaches a multiple of ten past Button_20.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Dalle_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Dalle_Interm.Item(19).Nom
                ' Button_30 takes Item(20). Six buttons stay hidden.
                Button_30.Visible = True
                Button_30.Text = Liste_Dalle_Interm.Item(20).Nom
            ' 22 tiles fill Button_10 to Button_31, and the last one, Button_31, takes Item(21).
            Case "22"
                ' Twenty-two tiles. The first nine assignments pairs here, Button_10 to Button_18,
                ' are exactly those of case 9, and the rest extend them one index at a time.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Dalle_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Dalle_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Dalle_Interm.Item(20).Nom
                ' After Button_31 only five buttons are left hidden, Button_32 to Button_36.
                Button_31.Visible = True
                Button_31.Text = Liste_Dalle_Interm.Item(21).Nom
            Case "23"
                ' Twenty-three tiles fill Button_10 to Button_32, indices 0 to 22.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Dalle_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Dalle_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Dalle_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Dalle_Interm.Item(21).Nom
                ' Item(22) on Button_32 ends the case. Four buttons stay hidden.
                Button_32.Visible = True
                Button_32.Text = Liste_Dalle_Interm.Item(22).Nom
            Case "24"
                ' Twenty-four tiles fill Button_10 to Button_33, indices 0 to 23. The hidden range
                ' for n tiles runs from Button_(10 + n) to Button_36, here Button_34 to Button_36.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Dalle_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Dalle_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Dalle_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Dalle_Interm.Item(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Dalle_Interm.Item(22).Nom
                ' Button_33 takes Item(23). Button_34, Button_35 and Button_36 stay hidden.
                Button_33.Visible = True
                Button_33.Text = Liste_Dalle_Interm.Item(23).Nom
            Case "25"
                ' Twenty-five tiles fill Button_10 to Button_34, indices 0 to 24.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Dalle_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Dalle_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Dalle_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Dalle_Interm.Item(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Dalle_Interm.Item(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Dalle_Interm.Item(23).Nom
                ' Button_34 takes Item(24). Only Button_35 and Button_36 stay hidden.
                Button_34.Visible = True
                Button_34.Text = Liste_Dalle_Interm.Item(24).Nom
            Case "26"
                ' Twenty-six tiles fill Button_10 to Button_35, one short of the full set of 27
                ' buttons.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Dalle_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Dalle_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Dalle_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Dalle_Interm.Item(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Dalle_Interm.Item(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Dalle_Interm.Item(23).Nom
                Button_34.Visible = True
                Button_34.Text = Liste_Dalle_Interm.Item(24).Nom
                ' Button_35 takes Item(25). Button_36 alone stays hidden; only the last case ever
                ' shows it.
                Button_35.Visible = True
                Button_35.Text = Liste_Dalle_Interm.Item(25).Nom
            ' This is the largest list handled. 27 tiles fill Button_10 to Button_36 from Item(0)
            ' to Item(26). A list of 28 tiles or more also comes here, so its first 27 names are put
            ' on a button. Showing a 28th tile would need a further button and a new case that
            ' repeats all 27 assignments below, plus one more.
            Case Is >= 27
                ' All 27 tile buttons are made visible here, so after this case none of the hiding
                ' done by the clearing call remains on Button_10 to Button_36.
                Button_10.Visible = True
                Button_10.Text = Liste_Dalle_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Dalle_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Dalle_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Dalle_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Dalle_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Dalle_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Dalle_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Dalle_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Dalle_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Dalle_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Dalle_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Dalle_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Dalle_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Dalle_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Dalle_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Dalle_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Dalle_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Dalle_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Dalle_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Dalle_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Dalle_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Dalle_Interm.Item(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Dalle_Interm.Item(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Dalle_Interm.Item(23).Nom
                Button_34.Visible = True
                Button_34.Text = Liste_Dalle_Interm.Item(24).Nom
                Button_35.Visible = True
                Button_35.Text = Liste_Dalle_Interm.Item(25).Nom
                ' Button_36 takes Item(26), the highest index this method ever reads. For a list
                ' of 30 tiles, Item(27) to Item(29) are never read, and no button shows their
                ' names.
                Button_36.Visible = True
                Button_36.Text = Liste_Dalle_Interm.Item(26).Nom
        End Select

    End Function

End Class
