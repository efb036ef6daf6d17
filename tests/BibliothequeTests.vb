Imports System.Xml.Serialization

' Bibliothèques de matériaux (DepBibli_mur / _Plafond / _Plancher, AjoutMat, ModifMat) : les listes
' par défaut (_ini), l'ajout, la modification, la suppression, l'ordre, la réinitialisation et
' l'enregistrement à la fermeture, relu par les écrans de calcul du U.
Public Class BibliothequeTests
    Implements IDisposable

    ' Les fichiers de l'utilisateur sont effacés : les autres tests relisent les listes _ini.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' This runs after each test of the class. Only user copies are deleted, never the default
        ' lists ending in _ini.xml, so the next test reads the defaults.
        For Each fichier In Directory.GetFiles(Bibliotheque, "Bibli_*.xml").Where(Function(x) Not x.EndsWith("_ini.xml"))
            File.Delete(fichier)
        Next
    End Sub

    Private Function Lire(ByVal nom As String) As List(Of Global.PrireNo.Matériau)
        ' This reads a list file of the library folder as the XML-serialised List(Of Matériau). A
        ' missing file makes File.OpenRead throw.
        Using flux = File.OpenRead(Path.Combine(Bibliotheque, nom & ".xml"))
            Return CType(New XmlSerializer(GetType(List(Of Global.PrireNo.Matériau))).Deserialize(flux), List(Of Global.PrireNo.Matériau))
        End Using
    End Function

    ' Lance l'action ; chaque formulaire attendu (dialogue ou boîte de message, par nom de type) reçoit,
    ' dès qu'il s'ouvre et dans l'ordre, ce que l'utilisateur y fait.
    Friend Shared Sub Dialogues(ByVal action As Action, ParamArray ByVal etapes() As Object)
        ' The steps alternate a form type name and the delegate to play on it, for example
        ' "AjoutMat", handler, "MessageBoxForm", Ok. They are consumed strictly in this order.
        Dim attente As New Queue(Of Object)(etapes)
        Dim erreur As Exception = Nothing
        Dim tours = 0
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' Each tick is 200 ms, so 50 ticks make the 10 s after which every
                               ' modal form is cancelled, letting action() return.
                               tours += 1
                               ' Un dialogue de trop ou une erreur : tout dialogue est fermé au bout de 10 s.
                               If tours > 50 Then
                                   For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                       d.DialogResult = DialogResult.Cancel
                                   Next
                               End If
                               If attente.Count = 0 Then Return
                               ' Only the visible form named at the head of the queue is looked
                               ' for; any other form that opens is left alone.
                               Dim fo = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType().Name = CStr(attente.Peek()) AndAlso x.Visible)
                               If fo Is Nothing Then Return
                               ' The name is dequeued before its delegate, which keeps the queue
                               ' aligned in name and step pairs.
                               attente.Dequeue()
                               ' Joué hors du Tick (Mono ne relance pas un Timer pendant son Tick).
                               Dim etape = CType(attente.Dequeue(), [Delegate])
                               ' The step runs once the tick has returned. A step that opens a
                               ' modal form keeps the timer ticking inside that form's loop, which
                               ' is how nested dialogs reach their own steps.
                               fo.BeginInvoke(New MethodInvoker(Sub()
                                                                    Try
                                                                        etape.DynamicInvoke(fo)
                                                                    Catch ex As Reflection.TargetInvocationException
                                                                        ' A failed assertion comes wrapped by DynamicInvoke,
                                                                        ' and only the first inner exception is kept.
                                                                        If erreur Is Nothing Then erreur = ex.InnerException
                                                                    End Try
                                                                End Sub))
                           End Sub
        t.Start()
        action()
        t.Stop()
        ' The kept failure is thrown only after action() has returned, so the dialogs are already
        ' closed when the test fails.
        If erreur IsNot Nothing Then Throw New Exception(erreur.Message, erreur)
        ' Every expected dialog must have appeared; a leftover name means its step was never
        ' played.
        Assert.Empty(attente)
    End Sub

    ''' <summary>
    ''' Setting DialogResult closes a modal form with that result, which answers a Yes/No box or an
    ''' OK box.
    ''' </summary>
    Private Shared ReadOnly Oui As Action(Of Form) = Sub(m) m.DialogResult = DialogResult.Yes
    Private Shared ReadOnly Ok As Action(Of Form) = Sub(m) m.DialogResult = DialogResult.OK

    Private Function Noms(ByVal liste As ListBox) As String()
        ' The list items are cast to String, so any other item type would fail here.
        Return liste.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub Ajout_depuis_l_ecran_plancher_enregistre_et_relu()
        Demarrer()
        Dim plancher = F.DepAcceuilPlancher
        plancher.Show()
        Dim b = F.DepBibli_Plancher
        ' In this nested flow, the library opens from the floor screen, adding a material opens
        ' AjoutMat from inside it, and saving shows a confirmation box that is answered OK.
        Dialogues(Sub() Clic(plancher.PictureBox9),
                  "DepBibli_Plancher", Sub(x)
                                           ' Premier lancement : la liste par défaut, détails du matériau choisi.
                                           b.BT_Dalle.PerformClick()
                                           Assert.Equal(Lire("Bibli_Dalle_Plancher_ini").Select(Function(m) m.Nom), Noms(b.LB_ListMatériau))
                                           b.LB_ListMatériau.SelectedIndex = 1
                                           Assert.Equal({"Dallage sur terre-plein", "1,75", "12"}, {b.LBL_nom.Text, b.LBL_lambda.Text, b.LBL_Epbase.Text})
                                           ' This click returns only once AjoutMat and its message
                                           ' box are closed, so the assertions after it see the
                                           ' new material selected.
                                           b.BT_NOUVEAU_MAT.PerformClick()
                                           Assert.Equal("Dalle test", b.LB_ListMatériau.SelectedItem)
                                           Assert.Equal("12,5", b.LBL_Epbase.Text)
                                           ' Closing the library writes its lists, which the file
                                           ' reads below check.
                                           Clic(b.PictureBox4)
                                       End Sub,
                  "AjoutMat", Sub(x)
                                  Dim a = CType(x, Global.PrireNo.AjoutMat)
                                  Assert.Equal("dalle", a.CB_typemat.Text)
                                  a.TXT_nom.Text = "Dalle test"
                                  a.TXT_lambda.Text = "1,6"
                                  a.TXT_EpBase.Text = "12,5"
                                  a.BT_SAVE_MAT.PerformClick()
                              End Sub,
                  "MessageBoxForm", Ok)
        Dim ecrit = Lire("Bibli_Dalle_Plancher")
        ' The values were entered as 1,6 and 12,5 with decimal commas and are stored as doubles,
        ' shown here in invariant culture. The new material sits at index 1.
        Assert.Equal({"Dalle test", "dalle", "1.6", "12.5"}, {ecrit(1).Nom, ecrit(1).TypeMat, ecrit(1).lambda.ToString(Globalization.CultureInfo.InvariantCulture), ecrit(1).Epbase.ToString(Globalization.CultureInfo.InvariantCulture)})
        ' The chape list was not touched, yet it is also written, with as many materials as its
        ' default.
        Assert.Equal(Lire("Bibli_Chape_ini").Count, Lire("Bibli_Chape").Count)
        ' The floor screen's own list holds the new material once the library closes.
        Assert.Equal("Dalle test", plancher.Liste_Dalle_Interm(1).Nom)
    End Sub

    <Fact>
    Public Sub Modification_depuis_l_ecran_plafond()
        Demarrer()
        Dim plafond = F.DepAcceuilPlafond
        plafond.Show()
        Dim b = F.DepBibli_Plafond
        Dialogues(Sub() Clic(plafond.PictureBox9),
                  "DepBibli_Plafond", Sub(x)
                                          b.BT_Iso.PerformClick()
                                          b.LB_ListMatériau.SelectedIndex = 2
                                          ' This opens ModifMat filled from index 2. Once it
                                          ' closes, the same item stays selected and shows the new
                                          ' λ and base thickness.
                                          b.BT_MAJ_MAT.PerformClick()
                                          Assert.Equal({"Laine de roche en panneau", "0,034", "12,5"}, {b.LB_ListMatériau.SelectedItem, b.LBL_lambda.Text, b.LBL_Epbase.Text})
                                          Clic(b.PictureBox4)
                                      End Sub,
                  "ModifMat", Sub(x)
                                  Dim m = CType(x, Global.PrireNo.ModifMat)
                                  Assert.Equal({"isolant", "Laine de roche en panneau", "0,038", "20"}, {m.CB_typemat.Text, m.TXT_nom.Text, m.TXT_lambda.Text, m.TXT_EpBase.Text})
                                  m.TXT_lambda.Text = "0,034"
                                  ' Épaisseur validée : point changé en virgule, vignette large de 12 px.
                                  m.TXT_EpBase.Text = "12.5"
                                  Evenement(m.TXT_EpBase, "OnValidated")
                                  Assert.Equal({"12,5", "12"}, {m.TXT_EpBase.Text, CStr(m.PB_mat.Width)})
                                  m.BT_MODIF_MAT.PerformClick()
                              End Sub)
        ' The change reaches both the written file and the ceiling screen's list at the same
        ' index.
        Assert.Equal(0.034, Lire("Bibli_Iso_Plafond")(2).lambda)
        Assert.Equal(12.5, plafond.Liste_Iso_Interm(2).Epbase)
    End Sub

    <Fact>
    Public Sub Mur_ordre_reinitialisation_et_suppression()
        Demarrer()
        Dim b = F.DepBibli_mur
        b.Show()
        b.BT_StrucPort.PerformClick()
        Dim ini = Lire("Bibli_StrucPort_ini").Select(Function(m) m.Nom).ToArray()
        Assert.Equal(ini, Noms(b.LB_ListMatériau))
        b.LB_ListMatériau.SelectedIndex = 0
        Assert.Equal({ini(0), "parpaing", "0,95"}, {b.LBL_nom.Text, b.LBL_typemat.Text, b.LBL_lambda.Text})
        ' The up button is hidden while the first item is selected.
        Assert.False(b.BT_UP.Visible)
        b.BT_DOWN.PerformClick()
        ' Down swaps the selected material with the next one, and only those two move.
        Assert.Equal({ini(1), ini(0), ini(2)}, Noms(b.LB_ListMatériau).Take(3))
        b.BT_UP.PerformClick()
        Assert.Equal(ini, Noms(b.LB_ListMatériau))
        ' The list is moved down again so that the reset below has an order to undo.
        b.BT_DOWN.PerformClick()
        ' Réinitialiser : la liste par défaut revient, sans sélection ni bouton de suppression ou de modification.
        Dialogues(Sub() b.BT_Réinitialiser.PerformClick(), "MessageBoxForm", Oui)
        Assert.Equal(ini, Noms(b.LB_ListMatériau))
        ' After the reset nothing is selected, so the delete and modify buttons are hidden.
        Assert.False(b.BT_SUPPRM_MAT.Visible OrElse b.BT_MAJ_MAT.Visible)
        b.LB_ListMatériau.SelectedIndex = 0
        Dialogues(Sub() b.BT_SUPPRM_MAT.PerformClick(), "MessageBoxForm", Oui)
        ' Once confirmed with Yes, the first material is removed and the others keep their order.
        Assert.Equal(ini.Skip(1), Noms(b.LB_ListMatériau))
        ' Closing writes the list, so the file and the wall screen then start with the former
        ' second material.
        Clic(b.PictureBox4)
        Assert.Equal(ini.Skip(1), Lire("Bibli_StrucPort").Select(Function(m) m.Nom))
        Assert.Equal(ini(1), F.DepAcceuilMur.Liste_StrucPort_Interm(0).Nom)
    End Sub

    <Fact>
    Public Sub Ajout_refuse_un_lambda_non_numerique()
        Demarrer()
        Dim b = F.DepBibli_Plafond
        b.Show()
        b.BT_Revet.PerformClick()
        Dim avant = Noms(b.LB_ListMatériau)
        Dim texte As String = Nothing
        Dialogues(Sub() b.BT_NOUVEAU_MAT.PerformClick(),
                  "AjoutMat", Sub(x)
                                  Dim a = CType(x, Global.PrireNo.AjoutMat)
                                  a.TXT_nom.Text = "Tuile test"
                                  a.TXT_lambda.Text = "un"
                                  a.BT_SAVE_MAT.PerformClick()
                                  ' With a λ of "un" the save is refused: the message box is
                                  ' answered, and AjoutMat stays open until its exit button.
                                  Assert.True(a.Visible)
                                  a.BT_exit.PerformClick()
                              End Sub,
                  "MessageBoxForm", Sub(m)
                                        ' The box text is read before the box is closed with OK.
                                        texte = Champ(m, "msgbox_text")
                                        m.DialogResult = DialogResult.OK
                                    End Sub)
        Assert.Equal("Les valeurs ne sont pas correctement renseignées", texte)
        ' Nothing was added to the covering list.
        Assert.Equal(avant, Noms(b.LB_ListMatériau))
    End Sub
End Class
