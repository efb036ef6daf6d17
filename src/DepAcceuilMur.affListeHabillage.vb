' Fills a fixed bank of form buttons, Button_10 to Button_36, with the Nom values of the entries
' in Liste_Habillage_Interm, one button per entry, in list order. affListeHabillage first finds
' the size of the list by counting up to its Count. It then calls effacerButtons_10 and picks the
' case that matches that size. That case makes the right number of buttons visible and sets their
' text. The pairing is the same in every case: Button_k shows Item(k − 10), so the order of the
' list is the order of the buttons on screen. Whatever the list holds when the function is called
' is what gets shown, because the list is only read here.
Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' affListeHabillage takes no arguments and works only through form state. It reads
    ''' Liste_Habillage_Interm and writes the Visible and Text properties of Button_10 to Button_36.
    ''' It is declared without an As clause, so it returns Object. The only value it ever returns is
    ''' Nothing, so a caller gets no count or status back. A caller that needs to know how many
    ''' entries were shown must read the list or the buttons itself.
    ''' </summary>
    Function affListeHabillage()
        ' i ends up holding the number of entries in the list. It starts at 0, so an empty list
        ' leaves it at 0, and the Select below then matches no case.
        Dim i As Integer = 0

        ' The test is made before each pass, so the body runs once for each step from 0 up to
        ' Count. With a Count of 4 the test fails at 0, 1, 2 and 3 and succeeds at 4, after four
        ' passes. With a Count of 0 the body never runs. Count is read again at every test, so on
        ' exit i holds the same value as Count did at the last test.
        Do Until i = Liste_Habillage_Interm.Count

            ' This is the only work inside the loop. Nothing is read from the list here; the
            ' entries themselves are read later, by index, in the chosen case.
            i = i + 1
        Loop

        ' effacerButtons_10 runs before any button is labelled, so anything it sets on these
        ' buttons happens first. The chosen case then overrides it for the buttons that case
        ' touches. Buttons beyond the count are not touched below, so they keep whatever state
        ' they had after effacerButtons_10. This function only ever sets Visible to True and never
        ' sets it to False.
        effacerButtons_10()
        ' The labels are strings, but i is an Integer, and VB compares them as numbers, so Case
        ' "12" matches a count of 12. VB runs only the first matching case and never falls
        ' through. That is why each case repeats every assignment from Button_10 upward instead of
        ' adding one button to the case before it. A count of 0 matches no case, so nothing in
        ' this block runs and no button is shown or labelled here. A count above 27 takes the last
        ' case.
        Select Case i
            ' One entry: only Button_10 is shown, labelled with Item(0).Nom, the first and only
            ' entry. Button_11 and the buttons after it are not touched in this case.
            Case "1"
                ' Visible and Text are set as a pair for each button. They are independent
                ' properties, so swapping the two lines of a pair would not change the final state
                ' of the button.
                Button_10.Visible = True
                ' Indexes start at 0, so the item index is the button number minus ten, here 10 −
                ' 10 = 0. The same rule holds in every case below.
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom

            ' Two entries: Button_10 gets Item(0) and Button_11 gets Item(1). Button_10 is written
            ' again here with the same text it would get in Case "1", because this case body must
            ' be complete on its own.
            Case "2"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                ' Button_11 is first made visible in this case. Case "1" never sets it, so for a
                ' one-entry list it keeps whatever Visible value it had before.
                Button_11.Visible = True
                ' Item(1) is the second entry, and Button_11 maps to 11 − 10 = 1, as the pairing
                ' rule requires.
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom

            ' Three entries fill Button_10, Button_11 and Button_12 with Item(0), Item(1) and
            ' Item(2). The highest index used, 2, is one less than the count, so no read reaches
            ' Count and every read stays inside the list. The same holds for every exact-count
            ' case.
            Case "3"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                ' The button text is set only when this function runs. A later change to an
                ' entry's Nom is not seen on screen until affListeHabillage is called again.
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom

            ' Four entries: the body is Case "3" plus one more pair, Button_13 with Item(3).
            ' Counting every case body, there are 378 Text assignments (1 + 2 + … + 27), each with
            ' its own Visible line. A change to how one button is labelled, such as reading a
            ' property other than Nom, must be repeated in every case that sets that button.
            Case "4"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom

            ' Five entries show Button_10 to Button_14. The last button is number 9 + 5 = 14, and
            ' its item index is 5 − 1 = 4.
            Case "5"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                ' Button_14 takes Item(4), since 14 − 10 = 4.
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom

            ' Six entries: Button_10 to Button_15, with Button_15 showing Item(5).
            Case "6"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom

            ' Seven entries: Button_10 to Button_16. For a count of n the last button is Button_(9
            ' + n), here 9 + 7 = 16, and it holds Item(6).
            Case "7"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom

            ' Eight entries fill Button_10 to Button_17. Button_18 and the buttons after it are
            ' not touched here. If an earlier call showed a longer list, any label or visibility
            ' those buttons still carry comes from that call or from effacerButtons_10, not from
            ' this one.
            Case "8"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom

            ' Nine entries: Button_10 to Button_18. The last pair is Button_18 with Item(8).
            Case "9"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom

            ' Ten entries fill Button_10 to Button_19. Button_19, the tenth button, takes Item(9).
            Case "10"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom

            ' Eleven entries: Button_10 to Button_20. This is the first case to reach a button
            ' numbered 20, and Button_20 shows Item(10).
            Case "11"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                ' Button_20 and the buttons after it are set only from a count of 11 up. A list of
                ' 10 or fewer entries never writes them.
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom

            ' Twelve entries: Button_10 to Button_21, with Item(11) on Button_21.
            Case "12"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom


            ' Thirteen entries: Button_10 to Button_22, ending with Item(12) on Button_22.
            Case "13"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom


            ' Fourteen entries: Button_10 to Button_23. A case for a count of n holds 2 × n
            ' assignments, here 28, and all of them appear again in every larger case.
            Case "14"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom

            ' Fifteen entries: Button_10 to Button_24, with Button_24 taking Item(14).
            Case "15"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom

            ' Sixteen entries: Button_10 to Button_25, with Item(15) on Button_25.
            Case "16"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom


            ' Seventeen entries: Button_10 to Button_26, the last being Item(16).
            Case "17"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom

            ' Eighteen entries: Button_10 to Button_27. The button numbered 27 shows Item(17), not
            ' Item(27), because numbering starts with Button_10 for Item(0).
            Case "18"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                ' Button_27 is paired with Item(17). Button number and item index differ by ten
                ' throughout.
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom

            ' Nineteen entries: Button_10 to Button_28, ending with Item(18).
            Case "19"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Habillage_Interm.Item(18).Nom

            ' Twenty entries: Button_10 to Button_29, with Item(19) on Button_29.
            Case "20"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Habillage_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Habillage_Interm.Item(19).Nom

            ' Twenty-one entries: Button_10 to Button_30. The last pair is Button_30 and Item(20).
            Case "21"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Habillage_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Habillage_Interm.Item(19).Nom
                Button_30.Visible = True
                ' Button_30 takes Item(20), which is the twenty-first entry of the list.
                Button_30.Text = Liste_Habillage_Interm.Item(20).Nom

            ' Twenty-two entries: Button_10 to Button_31, ending at Item(21).
            Case "22"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Habillage_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Habillage_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Habillage_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Habillage_Interm.Item(21).Nom

            ' Twenty-three entries: Button_10 to Button_32, with Item(22) on Button_32.
            Case "23"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Habillage_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Habillage_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Habillage_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Habillage_Interm.Item(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Habillage_Interm.Item(22).Nom


            ' Twenty-four entries: Button_10 to Button_33, the last showing Item(23).
            Case "24"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Habillage_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Habillage_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Habillage_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Habillage_Interm.Item(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Habillage_Interm.Item(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Habillage_Interm.Item(23).Nom

            ' Twenty-five entries: Button_10 to Button_34, ending with Item(24).
            Case "25"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Habillage_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Habillage_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Habillage_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Habillage_Interm.Item(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Habillage_Interm.Item(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Habillage_Interm.Item(23).Nom
                Button_34.Visible = True
                Button_34.Text = Liste_Habillage_Interm.Item(24).Nom

            ' Twenty-six entries: Button_10 to Button_35, with Item(25) last. This is the highest
            ' count matched by an exact label. Button_36 is not touched here, so this function
            ' makes it visible only when the list has 27 or more entries.
            Case "26"
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Habillage_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Habillage_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Habillage_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Habillage_Interm.Item(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Habillage_Interm.Item(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Habillage_Interm.Item(23).Nom
                Button_34.Visible = True
                Button_34.Text = Liste_Habillage_Interm.Item(24).Nom
                Button_35.Visible = True
                ' For a 26-entry list, Item(25) is the last entry (Count − 1 = 25), so this read
                ' stays in range.
                Button_35.Text = Liste_Habillage_Interm.Item(25).Nom

            ' This is the largest list this function can show: 27 entries fill Button_10 to
            ' Button_36, and a longer list shows its first 27. Showing one more entry would take a
            ' new Case "28" that repeats all 27 pairs below and adds one more pair for Item(27).
            Case Is >= 27
                ' For 27 or more entries the body is the same whatever the count: Button_10 to
                ' Button_36 take Item(0) to Item(26). With a count of 30, Item(27), Item(28) and
                ' Item(29) are never read and get no button. The caller is not told that some
                ' entries were left out.
                Button_10.Visible = True
                Button_10.Text = Liste_Habillage_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Habillage_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Habillage_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Habillage_Interm.Item(3).Nom
                Button_14.Visible = True
                Button_14.Text = Liste_Habillage_Interm.Item(4).Nom
                Button_15.Visible = True
                Button_15.Text = Liste_Habillage_Interm.Item(5).Nom
                Button_16.Visible = True
                Button_16.Text = Liste_Habillage_Interm.Item(6).Nom
                Button_17.Visible = True
                Button_17.Text = Liste_Habillage_Interm.Item(7).Nom
                Button_18.Visible = True
                Button_18.Text = Liste_Habillage_Interm.Item(8).Nom
                Button_19.Visible = True
                Button_19.Text = Liste_Habillage_Interm.Item(9).Nom
                ' From Button_10 up to Button_35, the pairs in this case are identical to Case
                ' "26".
                Button_20.Visible = True
                Button_20.Text = Liste_Habillage_Interm.Item(10).Nom
                Button_21.Visible = True
                Button_21.Text = Liste_Habillage_Interm.Item(11).Nom
                Button_22.Visible = True
                Button_22.Text = Liste_Habillage_Interm.Item(12).Nom
                Button_23.Visible = True
                Button_23.Text = Liste_Habillage_Interm.Item(13).Nom
                Button_24.Visible = True
                Button_24.Text = Liste_Habillage_Interm.Item(14).Nom
                Button_25.Visible = True
                Button_25.Text = Liste_Habillage_Interm.Item(15).Nom
                Button_26.Visible = True
                Button_26.Text = Liste_Habillage_Interm.Item(16).Nom
                Button_27.Visible = True
                Button_27.Text = Liste_Habillage_Interm.Item(17).Nom
                Button_28.Visible = True
                Button_28.Text = Liste_Habillage_Interm.Item(18).Nom
                Button_29.Visible = True
                Button_29.Text = Liste_Habillage_Interm.Item(19).Nom
                Button_30.Visible = True
                Button_30.Text = Liste_Habillage_Interm.Item(20).Nom
                Button_31.Visible = True
                Button_31.Text = Liste_Habillage_Interm.Item(21).Nom
                Button_32.Visible = True
                Button_32.Text = Liste_Habillage_Interm.Item(22).Nom
                Button_33.Visible = True
                Button_33.Text = Liste_Habillage_Interm.Item(23).Nom
                Button_34.Visible = True
                Button_34.Text = Liste_Habillage_Interm.Item(24).Nom
                Button_35.Visible = True
                Button_35.Text = Liste_Habillage_Interm.Item(25).Nom
                ' Button_36 is set in this case and in no other. It carries the 27th entry.
                Button_36.Visible = True
                ' Item(26) is the highest index this function ever reads. This case needs a count
                ' of at least 27, so the index is always inside the list.
                Button_36.Text = Liste_Habillage_Interm.Item(26).Nom
        End Select

        ' Nothing is returned on every path, including an empty list. The function's result
        ' carries no information; its only effect is the button changes made above.
        Return Nothing
    End Function
End Class
