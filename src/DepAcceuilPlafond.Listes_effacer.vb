' Hides the per-row controls of the form and exposes four material lists that the rest of the
' class reads and replaces. Each of the four properties only passes a List(Of Matériau) reference
' to and from its backing field, so whoever sets one shares that same list object with the form.
' The two hiding methods clear visibility for the controls of rows 2 to 9 and for detail buttons
' 10 to 36. Neither sets anything back to visible, so showing a row again is left to other code in
' the class.
Imports System.Math
Imports System.Drawing.Image
Imports System.Drawing.Printing

Partial Public Class DepAcceuilPlafond
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The getter and setter pass the reference straight through with no copy and no null check, so
    ''' assigning Nothing leaves the backing field Nothing.
    ''' </summary>
    Public Property Liste_Parement_Interm() As List(Of Matériau)
        Get
            Return _List_Parement_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
            _List_Parement_Interm = value
        End Set
    End Property

    ''' <summary>
    ''' Same pass-through pattern as Liste_Parement_Interm: items added to a list after it is set
    ''' here are also seen through this property.
    ''' </summary>
    Public Property Liste_Dalle_Interm() As List(Of Matériau)
        Get
            Return _List_Dalle_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
            _List_Dalle_Interm = value
        End Set
    End Property

    Public Property Liste_Iso_Interm() As List(Of Matériau)
        Get
            Return _List_Iso_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
            _List_Iso_Interm = value
        End Set
    End Property

    ''' <summary>
    ''' Like the three properties above, this one stores whatever list reference it is given,
    ''' unchanged.
    ''' </summary>
    Public Property Liste_Revet_Interm() As List(Of Matériau)
        Get
            Return _List_Revet_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
            _List_Revet_Interm = value
        End Set
    End Property

    ''' <summary>
    ''' Hides ten controls for each suffix from 2 through 9: Button_n, the five TB_ text boxes and
    ''' the four LB_ labels ending in n. Suffix 1 is never touched, so that row keeps whatever
    ''' visibility it already had.
    ''' </summary>
    Public Function effacertableau()

        ' Each block repeats the same ten-control pattern with only the suffix changed. A new row
        ' needs its own full block here, or its controls will stay visible after a clear.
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

        ' The function is declared without As, so it returns Object. It always returns Nothing,
        ' which means callers can use it only for its side effect.
        Return Nothing
    End Function

    Public Function effacerButtons_10()
        '****************************************************************************************
        'permet de masquer les boutons indiquer les détails des couches du mur composé de >= 10
        '****************************************************************************************
        'Masquer les bouttons de detail
        '_______________________________

        Button_10.Visible = False
        ' Buttons 10 through 36 have no text boxes or labels to hide in this method. Only the
        ' button for each number is cleared, 27 buttons in all.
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

        ' As in effacertableau, the returned value carries no information.
        Return Nothing
    End Function

End Class
