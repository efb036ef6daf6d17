' Holds five material lists for the floor layers and resets which choice controls the form shows.
' Each property passes its list straight to and from a backing field. effacertableau hides the
' numbered input rows, and effacerButtons_10 hides the block of buttons 10 to 36. affListeTypeMat
' depends on that second reset: it clears the block, then shows five of those buttons captioned
' with floor layer categories, so callers get the same visible set no matter what was shown
' before.
Partial Public Class DepAcceuilPlancher
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The five properties only read and replace their backing fields, with no copy or check. A
    ''' caller that sets a list therefore shares that same List instance with the form, and Nothing
    ''' is stored as given.
    ''' </summary>
    Public Property Liste_Chape_Interm() As List(Of Matériau)
        Get
            Return _List_Chape_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
            _List_Chape_Interm = value
        End Set
    End Property
    Public Property Liste_Sol_Interm() As List(Of Matériau)
        Get
            Return _List_Sol_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
            _List_Sol_Interm = value
        End Set
    End Property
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
    Public Property Liste_Revet_Interm() As List(Of Matériau)
        Get
            Return _List_Revet_Interm
        End Get
        Set(ByVal value As List(Of Matériau))
            _List_Revet_Interm = value
        End Set
    End Property

    ''' <summary>
    ''' Hides the control rows with suffixes 2 to 9. Each row groups a button, text boxes for ep,
    ''' lambda, typecomp, typemat and Rcomp, and the ep and lambda labels with their unit labels.
    ''' Nothing is cleared, only hidden, so text left in a row reappears when the row is shown
    ''' again.
    ''' </summary>
    Function effacertableau()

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

        ' Row 9 has fewer controls here: its ep and Rcomp text boxes and its ep labels are not
        ' touched, so they keep whatever visibility they had.
        Button_9.Visible = False
        TB_lambda_9.Visible = False
        TB_typecomp_9.Visible = False
        TB_typemat_9.Visible = False
        LB_lambda_9.Visible = False
        LB_lambdaunit_9.Visible = False

        ' Declared without a return type, the function returns Object, and Nothing is its only
        ' result, so callers use it as a statement.
        Return Nothing

    End Function
    ''' <summary>
    ''' Hides every button numbered 10 through 36, 27 in all, whatever their prior state. It acts as
    ''' a reset before a new set of choices is displayed.
    ''' </summary>
    Function effacerButtons_10()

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

        Return Nothing

    End Function
    Function affListeTypeMat()

        ' Hiding Button_10 to Button_36 first guarantees that afterwards only the five buttons
        ' below are visible in that range. Without it, buttons left from an earlier list would
        ' stay beside them.
        effacerButtons_10()

        ' Buttons 19 to 23 are reused as the category choices. Their Text is overwritten on each
        ' call, so any caption set on them earlier is replaced.
        Button_19.Visible = True
        Button_19.Text = "Revêtement de sol"
        Button_20.Visible = True
        Button_20.Text = "Chape"
        Button_21.Visible = True
        Button_21.Text = "Dalle"
        Button_22.Visible = True
        Button_22.Text = "Isolation du sol"
        Button_23.Visible = True
        Button_23.Text = "Membrane d'étanchéité"

        Return Nothing
    End Function


End Class
