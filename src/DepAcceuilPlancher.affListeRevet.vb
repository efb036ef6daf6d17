Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one button per covering in Liste_Revet_Interm, in list order. Item k goes to
    ''' Button_(10+k), so a list of n coverings fills Button_10 to Button_(9+n). With 27 coverings
    ''' that is Button_10 to Button_36, and 28 and more show the first 27. With 0 coverings no
    ''' button is set here and the buttons keep whatever effacerButtons_10 left.
    ''' </summary>
    Function affListeRevet()
        ' Ends up equal to Liste_Revet_Interm.Count. The Select below relies on this value being
        ' exactly the number of items, because each case reads Item(0) to Item(n-1).
        Dim compteur As Integer = 0
        ' Steps one at a time until the counter reaches Count, so it runs Count times. An empty
        ' list skips the body and leaves 0. Count is read again on each pass, so the list must not
        ' change while this loop runs.
        While Not (compteur = (Liste_Revet_Interm.Count))
            ' Worked trace for a list of 3: the test finds 0, then 1, then 2 different from 3 and
            ' adds one each time, then finds 3 and stops. compteur is then 3 and the Select below
            ' takes Case "3". For a list of 30 the body runs 30 times and Case Is >= 27 is taken.
            compteur = compteur + 1
        End While
        ' Called before any button is written. Every button after the last covering keeps the
        ' state this call gave it, because no case touches buttons past its own count. Moving this
        ' call after the Select would let it overwrite the names just set.
        effacerButtons_10()
        ' The cases are string literals, while compteur is an Integer. Visual Basic compares them
        ' as numbers after converting the string, so "5" matches 5. A case written as "05" would
        ' still match, but text that is not a number would fail at run time.
        Select Case compteur
            ' One covering: only Button_10 is shown, with Item(0).
            Case "1"
                ' Visible is set to True whatever the button showed before, so any count from 1
                ' upward leaves Button_10 visible once this method returns.
                Button_10.Visible = True
                ' The label is the Nom of the item at index 0. Which button a covering lands on
                ' depends only on its place in the list, so reordering Liste_Revet_Interm before
                ' this call changes the labels but not the set of buttons used.
                Button_10.Text = Liste_Revet_Interm.Item(0).Nom
            ' Each case repeats the previous case and adds one more button. A new covering type
            ' therefore means extending both the cases and the buttons on the form. Here, 2
            ' coverings add Button_11 for Item(1).
            Case "2"
                ' Button_10 is set again from Item(0) in this case and in every later one, so any
                ' non-empty list shows its first covering there. A change to how the first button
                ' is filled has to be made in every case.
                Button_10.Visible = True
                Button_10.Text = Liste_Revet_Interm.Item(0).Nom
                ' Reading Item(1) stays in range only because this case runs when compteur, and so
                ' Count, is 2. The same link between case and count keeps every index in the later
                ' cases in range.
                Button_11.Visible = True
                ' With 2 coverings, Button_12 to Button_36 are not written here, 25 buttons in
                ' all.
                Button_11.Text = Liste_Revet_Interm.Item(1).Nom
            ' 3 coverings: Button_10 to Button_12 show Item(0) to Item(2).
            Case "3"
                ' Worked example: a list holding a first, second and third entry in that order
                ' puts the first on Button_10, the second on Button_11 and the third on Button_12.
                Button_10.Visible = True
                Button_10.Text = Liste_Revet_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Revet_Interm.Item(1).Nom
                Button_12.Visible = True
                ' Item(2) is the last valid index for 3 items, and no line of this case reads past
                ' it. Button_13 upward are left as they were.
                Button_12.Text = Liste_Revet_Interm.Item(2).Nom
            ' 4 coverings add Button_13 for Item(3).
            Case "4"
                ' The lines for Button_10 to Button_12 here match Case "3" line for line, and only
                ' the Button_13 pair at the end is new.
                Button_10.Visible = True
                Button_10.Text = Liste_Revet_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Revet_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Revet_Interm.Item(2).Nom
                Button_13.Visible = True
                ' Item(3) is the fourth and last covering for this count. Subtracting 10 from the
                ' button number, 13 − 10 = 3, gives the index.
                Button_13.Text = Liste_Revet_Interm.Item(3).Nom
            ' 5 coverings add Button_14 for Item(4).
            Case "5"
                ' For 5 coverings this case writes ten properties, two per button, and leaves
                ' Button_15 to Button_36 unwritten.
                Button_10.Visible = True
                Button_10.Text = Liste_Revet_Interm.Item(0).Nom
                Button_11.Visible = True
                Button_11.Text = Liste_Revet_Interm.Item(1).Nom
                Button_12.Visible = True
                Button_12.Text = Liste_Revet_Interm.Item(2).Nom
                Button_13.Visible = True
                Button_13.Text = Liste_Revet_Interm.Item(3).Nom
                Button_14.Visible = True
                ' Button_14 takes Item(4). No later line in this case reads a higher index, so a
                ' list of exactly 5 is never read past its end.
                Button_14.Text = Liste_Revet_Interm.Item(4).Nom
            ' 6 coverings add Button_15 for Item(5).
            Case "6"
                ' Only one case runs per call, so for 6 coverings these lines are the only ones
                ' that execute. Editing a line in another case has no effect on a list of 6.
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
                ' Button_15 and Item(5) close this case. Button_16 to Button_36, 21 buttons, are
                ' not written here.
                Button_15.Text = Liste_Revet_Interm.Item(5).Nom
            ' 7 coverings add Button_16 for Item(6).
            Case "7"
                ' The lines for Button_10 to Button_15 repeat Case "6", and only the Button_16
                ' pair below is new.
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
                ' Item(6) is the seventh covering, so with a list of 7, Button_16 is the highest
                ' button this call writes.
                Button_16.Text = Liste_Revet_Interm.Item(6).Nom
            ' 8 coverings add Button_17 for Item(7).
            Case "8"
                ' Worked count: 8 coverings give 16 property assignments in this case, Visible and
                ' Text for each of Button_10 to Button_17.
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
                ' Button_17 pairs with Item(7). The remaining Button_18 to Button_36, 19 buttons,
                ' are not touched.
                Button_17.Text = Liste_Revet_Interm.Item(7).Nom
            ' 9 coverings add Button_18 for Item(8).
            Case "9"
                ' A covering added to a list of 8 moves the next call from Case "8" to this case,
                ' which brings Button_18 into use.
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
                ' Item(8), the ninth covering, is the highest index a list of 9 allows.
                Button_18.Text = Liste_Revet_Interm.Item(8).Nom
            ' 10 coverings add Button_19 for Item(9). The button number stays 10 above the item
            ' index here as in every case.
            Case "10"
                ' The first eighteen lines of this case are the same as the whole of Case "9".
                ' Only the Button_19 pair at the end differs.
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
                ' Button_19.Text gets Item(9).Nom. Button_20 to Button_36, 17 buttons, stay as
                ' they were before the call.
                Button_19.Text = Liste_Revet_Interm.Item(9).Nom
            ' 11 coverings add Button_20 for Item(10).
            Case "11"
                ' Worked case: with 11 coverings the loop leaves compteur at 11, the case text
                ' "11" compares equal to 11, and this case runs after every earlier case has
                ' failed to match.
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
                ' Button_20 is the eleventh button written. The 16 buttons Button_21 to Button_36
                ' are not set.
                Button_20.Text = Liste_Revet_Interm.Item(10).Nom
            ' 12 coverings add Button_21 for Item(11).
            Case "12"
                ' Twelve coverings use 24 assignments, and each of Item(0) to Item(11) is read
                ' once.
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
                ' Button_21 with Item(11) is the last write for this count. Button_22 to
                ' Button_36, 15 buttons, keep their state.
                Button_21.Text = Liste_Revet_Interm.Item(11).Nom
            ' 13 coverings add Button_22 for Item(12).
            Case "13"
                ' The order of the pairs inside a case does not change which button gets which
                ' name, because each line names its button and its index directly.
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
                ' Item(12) is the thirteenth covering. Button_23 to Button_36, 14 buttons, are
                ' left alone.
                Button_22.Text = Liste_Revet_Interm.Item(12).Nom
            ' 14 coverings add Button_23 for Item(13).
            Case "14"
                ' A list that grows from 13 to 14 coverings between two calls moves from Case "13"
                ' to this case. After the second call, Button_23 shows Item(13).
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
                ' Item(13) is the last valid index for 14 items. Button_24 upward are not written
                ' by this case.
                Button_23.Text = Liste_Revet_Interm.Item(13).Nom
            ' 15 coverings add Button_24 for Item(14).
            Case "15"
                ' Fifteen coverings reach Button_24, so Button_25 to Button_36, 12 buttons, are
                ' not written in this case.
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
                ' Button_24 takes Item(14), the fifteenth name, and 24 − 10 = 14 ties the two
                ' numbers.
                Button_24.Text = Liste_Revet_Interm.Item(14).Nom
            ' 16 coverings add Button_25 for Item(15).
            Case "16"
                ' Sixteen coverings fill Button_10 to Button_25, which is 16 of the 27 buttons the
                ' Select can reach.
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
                ' Item(15) closes the case. Button_26 to Button_36, 11 buttons, are untouched.
                Button_25.Text = Liste_Revet_Interm.Item(15).Nom
            ' 17 coverings add Button_26 for Item(16).
            Case "17"
                ' Every Text value in this case comes from Nom of an item read by index. No item
                ' is read twice, so each of the 17 items is read exactly once.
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
                ' Button_26 with Item(16) ends this case. Button_27 to Button_36, 10 buttons, keep
                ' their state.
                Button_26.Text = Liste_Revet_Interm.Item(16).Nom
            ' 18 coverings add Button_27 for Item(17).
            Case "18"
                ' For 18 coverings, Button_10 to Button_27 are made visible and labelled, 36
                ' assignments in all.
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
                ' Item(17) is the eighteenth and last covering. The 9 buttons Button_28 to
                ' Button_36 are not set.
                Button_27.Text = Liste_Revet_Interm.Item(17).Nom
            ' 19 coverings add Button_28 for Item(18).
            Case "19"
                ' Going from 18 to 19 coverings adds only the Button_28 pair at the end of this
                ' case. The lines above it are the ones from Case "18".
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
                ' Button_28 gets Item(18). Button_29 to Button_36, 8 buttons, are left as they
                ' were.
                Button_28.Text = Liste_Revet_Interm.Item(18).Nom
            ' 20 coverings add Button_29 for Item(19).
            Case "20"
                ' Twenty coverings give 40 assignments here, for Button_10 to Button_29.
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
                ' Item(19) is the highest index read for 20 items. The 7 buttons Button_30 to
                ' Button_36 stay untouched.
                Button_29.Text = Liste_Revet_Interm.Item(19).Nom
            ' 21 coverings add Button_30 for Item(20).
            Case "21"
                ' Here the loop left compteur at 21, and Item(20) is the highest index this case
                ' reads.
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
                ' Button_30 with index 20 is the last pair. Button_31 to Button_36, 6 buttons, are
                ' unchanged by this case.
                Button_30.Text = Liste_Revet_Interm.Item(20).Nom
            ' 22 coverings add Button_31 for Item(21).
            Case "22"
                ' Each Item(k) call in this case has k below 22, so a list of exactly 22 is always
                ' read within its range.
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
                ' Button_31 with Item(21) ends the case, and the 5 buttons Button_32 to Button_36
                ' remain unset.
                Button_31.Text = Liste_Revet_Interm.Item(21).Nom
            ' 23 coverings add Button_32 for Item(22).
            Case "23"
                ' Twenty-three coverings label Button_10 to Button_32. If a covering is removed
                ' before the next call, the method goes back to Case "22", where Button_32 is not
                ' written and keeps what effacerButtons_10 left it.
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
                ' Item(22) is the twenty-third covering. Button_33 to Button_36, 4 buttons, are
                ' untouched.
                Button_32.Text = Liste_Revet_Interm.Item(22).Nom
            ' 24 coverings add Button_33 for Item(23).
            Case "24"
                ' With twenty-four coverings, the last three buttons the method can reach,
                ' Button_34 to Button_36, stay unwritten.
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
                ' Button_33 takes Item(23), the last valid index for 24 items.
                Button_33.Text = Liste_Revet_Interm.Item(23).Nom
            ' 25 coverings add Button_34 for Item(24).
            Case "25"
                ' For 25 coverings, only Button_35 and Button_36 are left out of this case.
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
                ' Item(24) is the twenty-fifth covering and the highest index read for this count.
                Button_34.Text = Liste_Revet_Interm.Item(24).Nom
            ' 26 coverings add Button_35 for Item(25).
            Case "26"
                ' Twenty-six coverings leave only Button_36 unwritten. It is the one button that
                ' needs the final case below.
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
                ' Button_35 with Item(25) is the last pair of this case and the highest button
                ' reached by any case for an exact count.
                Button_35.Text = Liste_Revet_Interm.Item(25).Nom
            ' Last case. 27 coverings fill Button_10 to Button_36 with Item(0) to Item(26). A list
            ' with a 28th item also comes here and shows its first 27 coverings.
            Case Is >= 27
                ' Case Is >= 27 compares compteur as an Integer directly, so every count from 27
                ' upward lands here. The cases above are tested first, top to bottom, and none of
                ' them matches a count this large.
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
                ' Button_35 takes Item(25), the same as in Case "26". Only the Button_36 pair
                ' below is new.
                Button_35.Text = Liste_Revet_Interm.Item(25).Nom
                ' Button_36 is the highest button this method sets. Item(26) is the last index any
                ' case reads.
                Button_36.Visible = True
                ' Worked example: with 30 coverings, Item(27), Item(28) and Item(29) are never
                ' read, so those three get no button from this call. With exactly 27 coverings,
                ' every one is shown.
                Button_36.Text = Liste_Revet_Interm.Item(26).Nom
        End Select
    End Function
End Class
