' Hides form controls by setting only their Visible property. One method shrinks the composition
' table to its first row by hiding the button, text boxes and labels of rows 2 to 9. The other
' hides the numbered buttons 10 through 36. Neither method clears text or resets values, so the
' contents of hidden boxes stay and reappear if the controls are shown again. Both are untyped
' Functions that always return Nothing.
Imports System.Drawing.Printing

Partial Public Class DepAcceuilMur
    Inherits System.Windows.Forms.Form

#Region "MENUF"


    ' Réinitialisation du TABLEAU de COMPOSITION à un seul Matériau
    Public Function effacertableau()

        ' Row 2 is the first row hidden, and the row-1 controls are never touched, which is what
        ' leaves the table with a single material. Each row has one button, five text boxes and
        ' four labels, so ten controls per row and eighty across rows 2 to 9.
        Button_2.Visible = False
        TB_ep_2.Visible = False
        TB_lambda_2.Visible = False
        TB_typecomp_2.Visible = False
        TB_typemat_2.Visible = False
        TB_Rcomp_2.Visible = False
        LB_ep_2.Visible = False
        LB_epunit_2.Visible = False
        LB_lambda_2.Visible = False
        LB_lambdaunit_2.Visible = False

        Button_3.Visible = False
        TB_ep_3.Visible = False
        TB_lambda_3.Visible = False
        TB_typecomp_3.Visible = False
        TB_typemat_3.Visible = False
        TB_Rcomp_3.Visible = False
        LB_ep_3.Visible = False
        LB_epunit_3.Visible = False
        LB_lambda_3.Visible = False
        LB_lambdaunit_3.Visible = False

        Button_4.Visible = False
        TB_ep_4.Visible = False
        TB_lambda_4.Visible = False
        TB_typecomp_4.Visible = False
        TB_typemat_4.Visible = False
        TB_Rcomp_4.Visible = False
        LB_ep_4.Visible = False
        LB_epunit_4.Visible = False
        LB_lambda_4.Visible = False
        LB_lambdaunit_4.Visible = False

        Button_5.Visible = False
        TB_ep_5.Visible = False
        TB_lambda_5.Visible = False
        TB_typecomp_5.Visible = False
        TB_typemat_5.Visible = False
        TB_Rcomp_5.Visible = False
        LB_ep_5.Visible = False
        LB_epunit_5.Visible = False
        LB_lambda_5.Visible = False
        LB_lambdaunit_5.Visible = False

        Button_6.Visible = False
        TB_ep_6.Visible = False
        TB_lambda_6.Visible = False
        TB_typecomp_6.Visible = False
        TB_typemat_6.Visible = False
        TB_Rcomp_6.Visible = False
        LB_ep_6.Visible = False
        LB_epunit_6.Visible = False
        LB_lambda_6.Visible = False
        LB_lambdaunit_6.Visible = False

        Button_7.Visible = False
        TB_ep_7.Visible = False
        TB_lambda_7.Visible = False
        TB_typecomp_7.Visible = False
        TB_typemat_7.Visible = False
        TB_Rcomp_7.Visible = False
        LB_ep_7.Visible = False
        LB_epunit_7.Visible = False
        LB_lambda_7.Visible = False
        LB_lambdaunit_7.Visible = False

        Button_8.Visible = False
        TB_ep_8.Visible = False
        TB_lambda_8.Visible = False
        TB_typecomp_8.Visible = False
        TB_typemat_8.Visible = False
        TB_Rcomp_8.Visible = False
        LB_ep_8.Visible = False
        LB_epunit_8.Visible = False
        LB_lambda_8.Visible = False
        LB_lambdaunit_8.Visible = False

        ' Row 9 is the last row this method hides; any control not named in these blocks keeps its
        ' current visibility.
        Button_9.Visible = False
        TB_ep_9.Visible = False
        TB_lambda_9.Visible = False
        TB_typecomp_9.Visible = False
        TB_typemat_9.Visible = False
        TB_Rcomp_9.Visible = False
        LB_ep_9.Visible = False
        LB_epunit_9.Visible = False
        LB_lambda_9.Visible = False
        LB_lambdaunit_9.Visible = False
        ' The Function is declared without a return type, so it returns Object, and this Nothing
        ' is its only result.
        Return (Nothing)

    End Function

    ''' <summary>
    ''' Hides 27 buttons, Button_10 through Button_36, in a single pass; no other control changes,
    ''' and nothing here makes them visible again.
    ''' </summary>
    Public Function effacerButtons_10()

        Button_10.Visible = False
        Button_11.Visible = False
        Button_12.Visible = False
        Button_13.Visible = False
        Button_14.Visible = False
        Button_15.Visible = False
        Button_16.Visible = False
        Button_17.Visible = False
        Button_18.Visible = False
        Button_19.Visible = False
        Button_20.Visible = False
        Button_21.Visible = False
        Button_22.Visible = False
        Button_23.Visible = False
        Button_24.Visible = False
        Button_25.Visible = False
        Button_26.Visible = False
        Button_27.Visible = False
        Button_28.Visible = False
        Button_29.Visible = False
        Button_30.Visible = False
        Button_31.Visible = False
        Button_32.Visible = False
        Button_33.Visible = False
        Button_34.Visible = False
        Button_35.Visible = False
        Button_36.Visible = False
        ' Same untyped Function pattern as above, so callers always receive Nothing.
        Return (Nothing)

    End Function

#End Region

#Region "Données extérieures"




#End Region

End Class
