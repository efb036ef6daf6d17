''' <summary>
''' A navigation hub form where picture boxes act as image buttons. Each box swaps to a highlighted
''' image on mouse enter and back to its normal image on mouse leave. Clicking one of the four
''' category boxes opens that category's form through its VB default instance and closes this hub.
''' The FAQ and recap boxes open their forms while this hub stays open. PictureBox3 closes the hub
''' without opening any other form.
''' </summary>
Public Class DepAcceuilGenerale
    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Restores the normal home image. It pairs with the MouseEnter handler below, so the highlight
    ''' lasts only while the pointer is over the box.
    ''' </summary>
    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        Me.PictureBox3.Image = My.Resources.Acceuil
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        Me.PictureBox3.Image = My.Resources.Acceuil_clique
    End Sub

    ''' <summary>
    ''' The enter and leave handlers for the four category boxes follow one pattern: enter loads the
    ''' resource ending in "_clique", and leave loads the plain resource. Any new category box needs
    ''' both handlers to keep its highlight from staying on.
    ''' </summary>
    Private Sub PictureBox011_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox011.MouseEnter
        Me.PictureBox011.Image = My.Resources.Mur_clique
    End Sub

    Private Sub PictureBox012_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox012.MouseEnter
        Me.PictureBox012.Image = My.Resources.Plancher_bas_clique
    End Sub

    Private Sub PictureBox013_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox013.MouseEnter
        Me.PictureBox013.Image = My.Resources.Plafond_clique
    End Sub

    Private Sub PictureBox014_MouseEnter(sender As System.Object, e As System.EventArgs) Handles PictureBox014.MouseEnter
        Me.PictureBox014.Image = My.Resources.Linéique_clique
    End Sub


    Private Sub PictureBox011_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox011.MouseLeave
        Me.PictureBox011.Image = My.Resources.Mur
    End Sub

    Private Sub PictureBox012_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox012.MouseLeave
        ' The resource restored on leave is Plancher_bas1, not Plancher_bas. Keep it in step with
        ' the box's designer image.
        Me.PictureBox012.Image = My.Resources.Plancher_bas1
    End Sub

    Private Sub PictureBox013_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox013.MouseLeave
        Me.PictureBox013.Image = My.Resources.Plafond1
    End Sub

    Private Sub PictureBox014_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox014.MouseLeave
        Me.PictureBox014.Image = My.Resources.Linéique
    End Sub

    ''' <summary>
    ''' The target form is shown before Me.Close, so the next screen is already up when the hub goes
    ''' away.
    ''' </summary>
    Private Sub PictureBox011_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox011.Click
        DepAcceuilMur.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox012_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox012.Click
        DepAcceuilPlancher.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox013_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox013.Click
        DepAcceuilPlafond.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox014_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox014.Click
        PageAcceuilLineique.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        dep_global.Show()

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to MouseEnter and sets the highlighted FAQ image.
    ''' The handler below restores the normal image on MouseLeave.
    ''' </summary>
    Private Sub PictureBox9_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox9.MouseEnter
        Me.PictureBox9.Image = My.Resources.Bouton_FAQ_clique
    End Sub

    Private Sub PictureBox09_MouseLeave(sender As System.Object, e As System.EventArgs) Handles PictureBox9.MouseLeave
        Me.PictureBox9.Image = My.Resources.Bouton_FAQ
    End Sub

    ''' <summary>
    ''' Opens FAQ without closing the hub, unlike the category boxes.
    ''' </summary>
    Private Sub PictureBox9_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox9.Click
        FAQ.Show()
    End Sub

    ''' <summary>
    ''' Opens the dep_global recap while the hub stays open behind it.
    ''' </summary>
    Private Sub PictureBox8_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox8.Click
        dep_global.Show()
    End Sub

    Private Sub PictureBox8_mouseenter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        Me.PictureBox8.Image = My.Resources.Bouton_recap_deper_clique

    End Sub

    Private Sub PictureBox8_mouseleave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        Me.PictureBox8.Image = My.Resources.Bouton_recap_deper
    End Sub

    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub DepAcceuilGenerale_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
