Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.PowerPacks


Partial Public Class DepAcceuilPlancher
	Inherits System.Windows.Forms.Form

#Region "Effacer Boutons"
	
	''' <summary>
	''' Shows one button per slab in Liste_Dalle_Interm, filling the fixed buttons Button_10 to
	''' Button_36 in list order. Slab i always goes to Button_(10 + i), so 3 slabs light Button_10,
	''' Button_11 and Button_12. The function has no declared return type, so it returns Object, and
	''' the value is always Nothing.
	''' </summary>
	Function affListeDalle()
		' Starts at zero so that an empty list leaves the count at zero and no case below matches.
		Dim nbrDalle As Integer = 0
		' Count is read again on every pass, and the loop stops once the counter equals it. With 5
		' slabs it runs five times and ends with nbrDalle = 5. If the list changed while the loop
		' ran, the counter could step past Count and the loop would not stop.
		While nbrDalle <> Liste_Dalle_Interm.Count ' on compte le nombre de dalle dans la liste
			' Each pass adds exactly one and reads nothing from the list items, so the loop only
			' turns Count into a local number for the Select. With 3 slabs the counter goes 0, 1,
			' 2, 3, and the fourth check ends the loop. The Nom values are first read inside the
			' cases, after effacerButtons_10 has run.
			nbrDalle = nbrDalle + 1
		End While
		' The cases below only ever set Visible to True and never hide a button. If the list is
		' shorter than last time, such as 4 slabs after 6, Button_14 and Button_15 would keep
		' their old state and text. Hiding them relies on this call, so it has to come before the
		' Select.
		effacerButtons_10()
		' The count is an Integer, but the case labels are string literals. Visual Basic converts
		' the label and compares the two as numbers, so "1" matches a count of 1. Only counts from
		' 1 to 27 have a case. A count of 0 matches nothing and every button stays hidden. A count
		' of 28 or more takes the last case, so the first 27 are shown.
		Select Case nbrDalle
			' Each case repeats all the assignments of the case before it and adds one more
			' button. Case n therefore sets Button_10 through Button_(9 + n) from indexes 0 to n -
			' 1. If one case is edited, every later case needs the same edit.
			Case "1"
				' Visible is set before Text in every pair. The pair acts on one button only, so
				' swapping the two lines changes nothing for the other buttons.
				Me.Button_10.Visible = True
				' The index is the slab position in the list, and the button suffix is that index
				' plus ten. Index 0 goes to Button_10, not Button_0 or Button_1.
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
			' Two slabs fill Button_10 and Button_11, and the rest stay as effacerButtons_10 left
			' them.
			Case "2"
				' Every case from "1" upward sets Button_10, so any list with at least one slab
				' leaves it visible. With an empty list no case sets it, and its state comes from
				' effacerButtons_10 alone. BT_retour_Click tests Button_10.Visible to decide
				' whether a material list is on screen, so after a non-empty call a back click
				' takes its material branch instead of just hiding the buttons.
				Me.Button_10.Visible = True
				' In that branch BT_retour_Click compares Button_10.Text with the first Sol Interm
				' name. This caption is a slab name, so the comparison fails unless a slab and
				' that Sol Interm entry share the same Nom. The click then rebuilds the category
				' menu on Button_19 to Button_23 and clears every selection flag.
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				' With 2 slabs, Button_11 shows index 1 and is the last button lit. The 25 buttons
				' from Button_12 to Button_36 keep whatever effacerButtons_10 gave them just
				' before the Select.
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
			' Three slabs light Button_10, Button_11 and Button_12 from indexes 0, 1 and 2. The 24
			' buttons from Button_13 to Button_36 are left as they were after effacerButtons_10.
			Case "3"
				' The block starts again from Button_10 rather than setting only the new button.
				' Select Case runs a single matching block, so a count of 3 never passes through
				' case "1" or case "2", and those assignments would not happen otherwise.
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				' The caption is a copy of Nom taken when this runs. If an item in
				' Liste_Dalle_Interm is renamed, or the list is reordered later, the buttons keep
				' their old captions until affListeDalle is called again.
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
			' Four slabs read indexes 0 to 3. In case n the highest index read is n - 1, one below
			' the count the Select matched, so no read goes past the end of the list as it was
			' counted.
			Case "4"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
			' Five slabs fill Button_10 to Button_14. The 22 buttons from Button_15 to Button_36
			' are not touched here.
			Case "5"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
			' Six slabs make Button_15, showing index 5, the last button lit. The 21 buttons from
			' Button_16 on are left as they were.
			Case "6"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
			' Seven slabs fill Button_10 to Button_16 with indexes 0 to 6 and leave the 20 buttons
			' after it alone. Screen order follows list order, so the user sees the slabs in
			' whatever order Liste_Dalle_Interm holds them.
			Case "7"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
			' Eight slabs reach Button_17 with index 7. The 19 buttons from Button_18 to Button_36
			' stay as effacerButtons_10 set them.
			Case "8"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
			' Nine slabs light Button_10 to Button_18. This is the largest list that leaves
			' Button_19 to Button_23 to effacerButtons_10. BT_retour_Click also uses those five
			' buttons for the category captions Chape, Dalle, Isolation du sol, Revêtement de sol
			' and Membrane d'étanchéité.
			Case "9"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				' Button_18 with index 8 is the last button in this case. The 18 buttons from
				' Button_19 to Button_36 are not set.
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
			' From this case on, the button suffix and the slab count stop lining up. Here 10
			' slabs end at Button_19, which shows index 9.
			Case "10"
				' Button_10 to Button_18 get the same indexes as in case "9". Only the Button_19
				' pair is new, and the 17 buttons from Button_20 on are left alone.
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				' BT_retour_Click captions this same control "Chape". With ten or more slabs it
				' holds a slab name instead, so anything reading Button_19.Text afterwards sees
				' the slab. The "Chape" caption only comes back when BT_retour_Click runs its
				' material branch again.
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
			' Eleven slabs reach Button_20 with index 10. The 16 buttons from Button_21 to
			' Button_36 are outside this case.
			Case "11"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				' Button_20 is also the "Dalle " category button in BT_retour_Click, with its
				' trailing space. With eleven or more slabs it shows the slab at index 10 instead.
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
			' Twelve slabs fill Button_10 to Button_21 and leave the 15 buttons from Button_22 on.
			Case "12"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				' Button_21 is the "Isolation du sol" button of the category menu. Here it shows
				' the twelfth slab, index 11.
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
			' Thirteen slabs reach Button_22 with index 12. The 14 buttons from Button_23 to
			' Button_36 are not set here.
			Case "13"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				' Button_22 is otherwise the "Revêtement de sol" category button. With thirteen or
				' more slabs it carries index 12.
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
			' Fourteen slabs end at Button_23 with index 13. The 13 buttons from Button_24 on stay
			' as effacerButtons_10 left them.
			Case "14"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				' Button_23 is the last of the five buttons that BT_retour_Click labels as
				' categories, here "Membrane d'étanchéité". With fourteen or more slabs all five,
				' Button_19 to Button_23, show slab names. Getting the category menu back
				' therefore depends on BT_retour_Click rewriting every one of them.
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
			' Fifteen slabs light Button_10 to Button_24 from indexes 0 to 14. The 12 buttons from
			' Button_25 to Button_36 are outside this case.
			Case "15"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
			' Sixteen slabs fill up to Button_25 with index 15 and leave the 11 buttons from
			' Button_26 to Button_36.
			Case "16"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
			' Seventeen slabs reach Button_26 with index 16. The 10 buttons from Button_27 to
			' Button_36 are not set.
			Case "17"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
			' Eighteen slabs light 18 buttons, up to Button_27, and leave the 9 from Button_28 on.
			Case "18"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				' Button_27 shows index 17, the eighteenth slab, not the twenty-seventh. The name
				' follows the index-plus-ten rule and not the slab count.
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
			' Nineteen slabs end at Button_28 with index 18. The 8 buttons from Button_29 to
			' Button_36 keep their earlier state.
			Case "19"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
				Me.Button_28.Visible = True
				Me.Button_28.Text = Me.Liste_Dalle_Interm(18).Nom
				
			' Twenty slabs reach Button_29 with index 19, and 7 buttons remain after it.
			Case "20"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
				Me.Button_28.Visible = True
				Me.Button_28.Text = Me.Liste_Dalle_Interm(18).Nom
				
				Me.Button_29.Visible = True
				Me.Button_29.Text = Me.Liste_Dalle_Interm(19).Nom
				
			' Twenty-one slabs end at Button_30 with index 20, which leaves Button_31 to Button_36
			' untouched.
			Case "21"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
				Me.Button_28.Visible = True
				Me.Button_28.Text = Me.Liste_Dalle_Interm(18).Nom
				
				Me.Button_29.Visible = True
				Me.Button_29.Text = Me.Liste_Dalle_Interm(19).Nom
				
				Me.Button_30.Visible = True
				Me.Button_30.Text = Me.Liste_Dalle_Interm(20).Nom
				
			' Twenty-two slabs end at Button_31 with index 21. The 5 buttons from Button_32 to
			' Button_36 are not touched.
			Case "22"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
				Me.Button_28.Visible = True
				Me.Button_28.Text = Me.Liste_Dalle_Interm(18).Nom
				
				Me.Button_29.Visible = True
				Me.Button_29.Text = Me.Liste_Dalle_Interm(19).Nom
				
				Me.Button_30.Visible = True
				Me.Button_30.Text = Me.Liste_Dalle_Interm(20).Nom
				
				Me.Button_31.Visible = True
				Me.Button_31.Text = Me.Liste_Dalle_Interm(21).Nom
				
			' Twenty-three slabs end at Button_32 with index 22. Button_33 to Button_36 stay as
			' they were.
			Case "23"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
				Me.Button_28.Visible = True
				Me.Button_28.Text = Me.Liste_Dalle_Interm(18).Nom
				
				Me.Button_29.Visible = True
				Me.Button_29.Text = Me.Liste_Dalle_Interm(19).Nom
				
				Me.Button_30.Visible = True
				Me.Button_30.Text = Me.Liste_Dalle_Interm(20).Nom
				
				Me.Button_31.Visible = True
				Me.Button_31.Text = Me.Liste_Dalle_Interm(21).Nom
				
				Me.Button_32.Visible = True
				Me.Button_32.Text = Me.Liste_Dalle_Interm(22).Nom
				
			' Twenty-four slabs end at Button_33 with index 23, which leaves Button_34, Button_35
			' and Button_36.
			Case "24"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
				Me.Button_28.Visible = True
				Me.Button_28.Text = Me.Liste_Dalle_Interm(18).Nom
				
				Me.Button_29.Visible = True
				Me.Button_29.Text = Me.Liste_Dalle_Interm(19).Nom
				
				Me.Button_30.Visible = True
				Me.Button_30.Text = Me.Liste_Dalle_Interm(20).Nom
				
				Me.Button_31.Visible = True
				Me.Button_31.Text = Me.Liste_Dalle_Interm(21).Nom
				
				Me.Button_32.Visible = True
				Me.Button_32.Text = Me.Liste_Dalle_Interm(22).Nom
				
				Me.Button_33.Visible = True
				Me.Button_33.Text = Me.Liste_Dalle_Interm(23).Nom
				
			' Twenty-five slabs end at Button_34 with index 24. Only Button_35 and Button_36 are
			' left.
			Case "25"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
				Me.Button_28.Visible = True
				Me.Button_28.Text = Me.Liste_Dalle_Interm(18).Nom
				
				Me.Button_29.Visible = True
				Me.Button_29.Text = Me.Liste_Dalle_Interm(19).Nom
				
				Me.Button_30.Visible = True
				Me.Button_30.Text = Me.Liste_Dalle_Interm(20).Nom
				
				Me.Button_31.Visible = True
				Me.Button_31.Text = Me.Liste_Dalle_Interm(21).Nom
				
				Me.Button_32.Visible = True
				Me.Button_32.Text = Me.Liste_Dalle_Interm(22).Nom
				
				Me.Button_33.Visible = True
				Me.Button_33.Text = Me.Liste_Dalle_Interm(23).Nom
				
				Me.Button_34.Visible = True
				Me.Button_34.Text = Me.Liste_Dalle_Interm(24).Nom
				
			' Twenty-six slabs end at Button_35 with index 25. Button_36 is then the only button
			' this function leaves alone, and only the final case sets it.
			Case "26"
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
				Me.Button_28.Visible = True
				Me.Button_28.Text = Me.Liste_Dalle_Interm(18).Nom
				
				Me.Button_29.Visible = True
				Me.Button_29.Text = Me.Liste_Dalle_Interm(19).Nom
				
				Me.Button_30.Visible = True
				Me.Button_30.Text = Me.Liste_Dalle_Interm(20).Nom
				
				Me.Button_31.Visible = True
				Me.Button_31.Text = Me.Liste_Dalle_Interm(21).Nom
				
				Me.Button_32.Visible = True
				Me.Button_32.Text = Me.Liste_Dalle_Interm(22).Nom
				
				Me.Button_33.Visible = True
				Me.Button_33.Text = Me.Liste_Dalle_Interm(23).Nom
				
				Me.Button_34.Visible = True
				Me.Button_34.Text = Me.Liste_Dalle_Interm(24).Nom
				
				Me.Button_35.Visible = True
				Me.Button_35.Text = Me.Liste_Dalle_Interm(25).Nom
				
			' This is the largest count handled. The last button, Button_36, shows index 26.
			' Supporting a 28th slab would need a Button_37 on the form and a new case repeating
			' all 28 assignments. Until then a longer list shows its first 27 slabs here.
			Case Is >= 27
				' Every count of 27 or more runs this one block, so 27 slabs and 40 slabs give the
				' same 27 buttons. With 30 slabs, indexes 27, 28 and 29 get no button and cannot
				' be picked from this list. The range label does not overlap the exact labels 1 to
				' 26, so the order of the cases does not change which block a count reaches.
				Me.Button_10.Visible = True
				Me.Button_10.Text = Me.Liste_Dalle_Interm(0).Nom
				
				Me.Button_11.Visible = True
				Me.Button_11.Text = Me.Liste_Dalle_Interm(1).Nom
				
				Me.Button_12.Visible = True
				Me.Button_12.Text = Me.Liste_Dalle_Interm(2).Nom
				
				Me.Button_13.Visible = True
				Me.Button_13.Text = Me.Liste_Dalle_Interm(3).Nom
				
				Me.Button_14.Visible = True
				Me.Button_14.Text = Me.Liste_Dalle_Interm(4).Nom
				
				Me.Button_15.Visible = True
				Me.Button_15.Text = Me.Liste_Dalle_Interm(5).Nom
				
				Me.Button_16.Visible = True
				Me.Button_16.Text = Me.Liste_Dalle_Interm(6).Nom
				
				Me.Button_17.Visible = True
				Me.Button_17.Text = Me.Liste_Dalle_Interm(7).Nom
				
				Me.Button_18.Visible = True
				Me.Button_18.Text = Me.Liste_Dalle_Interm(8).Nom
				
				Me.Button_19.Visible = True
				Me.Button_19.Text = Me.Liste_Dalle_Interm(9).Nom
				
				Me.Button_20.Visible = True
				Me.Button_20.Text = Me.Liste_Dalle_Interm(10).Nom
				
				Me.Button_21.Visible = True
				Me.Button_21.Text = Me.Liste_Dalle_Interm(11).Nom
				
				Me.Button_22.Visible = True
				Me.Button_22.Text = Me.Liste_Dalle_Interm(12).Nom
				
				Me.Button_23.Visible = True
				Me.Button_23.Text = Me.Liste_Dalle_Interm(13).Nom
				
				Me.Button_24.Visible = True
				Me.Button_24.Text = Me.Liste_Dalle_Interm(14).Nom
				
				Me.Button_25.Visible = True
				Me.Button_25.Text = Me.Liste_Dalle_Interm(15).Nom
				
				Me.Button_26.Visible = True
				Me.Button_26.Text = Me.Liste_Dalle_Interm(16).Nom
				
				Me.Button_27.Visible = True
				Me.Button_27.Text = Me.Liste_Dalle_Interm(17).Nom
				
				Me.Button_28.Visible = True
				Me.Button_28.Text = Me.Liste_Dalle_Interm(18).Nom
				
				Me.Button_29.Visible = True
				Me.Button_29.Text = Me.Liste_Dalle_Interm(19).Nom
				
				Me.Button_30.Visible = True
				Me.Button_30.Text = Me.Liste_Dalle_Interm(20).Nom
				
				Me.Button_31.Visible = True
				Me.Button_31.Text = Me.Liste_Dalle_Interm(21).Nom
				
				Me.Button_32.Visible = True
				Me.Button_32.Text = Me.Liste_Dalle_Interm(22).Nom
				
				Me.Button_33.Visible = True
				Me.Button_33.Text = Me.Liste_Dalle_Interm(23).Nom
				
				Me.Button_34.Visible = True
				Me.Button_34.Text = Me.Liste_Dalle_Interm(24).Nom
				
				' Button_35 shows index 25 here, as it does in case "26". Only the Button_36 pair
				' that follows makes this block differ from that case.
				Me.Button_35.Visible = True
				Me.Button_35.Text = Me.Liste_Dalle_Interm(25).Nom
				
				' Index 26 is the last position read. A count of 27 or more guarantees that indexes 0 to
				' 26 exist, so every read in this case stays inside the list.
				Me.Button_36.Visible = True
				Me.Button_36.Text = Me.Liste_Dalle_Interm(26).Nom
				
		End Select
		
		' Callers get Nothing whatever the count. The visible buttons and their text are the only
		' result of this function.
		Return Nothing
	End Function
#End Region
	
End Class
