Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form


    'affichage des ports des appareils de la liste
    Function affListeStrucPort()


        ' Shows one button per entry of Liste_StrucPort_Interm, with the entry's Nom as the button
        ' text. Entry k always goes to Button_(10+k), so the button number minus ten is the list
        ' index. The function is declared without a result type, so under Option Strict Off it
        ' returns Object. Its only return statement gives Nothing, so all its work is in the
        ' changes it makes to the buttons.
        Dim i As Integer


        ' i has to start at zero so that it ends up equal to the number of entries. An empty list
        ' leaves it at 0.
        i = 0

        ' Count is read again on every pass, and the loop stops once i equals it, so i ends equal
        ' to Count. With five entries the body runs five times and i leaves the loop as 5. Nothing
        ' else changes here, so the loop has the same effect as copying Count into i.
        While i <> Liste_StrucPort_Interm.Count
            ' Each pass moves i up by exactly one. Because of that, the test against Count cannot
            ' skip past it and the loop always ends.
            i = i + 1
        End While

        ' This runs before any button is set. Nothing it changes can then override the visibility
        ' or text assigned below. Every case below only sets Visible to True and never to False.
        ' Any button above the one for the last entry keeps whatever state this call leaves
        ' behind.
        effacerButtons_10()

        'affichage

        Select Case i


            ' i is an Integer but each case label is a string literal. With Option Strict Off, the
            ' label is converted to a number before the comparison, so i = 3 matches Case "3". A
            ' Visual Basic Select Case runs only the block that matches and never falls through.
            ' For that reason each case lists every button from Button_10 up to its own last one,
            ' and case n shows Button_10 through Button_(9+n). Only counts 1 to 27 have a case,
            ' and the last case also takes any larger count, showing the first 27. With zero
            ' entries, no block runs and no button is made visible here.
            Case "1"
                ' Button_10 is shown for every count from 1 to 27. It is the only button every
                ' case sets.
                Button_10.Visible = True
                ' Index 0 exists because the list held at least one entry when it was counted.
                ' Every read below assumes the list still holds at least as many entries as the
                ' matched case value. Changing the list between the count and these reads would
                ' break that.
                Button_10.Text = Liste_StrucPort_Interm(0).Nom


            ' Two entries: index 0 goes to Button_10 and index 1 to Button_11. Like every later
            ' case, this block repeats all the lines of the case before it and adds one more
            ' button.
            Case "2"
                ' With two entries the loop leaves i at 2. The Select then tests Case "1", which
                ' fails because 2 and 1 differ as numbers, and it lands here. This block sets
                ' Button_10 again on its own and does not rely on the one-entry block, since that
                ' block is skipped rather than run first.
                Button_10.Visible = True
                ' Text takes the Nom of the first entry. Under Option Strict Off, Nom's value is
                ' converted to the String that Text holds when the line runs, so this compiles
                ' whatever declared type Nom has.
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                ' Button_11 pairs with index 1, because 11 minus 10 gives 1. Neither line of a
                ' pair reads the other, so putting the Text line before the Visible line would
                ' leave the same final state.
                Button_11.Visible = True
                ' Index 1 is the last one read in this block. With exactly two entries the highest
                ' index is Count minus one, so the list must still hold two entries when this line
                ' runs. Button_12 and higher keep whatever state effacerButtons_10 left.
                Button_11.Text = Liste_StrucPort_Interm(1).Nom


            ' Three entries: the last index is 2, shown on Button_12.
            Case "3"
                ' For three entries the labels "1" and "2" are tested first and fail, so this
                ' block is the first match. Each block stands alone. Changing how a button is
                ' shown, for instance by setting one more property, has to be repeated in every
                ' block where that button appears, or different counts will show it differently.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                ' Button_11 shows index 1 here, as it does in the two-entry block. The shared
                ' pairs at the top of each block give the same buttons the same entries for every
                ' count that reaches them.
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                ' Button_12 takes index 2, since 12 minus 10 gives 2. Reading index 2 needs at
                ' least three entries, which Case "3" guarantees as of the moment Count was read.
                Button_12.Text = Liste_StrucPort_Interm(2).Nom


            ' Four entries: indices 0 to 3 go to Button_10 to Button_13.
            Case "4"
                ' Four entries: i leaves the loop as 4 after four passes, Case "1" to Case "3"
                ' fail, and this block runs. Only Button_10 to Button_13 change here.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                ' Index 3 is the fourth entry and the highest one read for a count of four.
                ' Button_14, the next button, is left alone by this block.
                Button_13.Text = Liste_StrucPort_Interm(3).Nom


            ' Five entries: index 4 on Button_14 is the only addition to the four-entry block.
            Case "5"
                ' Five entries run this block. Each pair's two lines are independent, so the order
                ' of Visible and Text within a pair has no effect on what the button ends up
                ' showing.
                Button_10.Visible = True
                ' Index 0 is read again in every block. With five entries the same Nom lands on
                ' Button_10 as with any other count, as long as the first entry is the same.
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                ' With exactly five entries, index 4 is Count minus one, the last valid position,
                ' and Button_14 shows it.
                Button_14.Text = Liste_StrucPort_Interm(4).Nom


            ' Six entries: the last index is 5, shown on Button_15.
            Case "6"
                ' Six entries: the loop runs six passes and leaves i at 6. The first five labels
                ' fail the numeric comparison before this block is chosen.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                ' Button_15 with index 5 closes this block. With six entries no read goes past
                ' index 5.
                Button_15.Text = Liste_StrucPort_Interm(5).Nom


            ' Seven entries: indices 0 to 6 go to Button_10 to Button_16.
            Case "7"
                ' Seven entries: Button_10 to Button_16 all end visible, and Button_17 onward are
                ' not touched here.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                ' Index 6 on Button_16 is the seventh entry, and the button number is still ten
                ' more than the index.
                Button_16.Text = Liste_StrucPort_Interm(6).Nom

            ' Eight entries: the last index is 7, shown on Button_17.
            Case "8"
                ' Eight entries reach this block after the labels "1" to "7" fail. Every block,
                ' this one included, sets Button_10 first, so any count from 1 to 27 shows the
                ' first entry on Button_10.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                ' Button_13 shows index 3 for every count from 4 up. A count of 8 leaves this pair
                ' the same as in the four-entry block.
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                ' Button_17 with index 7 is what this block adds over the seven-entry block, since
                ' 17 minus 10 gives 7.
                Button_17.Text = Liste_StrucPort_Interm(7).Nom


            ' Nine entries: the last index is 8, shown on Button_18.
            Case "9"
                ' Nine entries: nine passes of the loop give i = 9. This block makes Button_10
                ' through Button_18 visible, nine buttons in all.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                ' Index 8, the ninth entry, ends the block on Button_18.
                Button_18.Text = Liste_StrucPort_Interm(8).Nom


            ' Ten entries: index 9 goes to Button_19, the last button numbered below 20.
            Case "10"
                ' Ten entries: the label "10" is compared as the number 10. A count of 10
                ' therefore never stops at Case "1", even though the text "10" begins with "1",
                ' and a count of 1 never reaches this block.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                ' Button_19 shows index 9. With ten entries that is Count minus one.
                Button_19.Text = Liste_StrucPort_Interm(9).Nom


            ' Eleven entries: index 10 goes to Button_20. From here on, the two-digit index and
            ' the button number still differ by exactly ten.
            Case "11"
                ' Eleven entries: Case "1" and Case "11" are the different numbers 1 and 11. This
                ' block is the only match for a count of 11, and the one-entry block does not run
                ' for it.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                ' Button_16 with index 6 sits in the middle of this block. Its pair reads the
                ' seventh entry, which every count of 7 or more is sure to hold.
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                ' Index 10 on Button_20: 20 minus 10 gives 10, and the eleventh entry is the last
                ' one read here.
                Button_20.Text = Liste_StrucPort_Interm(10).Nom


            ' Twelve entries: the last index is 11, shown on Button_21.
            Case "12"
                ' Twelve entries: the twelve pairs in this block start again from Button_10, since
                ' the eleven-entry block does not run for a count of 12.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                ' Index 11 is read last. With exactly twelve entries it is the final position in
                ' the list.
                Button_21.Text = Liste_StrucPort_Interm(11).Nom


            ' Thirteen entries: indices 0 to 12 go to Button_10 to Button_22.
            Case "13"
                ' Thirteen entries: i is 13 after the loop, labels "1" to "12" fail, and this
                ' block shows thirteen buttons.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                ' Button_22 takes index 12, the thirteenth entry.
                Button_22.Text = Liste_StrucPort_Interm(12).Nom


            ' Fourteen entries: the last index is 13, shown on Button_23.
            Case "14"
                ' Fourteen entries: each pair in this block reads one entry, so the block reads
                ' fourteen entries, from index 0 to index 13, in button order.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                ' Button_23 shows index 13, since 23 minus 10 gives 13.
                Button_23.Text = Liste_StrucPort_Interm(13).Nom


            ' Fifteen entries: the last index is 14, shown on Button_24.
            Case "15"
                ' Fifteen entries: a count of 15 leaves i equal to 15 after fifteen passes, and
                ' only this block runs.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                ' Index 14, the fifteenth entry, appears on Button_24 and ends the block.
                Button_24.Text = Liste_StrucPort_Interm(14).Nom


            ' Sixteen entries: the last index is 15, shown on Button_25.
            Case "16"
                ' Sixteen entries: Button_10 to Button_25 are made visible here, sixteen buttons
                ' with one per entry.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                ' Button_21 with index 11 shows the same entry here as in every block from twelve
                ' entries up. Only the number of pairs after it differs between those blocks.
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                ' Button_25 with index 15 is the last pair. Nothing above Button_25 changes for a
                ' count of 16.
                Button_25.Text = Liste_StrucPort_Interm(15).Nom


            ' Seventeen entries: the last index is 16, shown on Button_26.
            Case "17"
                ' Seventeen entries: i is 17, and this block repeats the sixteen pairs of the
                ' block before it from the start.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                ' Index 16 goes on Button_26. With seventeen entries it is the last valid index.
                Button_26.Text = Liste_StrucPort_Interm(16).Nom

            ' Eighteen entries: the last index is 17, shown on Button_27.
            Case "18"
                ' Eighteen entries reach this block. A count of 18 reads indices 0 to 17 and sets
                ' eighteen buttons.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                ' Button_27 shows index 17, the eighteenth entry.
                Button_27.Text = Liste_StrucPort_Interm(17).Nom


            ' Nineteen entries: the last index is 18, shown on Button_28.
            Case "19"
                ' Nineteen entries: the loop leaves i at 19, and labels up to "18" fail the
                ' numeric comparison before this one matches.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_StrucPort_Interm(17).Nom
                Button_28.Visible = True
                ' Index 18 goes on Button_28, since 28 minus 10 gives 18.
                Button_28.Text = Liste_StrucPort_Interm(18).Nom


            ' Twenty entries: index 19 goes to Button_29, so twenty buttons from Button_10 on are
            ' visible.
            Case "20"
                ' Twenty entries: the block reads entries in order from index 0, so Button_10
                ' always shows the entry at the front of the list.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                ' Button_20 takes index 10 here, as in every block from eleven entries on. With
                ' twenty entries, index 10 is the eleventh entry and lands on the eleventh button.
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_StrucPort_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_StrucPort_Interm(18).Nom
                Button_29.Visible = True
                ' Button_29 shows index 19. With twenty entries that is Count minus one.
                Button_29.Text = Liste_StrucPort_Interm(19).Nom


            ' Twenty-one entries: the last index is 20, shown on Button_30.
            Case "21"
                ' Twenty-one entries: i = 21 after twenty-one passes, and Button_10 to Button_30
                ' are set here.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_StrucPort_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_StrucPort_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_StrucPort_Interm(19).Nom
                Button_30.Visible = True
                ' Index 20 is read for Button_30, and the block ends after this pair.
                Button_30.Text = Liste_StrucPort_Interm(20).Nom


            ' Twenty-two entries: the last index is 21, shown on Button_31.
            Case "22"
                ' Twenty-two entries: twenty-two pairs, Button_10 to Button_31, each showing the
                ' entry at its button number minus ten.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_StrucPort_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_StrucPort_Interm(18).Nom
                ' Button_29 with index 19 appears here as it does in the twenty-entry block. The
                ' two blocks differ only in the pairs that follow.
                Button_29.Visible = True
                Button_29.Text = Liste_StrucPort_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_StrucPort_Interm(20).Nom
                Button_31.Visible = True
                ' Button_31 takes index 21, the twenty-second and last entry for this count.
                Button_31.Text = Liste_StrucPort_Interm(21).Nom


            ' Twenty-three entries: the last index is 22, shown on Button_32.
            Case "23"
                ' Twenty-three entries: labels "1" to "22" fail before this block is picked for i
                ' = 23.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_StrucPort_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_StrucPort_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_StrucPort_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_StrucPort_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_StrucPort_Interm(21).Nom
                Button_32.Visible = True
                ' Index 22 appears on Button_32, since 32 minus 10 gives 22.
                Button_32.Text = Liste_StrucPort_Interm(22).Nom


            ' Twenty-four entries: the last index is 23, shown on Button_33.
            Case "24"
                ' Twenty-four entries: this block sets twenty-four buttons and reads indices 0 to
                ' 23.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_StrucPort_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_StrucPort_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_StrucPort_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_StrucPort_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_StrucPort_Interm(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_StrucPort_Interm(22).Nom
                Button_33.Visible = True
                ' Button_33 shows index 23, the last one read for a count of 24.
                Button_33.Text = Liste_StrucPort_Interm(23).Nom


            ' Twenty-five entries: the last index is 24, shown on Button_34.
            Case "25"
                ' Twenty-five entries: i is 25, and this block runs in place of all the others.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_StrucPort_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_StrucPort_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_StrucPort_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_StrucPort_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_StrucPort_Interm(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_StrucPort_Interm(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_StrucPort_Interm(23).Nom
                Button_34.Visible = True
                ' Index 24 on Button_34 ends the block. Within this function, Button_35 and
                ' Button_36 keep the state effacerButtons_10 left.
                Button_34.Text = Liste_StrucPort_Interm(24).Nom

            ' Twenty-six entries: the last index is 25, shown on Button_35.
            Case "26"
                ' Twenty-six entries: a count of 26 matches Case "26" and never the range case
                ' below, because 26 is below 27.
                Button_10.Visible = True
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_StrucPort_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_StrucPort_Interm(18).Nom
                ' Button_29 with index 19 is one of the pairs every count from 20 up shares. Here
                ' it is followed by six more pairs, up to Button_35.
                Button_29.Visible = True
                Button_29.Text = Liste_StrucPort_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_StrucPort_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_StrucPort_Interm(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_StrucPort_Interm(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_StrucPort_Interm(23).Nom
                Button_34.Visible = True
                Button_34.Text = Liste_StrucPort_Interm(24).Nom
                Button_35.Visible = True
                ' Button_35 with index 25 is the last pair for a count of 26.
                Button_35.Text = Liste_StrucPort_Interm(25).Nom


            ' This case handles twenty-seven entries or more, with indices 0 to 26 on
            ' Button_10 to Button_36. Handling 28 fully would need a new case that repeats these 27
            ' pairs and adds index 27 on Button_37. That control would have to exist on the form.
            ' Without such a case, entries past the twenty-seventh get no button.
            Case Is >= 27
                ' Any count of 27 or more lands here after all twenty-six string labels fail. With
                ' 40 entries, i is 40 and 40 >= 27 holds, so indices 0 to 26 are shown and indices
                ' 27 to 39 get no button. This test compares i with the number 27 directly, so no
                ' label conversion is involved.
                Button_10.Visible = True
                ' Button_10 shows index 0 here too, so the first entry is on Button_10 whenever
                ' the count is at least 1.
                Button_10.Text = Liste_StrucPort_Interm(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_StrucPort_Interm(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_StrucPort_Interm(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_StrucPort_Interm(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_StrucPort_Interm(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_StrucPort_Interm(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_StrucPort_Interm(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_StrucPort_Interm(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_StrucPort_Interm(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_StrucPort_Interm(9).Nom
                ' With 40 entries, Button_20 still shows index 10, exactly as with 11 entries. The
                ' range case keeps the same button-to-index rule and only sets where the buttons
                ' stop.
                Button_20.Visible = True
                Button_20.Text = Liste_StrucPort_Interm(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_StrucPort_Interm(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_StrucPort_Interm(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_StrucPort_Interm(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_StrucPort_Interm(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_StrucPort_Interm(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_StrucPort_Interm(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_StrucPort_Interm(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_StrucPort_Interm(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_StrucPort_Interm(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_StrucPort_Interm(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_StrucPort_Interm(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_StrucPort_Interm(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_StrucPort_Interm(23).Nom
                Button_34.Visible = True
                Button_34.Text = Liste_StrucPort_Interm(24).Nom
                Button_35.Visible = True
                ' Button_35 takes index 25, one pair before the last pair of this block.
                Button_35.Text = Liste_StrucPort_Interm(25).Nom
                ' Button_36 is the highest-numbered button this function ever touches.
                Button_36.Visible = True
                ' Index 26 is the twenty-seventh entry, which this case requires the list to still
                ' hold.
                Button_36.Text = Liste_StrucPort_Interm(26).Nom


        End Select

        ' Every path, including a count with no matching case, reaches this line. The caller
        ' therefore always gets Nothing back, whatever the list held.
        Return Nothing

    End Function 'affListeStrucPort()


End Class
