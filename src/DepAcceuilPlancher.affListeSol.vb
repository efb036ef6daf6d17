Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the option buttons from Liste_Sol_Interm. Element i of the list always goes on
    ''' Button_(10 + i), with its Nom as the caption, so the list order is the button order. Only
    ''' counts from 1 show anything, and more than 27 elements show the first 27. An empty list
    ''' matches no case and leaves every button as effacerButtons_10 set it.
    ''' </summary>
    Public Function affListeSol()
        ' Inferred as Integer from the literal 0. This matters for the string Case labels below.
        Dim compte = 0

        'on determine le nombre d'element de la liste
        While (Not (compte = Liste_Sol_Interm.Count))
            ' The loop stops when compte equals Liste_Sol_Interm.Count, so compte ends holding
            ' that count. An empty list skips the loop and leaves compte at 0.
            compte = compte + 1

        End While

        ' This must run before the Select. Each case only ever sets buttons to visible and never
        ' hides one. Without it, a list shorter than the last one shown would leave buttons from
        ' that earlier list on screen with their old captions.
        effacerButtons_10()
        ' Each case shows exactly compte buttons and reads indexes 0 to compte - 1 only, so no
        ' index reaches past the end of the list. Every case repeats all lines of the case before
        ' it and adds one more button. A change to how one button is filled must be made in every
        ' case that contains that button.
        Select Case compte

            ' The labels are string literals compared with the Integer compte, so they are matched
            ' as numbers. Case "1" catches a count of 1. Only Button_10 is shown, captioned with
            ' element 0.
            Case "1"

                ' Button_10 is set in every case from "1" to Is >= 27, so any list with at least
                ' one element shows element 0 on Button_10. A change to how Button_10 is filled
                ' must be repeated in all 27 cases.
                Button_10.Visible = True
                ' Text is a String property, so the caption keeps the value Nom has at this
                ' moment. A later change to the element's Nom appears only after affListeSol runs
                ' again.
                Button_10.Text = Liste_Sol_Interm(0).Nom

            ' With two elements, Button_10 gets element 0 and Button_11 gets element 1.
            Case "2"

                ' With compte at 2, no line here touches Button_12 through Button_36, so they keep
                ' the state effacerButtons_10 gave them.
                Button_10.Visible = True
                ' Button_10 reads element 0 here just as it does in every later case. The caption
                ' a button gets depends only on its own number, never on the count.
                Button_10.Text = Liste_Sol_Interm(0).Nom

                ' Button_11 appears in 26 cases: every string label from "2" to "26", plus Is >=
                ' 27. A change to how it is filled must be made in each of them.
                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom


            ' From here on, case "n" shows Button_10 through Button_(9 + n). For example, case "3"
            ' ends at Button_12 with element 2.
            Case "3"


                ' The two lines of each pair set independent properties. Swapping Visible and Text
                ' within a pair leaves the same end state.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                ' Setting Visible to True shows a button only when the form and any container
                ' holding it are visible too. No line in these cases sets a container's Visible.
                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

            Case "4"


                ' For four elements, only Button_10 to Button_13 are set, so effacerButtons_10
                ' alone decides how Button_14 and higher look.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                ' Button_13 takes element 3, the fourth element. It appears in 24 cases, from "4"
                ' to "26" plus Is >= 27.
                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

            ' Five elements fill Button_10 to Button_14 with elements 0 to 4.
            Case "5"


                ' If an element read in a case is Nothing, reading its Nom throws
                ' NullReferenceException and the method stops. Buttons already set earlier in that
                ' case keep their new state, and the later ones stay as effacerButtons_10 left
                ' them.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                ' Button_14 appears in 23 cases, "5" to "26" plus Is >= 27. Following the pattern
                ' of index plus 10, it shows element 4 in each of them.
                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

            Case "6"


                ' A list of six elements lands here. Select Case evaluates compte once, so the
                ' case chosen is fixed by the count the loop took before effacerButtons_10 ran.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                ' Button_15 takes element 5, the last of six. In general, a Button_(10 + i)
                ' appears in 27 - i cases, so Button_15 is repeated in 22 of them.
                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom


            Case "7"


                ' With seven elements, Button_10 to Button_16 are shown, and the twenty buttons
                ' from Button_17 to Button_36 are left to effacerButtons_10.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                ' Button_16 is the seventh button and shows element 6, the last one in a list of
                ' seven.
                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

            Case "8"


                ' If two elements share the same Nom, their buttons get the same caption. Only the
                ' button number, which is the element index plus 10, tells them apart.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                ' Button_17 shows element 7, which for a list of eight is the last element, at
                ' index compte - 1.
                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

            Case "9"


                ' Nine elements select this case. It writes 18 property values, two for each
                ' button from Button_10 to Button_18.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                ' Button_18 takes element 8. A list of nine ends here, and Button_19 onward stay
                ' as effacerButtons_10 left them.
                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

            ' A count of 10 ends at Button_19, which shows element 9. The button number is always
            ' the element index plus 10.
            Case "10"


                ' An element whose Nom has no characters still gets a visible button with a blank
                ' caption, since Visible is set to True whatever the caption is.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

            Case "11"


                ' For eleven elements, 11 of the 27 buttons are shown, and the sixteen buttons
                ' from Button_21 to Button_36 are left to effacerButtons_10.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                ' Button_20 shows element 10, the eleventh element and the last one for this
                ' count.
                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

            ' Twelve elements end at Button_21 with element 11.
            Case "12"


                ' Every line in this case also appears, in the same order, in each later case. The
                ' block grows by exactly one pair from one case to the next.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                ' Button_21 shows element 11. It is set in 16 cases, "12" to "26" plus Is >= 27.
                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

            Case "13"


                ' Thirteen elements come here. Button_10 to Button_22 are shown, and the fourteen
                ' buttons from Button_23 to Button_36 are not touched.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                ' Button_22 gets element 12, which is at index compte - 1 for a count of 13.
                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

            Case "14"


                ' Fourteen elements select this case, and no line here reads an index above 13.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                ' Button_23 takes element 13, the fourteenth and last element for this count.
                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

            Case "15"


                ' With fifteen elements, Button_10 to Button_24 are in use, which is 15 of the 27
                ' buttons.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                ' Button_24 shows element 14. The twelve buttons from Button_25 to Button_36 keep
                ' the state effacerButtons_10 gave them.
                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

            Case "16"


                ' Sixteen elements land here, filling Button_10 to Button_25 with elements 0 to
                ' 15.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                ' Button_25 is set only in the 12 cases "16" to "26" plus Is >= 27, and each time
                ' it reads element 15.
                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

            Case "17"


                ' Seventeen elements select this case. Ten buttons, Button_27 to Button_36, remain
                ' as effacerButtons_10 left them.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                ' Button_26 takes element 16, which is at index compte - 1 when compte is 17.
                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

            ' Eighteen elements end at Button_27 with element 17.
            Case "18"


                ' Each pair of lines reads only its own element. Reordering the pairs inside a
                ' case would not change which caption lands on which button.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                ' Button_27 shows element 17. It appears in 10 cases, "18" to "26" plus Is >= 27.
                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

            Case "19"


                ' Nineteen elements come here, and only eight buttons, Button_29 to Button_36,
                ' stay outside this case.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

                ' Button_28 shows element 18, the last of nineteen.
                Button_28.Visible = True
                Button_28.Text = Liste_Sol_Interm(18).Nom

            ' Twenty elements end at Button_29 with element 19.
            Case "20"


                ' For a count of twenty, seven buttons, Button_30 to Button_36, are not touched by
                ' this case.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

                Button_28.Visible = True
                Button_28.Text = Liste_Sol_Interm(18).Nom

                ' Button_29 appears in 8 cases: "20" to "26" plus Is >= 27.
                Button_29.Visible = True
                Button_29.Text = Liste_Sol_Interm(19).Nom

            Case "21"


                ' Twenty-one elements select this case. It is the first case to reach Button_30.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

                Button_28.Visible = True
                Button_28.Text = Liste_Sol_Interm(18).Nom

                Button_29.Visible = True
                Button_29.Text = Liste_Sol_Interm(19).Nom

                ' Button_30 shows element 20, the last for a count of 21. Button_31 to Button_36
                ' keep the state effacerButtons_10 gave them.
                Button_30.Visible = True
                Button_30.Text = Liste_Sol_Interm(20).Nom

            Case "22"


                ' Twenty-two elements come here. This case writes 44 property values, two per
                ' button.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

                Button_28.Visible = True
                Button_28.Text = Liste_Sol_Interm(18).Nom

                Button_29.Visible = True
                Button_29.Text = Liste_Sol_Interm(19).Nom

                Button_30.Visible = True
                Button_30.Text = Liste_Sol_Interm(20).Nom

                ' Button_31 takes element 21 and is set in 6 cases, "22" to "26" plus Is >= 27.
                Button_31.Visible = True
                Button_31.Text = Liste_Sol_Interm(21).Nom

            Case "23"


                ' Twenty-three elements fill Button_10 to Button_32, leaving four buttons,
                ' Button_33 to Button_36, to effacerButtons_10.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

                Button_28.Visible = True
                Button_28.Text = Liste_Sol_Interm(18).Nom

                Button_29.Visible = True
                Button_29.Text = Liste_Sol_Interm(19).Nom

                Button_30.Visible = True
                Button_30.Text = Liste_Sol_Interm(20).Nom

                Button_31.Visible = True
                Button_31.Text = Liste_Sol_Interm(21).Nom

                ' Button_32 shows element 22, which is at index compte - 1 for a count of 23.
                Button_32.Visible = True
                Button_32.Text = Liste_Sol_Interm(22).Nom

            Case "24"


                ' Twenty-four elements select this case, and no index above 23 is read.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

                Button_28.Visible = True
                Button_28.Text = Liste_Sol_Interm(18).Nom

                Button_29.Visible = True
                Button_29.Text = Liste_Sol_Interm(19).Nom

                Button_30.Visible = True
                Button_30.Text = Liste_Sol_Interm(20).Nom

                Button_31.Visible = True
                Button_31.Text = Liste_Sol_Interm(21).Nom

                Button_32.Visible = True
                Button_32.Text = Liste_Sol_Interm(22).Nom

                ' Button_33 takes element 23 and appears in 4 cases: "24", "25", "26" and Is >=
                ' 27.
                Button_33.Visible = True
                Button_33.Text = Liste_Sol_Interm(23).Nom

            Case "25"


                ' Twenty-five elements come here, leaving only Button_35 and Button_36 to
                ' effacerButtons_10.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

                Button_28.Visible = True
                Button_28.Text = Liste_Sol_Interm(18).Nom

                Button_29.Visible = True
                Button_29.Text = Liste_Sol_Interm(19).Nom

                Button_30.Visible = True
                Button_30.Text = Liste_Sol_Interm(20).Nom

                Button_31.Visible = True
                Button_31.Text = Liste_Sol_Interm(21).Nom

                Button_32.Visible = True
                Button_32.Text = Liste_Sol_Interm(22).Nom

                Button_33.Visible = True
                Button_33.Text = Liste_Sol_Interm(23).Nom

                ' Button_34 shows element 24, the last element for a count of 25. It is set only
                ' in cases "25", "26" and Is >= 27.
                Button_34.Visible = True
                Button_34.Text = Liste_Sol_Interm(24).Nom

            Case "26"


                ' Twenty-six elements select the last string label, and only Button_36 stays as
                ' effacerButtons_10 left it.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

                Button_28.Visible = True
                Button_28.Text = Liste_Sol_Interm(18).Nom

                Button_29.Visible = True
                Button_29.Text = Liste_Sol_Interm(19).Nom

                Button_30.Visible = True
                Button_30.Text = Liste_Sol_Interm(20).Nom

                Button_31.Visible = True
                Button_31.Text = Liste_Sol_Interm(21).Nom

                Button_32.Visible = True
                Button_32.Text = Liste_Sol_Interm(22).Nom

                Button_33.Visible = True
                Button_33.Text = Liste_Sol_Interm(23).Nom

                Button_34.Visible = True
                Button_34.Text = Liste_Sol_Interm(24).Nom

                ' Button_35 shows element 25 and is set in just two cases, "26" and Is >= 27.
                Button_35.Visible = True
                Button_35.Text = Liste_Sol_Interm(25).Nom

            ' This is the largest count handled, filling all 27 buttons from Button_10 to
            ' Button_36. A count of 28 or more also comes here and shows the first 27. Showing more
            ' elements would need another button beyond Button_36 on the form and another case
            ' that repeats all these lines plus one.
            Case Is >= 27


                ' For a count of 30, compte is 30 and this case runs, so elements 27, 28 and 29
                ' get no button. Only indexes 0 to 26 are read, so a longer list never leads to a
                ' read past the end here.
                Button_10.Visible = True
                Button_10.Text = Liste_Sol_Interm(0).Nom

                Button_11.Visible = True
                Button_11.Text = Liste_Sol_Interm(1).Nom

                Button_12.Visible = True
                Button_12.Text = Liste_Sol_Interm(2).Nom

                Button_13.Visible = True
                Button_13.Text = Liste_Sol_Interm(3).Nom

                Button_14.Visible = True
                Button_14.Text = Liste_Sol_Interm(4).Nom

                Button_15.Visible = True
                Button_15.Text = Liste_Sol_Interm(5).Nom

                Button_16.Visible = True
                Button_16.Text = Liste_Sol_Interm(6).Nom

                Button_17.Visible = True
                Button_17.Text = Liste_Sol_Interm(7).Nom

                Button_18.Visible = True
                Button_18.Text = Liste_Sol_Interm(8).Nom

                ' Button_19 is the tenth button. Like every button here, it reads the element at
                ' its own number minus 10, which is element 9.
                Button_19.Visible = True
                Button_19.Text = Liste_Sol_Interm(9).Nom

                Button_20.Visible = True
                Button_20.Text = Liste_Sol_Interm(10).Nom

                Button_21.Visible = True
                Button_21.Text = Liste_Sol_Interm(11).Nom

                Button_22.Visible = True
                Button_22.Text = Liste_Sol_Interm(12).Nom

                Button_23.Visible = True
                Button_23.Text = Liste_Sol_Interm(13).Nom

                Button_24.Visible = True
                Button_24.Text = Liste_Sol_Interm(14).Nom

                Button_25.Visible = True
                Button_25.Text = Liste_Sol_Interm(15).Nom

                Button_26.Visible = True
                Button_26.Text = Liste_Sol_Interm(16).Nom

                Button_27.Visible = True
                Button_27.Text = Liste_Sol_Interm(17).Nom

                Button_28.Visible = True
                Button_28.Text = Liste_Sol_Interm(18).Nom

                ' Button_29 here reads element 19, the same element it reads in every case from
                ' "20" onward.
                Button_29.Visible = True
                Button_29.Text = Liste_Sol_Interm(19).Nom

                Button_30.Visible = True
                Button_30.Text = Liste_Sol_Interm(20).Nom

                Button_31.Visible = True
                Button_31.Text = Liste_Sol_Interm(21).Nom

                Button_32.Visible = True
                Button_32.Text = Liste_Sol_Interm(22).Nom

                Button_33.Visible = True
                Button_33.Text = Liste_Sol_Interm(23).Nom

                Button_34.Visible = True
                Button_34.Text = Liste_Sol_Interm(24).Nom

                Button_35.Visible = True
                Button_35.Text = Liste_Sol_Interm(25).Nom

                ' Button_36 becomes visible only when compte is 27 or more, so it is the one
                ' button that any shorter list leaves to effacerButtons_10.
                Button_36.Visible = True
                ' Element 26 is the 27th element and the highest index any case reads. Button_36
                ' is the only button set in a single case, so a change to it needs just this one
                ' edit.
                Button_36.Text = Liste_Sol_Interm(26).Nom
        End Select

        ' The function has no declared return type and always returns Nothing. Its only effect is
        ' on the visibility and captions of the buttons.
        Return Nothing

    End Function

End Class
