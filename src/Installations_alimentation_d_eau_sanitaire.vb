' Sizes a sanitary water supply pipe from appliance counts, then picks a commercial pipe size for
' the chosen material. The calculate click reads counts from combo boxes and per-appliance values
' from text boxes, and builds weighted sums. It applies a simultaneity factor derived from the
' appliance count, then uses either an individual diameter formula or a collective one driven by
' the slider speed. The chosen method is stored in affichage, which the calculation-sheet button
' reads and reset clears. Printing first captures the form into memoryImage, which the print-page
' handler then draws.
Partial Public Class Installations_alimentation_d_eau_sanitaire
    ' Method of the last calculation: 1 = individual, 2 = collective.
    Dim affichage As Integer
    ''' <summary>
    ''' Snapshot of the form shared by CaptureScreen and the print-page handler; each capture
    ''' disposes the previous bitmap before replacing it.
    ''' </summary>
    Dim memoryImage As Bitmap
    ''' <summary>
    ''' Runs the whole calculation and writes every result box; it leaves early when no material is
    ''' selected, when fewer than 2 counted appliances exist, or when an "Autre appareil" value is
    ''' missing.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' Counts per appliance category, one per count combo box; v17 holds the "Autre appareil"
        ' count.
        Dim EV As Double
        Dim LT As Double
        Dim LL As Double
        Dim v4 As Double
        Dim v5 As Double
        Dim v6 As Double
        Dim v7 As Double
        Dim v8 As Double
        Dim v9 As Double
        Dim v10 As Double
        Dim v11 As Double
        Dim v12 As Double
        Dim v13 As Double
        Dim v14 As Double
        Dim v15 As Double
        Dim v16 As Double
        Dim v17 As Double

        Dim Sumv4 As Double
        Dim Sumv8 As Double

        ' Receives the answer of the method prompt; it keeps its default 0 when the prompt is not
        ' shown.
        Dim dm As Integer

        ' The placeholder text is exactly what reset writes back, so this test catches both a
        ' fresh reset and a missing choice.
        If ComboBox17.Text = "Séléctionner un matériau pour l'alimentation" Then
            MsgBox("Veuillez sélectionner un matériau pour l'alimentation puis cliquez sur 'CALCULER' ")
        Else


            ' Assigning combo text to a Double converts implicitly, so an empty or non-numeric
            ' entry raises a conversion error here; reset writes "0" to keep every count
            ' convertible.
            EV = ComboBox1.Text
            LT = ComboBox2.Text
            LL = ComboBox3.Text
            v4 = ComboBox4.Text
            v5 = ComboBox5.Text
            v6 = ComboBox6.Text
            v7 = ComboBox7.Text
            v8 = ComboBox8.Text
            v9 = ComboBox9.Text
            v10 = ComboBox10.Text
            v11 = ComboBox11.Text
            v12 = ComboBox12.Text
            v13 = ComboBox13.Text
            v14 = ComboBox14.Text
            v15 = ComboBox15.Text
            v16 = ComboBox16.Text
            ' The "Autre appareil" count comes from ComboBox18, since ComboBox17 holds the
            ' material.
            v17 = ComboBox18.Text


            'S I M U L T A N E I T ' 4 que les vidoirs ne peuvent se faire qu'à partir de 5 apareils
            Sumv4 = EV + LT + LL + v4 + v5 + v6 + v7 + v8 + v9 + v10 + v11 + v12 + v13 + v14 + v17

            ' Sumv8 counts every category, while Sumv4 leaves out v15 and v16, whose flows enter
            ' later through the Lu_F and Lu_CH tiers. Example: 3 basins plus 2 of v15 gives Sumv4
            ' = 3 and Sumv8 = 5.
            Sumv8 = EV + LT + LL + v4 + v5 + v6 + v7 + v8 + v9 + v10 + v11 + v12 + v13 + v14 + v15 + v16 + v17

            ' This guard keeps Sumv4 - 1 at 1 or more, so the square root in the simultaneity
            ' factor never divides by zero.
            If Sumv4 < 2 Then
                MsgBox("Les hypothèses de simultanéité ne sont valables qu'à partir de 2 appareils.")

            Else
                TextBox35.Text = Sumv4
                TextBox44.Text = Sumv8


                Dim tx As String = TextBox41.Text
                ' Dots become commas, so a value typed with a dot converts as a decimal under a
                ' culture whose decimal separator is a comma; tx and tx2 are used only in the
                ' "Autre appareil" terms.
                tx = Replace(tx, ".", ",")

                Dim tx2 As String = TextBox42.Text
                tx2 = Replace(tx2, ".", ",")

                ' These two checks show a message and leave the method before the calculation.
                If ComboBox18.Text > 0 And TextBox41.Text = "" Then
                    MsgBox("Veuillez indiquer un débit minimal (en l/s) pour la catégorie 'Autre appareil'")
                    Exit Sub
                End If
                If ComboBox18.Text > 0 And TextBox42.Text = "" Then
                    MsgBox("Veuillez indiquer le coefficient de l'appareil pour la catégorie 'Autre appareil'")
                    Exit Sub
                End If

                'calcul du débit en l/s
                Dim Qs, D4, V4_EAU_F, V4_EAU_CH, V8_EAU_F As Double

                ' Each count is multiplied by its category value from the matching text box, and
                ' the text converts to a number implicitly. V4_EAU_CH adds the v16 and v15 terms
                ' on top of the same sum.
                V4_EAU_F = EV * TextBox1.Text + LT * TextBox3.Text + LL * TextBox5.Text + v4 * TextBox6.Text + v5 * TextBox7.Text + v6 * TextBox8.Text + v7 * TextBox9.Text + v8 * TextBox10.Text + v9 * TextBox11.Text + v10 * TextBox12.Text + v11 * TextBox13.Text + v12 * TextBox14.Text + v13 * TextBox15.Text + v14 * TextBox16.Text
                V4_EAU_CH = EV * TextBox1.Text + LT * TextBox3.Text + LL * TextBox5.Text + v4 * TextBox6.Text + v5 * TextBox7.Text + v6 * TextBox8.Text + v7 * TextBox9.Text + v8 * TextBox10.Text + v9 * TextBox11.Text + v10 * TextBox12.Text + v11 * TextBox13.Text + v12 * TextBox14.Text + v13 * TextBox15.Text + v14 * TextBox16.Text + v16 * TextBox2.Text + v15 * TextBox4.Text

                ' With "Autre appareil" counted, both sums are rebuilt with the extra v17 × tx
                ' term, replacing the values just computed.
                If ComboBox18.Text > 0 Then

                    V4_EAU_F = EV * TextBox1.Text + LT * TextBox3.Text + LL * TextBox5.Text + v4 * TextBox6.Text + v5 * TextBox7.Text + v6 * TextBox8.Text + v7 * TextBox9.Text + v8 * TextBox10.Text + v9 * TextBox11.Text + v10 * TextBox12.Text + v11 * TextBox13.Text + v12 * TextBox14.Text + v13 * TextBox15.Text + v14 * TextBox16.Text + v17 * tx
                End If

                If ComboBox18.Text > 0 Then
                    V4_EAU_CH = EV * TextBox1.Text + LT * TextBox3.Text + LL * TextBox5.Text + v4 * TextBox6.Text + v5 * TextBox7.Text + v6 * TextBox8.Text + v7 * TextBox9.Text + v8 * TextBox10.Text + v9 * TextBox11.Text + v10 * TextBox12.Text + v11 * TextBox13.Text + v12 * TextBox14.Text + v13 * TextBox15.Text + v14 * TextBox16.Text + v16 * TextBox2.Text + v15 * TextBox4.Text + v17 * tx

                End If


                ' Simultaneity factor: 0.8 / √(Sumv4 − 1). Example: Sumv4 = 5 gives 0.8 / 2 = 0.4,
                ' and Sumv4 = 2 gives 0.8.
                Qs = 0.8 / (Sumv4 - 1) ^ 0.5

                ' Example: V4_EAU_F = 1.2 with Sumv4 = 5 gives Qs_F = 1.2 × 0.4 = 0.48.
                Dim Qs_F As Double = V4_EAU_F * Qs
                Dim Lu_F As Double
                ' The v16 count picks a multiple of the TextBox2 value: 0 gives nothing, 1–3 gives
                ' 1×, 4–12 gives 2×, 13–24 gives 3×, 25–50 gives 4× and above 50 gives 5×.
                ' Example: 10 with 0.33 gives 0.66.
                If ComboBox16.Text < 1 Then
                    Lu_F = 0

                ElseIf ComboBox16.Text < 4 Then
                    Lu_F = TextBox2.Text
                ElseIf ComboBox16.Text < 13 Then
                    Lu_F = 2 * TextBox2.Text
                ElseIf ComboBox16.Text < 25 Then
                    Lu_F = 3 * TextBox2.Text
                ElseIf ComboBox16.Text <= 50 Then
                    Lu_F = 4 * TextBox2.Text
                Else : Lu_F = 5 * TextBox2.Text

                End If

                Dim Lu_CH As Double
                ' Same tiering as above, driven by the v15 count and the TextBox4 value.
                If ComboBox15.Text < 1 Then
                    Lu_CH = 0

                ElseIf ComboBox15.Text < 4 Then
                    Lu_CH = TextBox4.Text
                ElseIf ComboBox15.Text < 13 Then
                    Lu_CH = 2 * TextBox4.Text
                ElseIf ComboBox15.Text < 25 Then
                    Lu_CH = 3 * TextBox4.Text
                ElseIf ComboBox15.Text <= 50 Then
                    Lu_CH = 4 * TextBox4.Text
                Else : Lu_CH = 5 * TextBox4.Text

                End If

                ' The total is built from the factored Qs_F plus the two tier terms; V4_EAU_CH is
                ' only displayed.
                Dim QT As Double = Qs_F + Lu_F + Lu_CH 'débit totacum du réseau

                ' With QT in l/s, × 0.001 gives m³/s, and dividing by speed × π under the root
                ' gives metres. Example: QT = 1 at 2 m/s gives √(0.004 / 6.2832) ≈ 0.02523 m,
                ' shown as 25.23 mm.
                D4 = ((4 * QT * 0.001) / (TextBox34.Text * Math.PI)) ^ 0.5 'diamètre théorique

                ' A second weighted sum over the same counts, using the value column TextBox17 to
                ' TextBox32; it drives the individual formula and the method choice.
                V8_EAU_F = EV * TextBox17.Text + LT * TextBox20.Text + LL * TextBox21.Text + v4 * TextBox22.Text + v5 * TextBox23.Text + v6 * TextBox24.Text + v7 * TextBox25.Text + v8 * TextBox26.Text + v9 * TextBox27.Text + v10 * TextBox28.Text + v11 * TextBox29.Text + v12 * TextBox30.Text + v13 * TextBox31.Text + v14 * TextBox32.Text

                If ComboBox18.Text > 0 Then
                    V8_EAU_F = EV * TextBox17.Text + LT * TextBox20.Text + LL * TextBox21.Text + v4 * TextBox22.Text + v5 * TextBox23.Text + v6 * TextBox24.Text + v7 * TextBox25.Text + v8 * TextBox26.Text + v9 * TextBox27.Text + v10 * TextBox28.Text + v11 * TextBox29.Text + v12 * TextBox30.Text + v13 * TextBox31.Text + v14 * TextBox32.Text + v17 * tx2
                End If

                ' Individual diameter, 8.79 × V8_EAU_F^0.31. Example: V8_EAU_F = 10 gives 8.79 ×
                ' 2.0417 ≈ 17.95.
                Dim Lfu As Double = 8.79 * V8_EAU_F ^ 0.31

                ' Up to 5 appliances uses the individual result, more uses the collective one. A
                ' sum above 15 at 5 or fewer still forces collective, because the check at 161
                ' runs last and overwrites.
                If Sumv8 <= 5 Then
                    TextBox36.Text = Format(Lfu, "#.##")
                    affichage = 1

                End If

                If Sumv8 > 5 Then

                    TextBox36.Text = Format(D4 * 1000, "#.##")
                    affichage = 2

                End If

                If V8_EAU_F > 15 And Sumv8 <= 5 Then
                    TextBox36.Text = Format(D4 * 1000, "#.##")
                    affichage = 2
                End If

                ' TextBox40 follows Sumv4 instead of Sumv8: V8_EAU_F at 5 or fewer, Qs otherwise
                ' or when V8_EAU_F exceeds 15. In each pair the formatted write comes last and
                ' wins.
                If Sumv4 <= 5 Then
                    TextBox40.Text = V8_EAU_F

                End If

                If Sumv4 <= 5 Then
                    TextBox40.Text = Format(V8_EAU_F, "0.##")
                End If


                If Sumv4 > 5 Then
                    TextBox40.Text = Qs

                End If

                If Sumv4 > 5 Then
                    TextBox40.Text = Format(Qs, "0.##")
                End If

                If V8_EAU_F > 15 And Sumv4 <= 5 Then
                    TextBox40.Text = Qs
                End If

                If V8_EAU_F > 15 And Sumv4 <= 5 Then
                    TextBox40.Text = Format(Qs, "0.##")
                End If

                ' Without this prompt dm stays 0, which matches neither DialogResult.Yes nor
                ' DialogResult.No. The Select Case then leaves the results and the affichage
                ' chosen above. A coefficient of exactly 15 with more than 5
                ' appliances gets no prompt and keeps the collective result.
                If Sumv8 > 5 And V8_EAU_F < 15 Then
                    dm = MessageBox.Show("Votre coéfficient est inferieur à 15 tandis que votre somme d'appareils est superieur à 5. Souhaitez-vous continuer le calcul en méthode collective [Oui] ou en individuelle [Non] ?",
                    "Choix de la méthode", MessageBoxButtons.YesNo,
                    MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                End If

                ' Yes forces the collective outputs and No the individual ones, overriding both
                ' the TextBox40 and TextBox36 choices made above.
                Select Case dm
                    Case DialogResult.Yes
                        TextBox40.Text = Qs
                        TextBox40.Text = Format(Qs, "0.##")
                        TextBox36.Text = Format(D4 * 1000, "#.##")

                        affichage = 2
                    Case DialogResult.No


                        TextBox40.Text = V8_EAU_F
                        TextBox40.Text = Format(V8_EAU_F, "0.##")
                        TextBox36.Text = Format(Lfu, "#.##")

                        affichage = 1

                End Select


                ' "#.##" drops the leading zero, so every value below 1 is rewritten with "0.##"
                ' to keep it. Example: 0.48 shows as "0.48" and not ".48".
                TextBox18.Text = Format(Lu_F, "#.##")
                If Lu_F < 1 Then
                    TextBox18.Text = Format(Lu_F, "0.##")
                End If
                TextBox19.Text = Format(Lu_CH, "#.##")

                If Lu_CH < 1 Then
                    TextBox19.Text = Format(Lu_CH, "0.##")
                End If
                TextBox38.Text = Format(V4_EAU_F, "#.##")


                If V4_EAU_F < 1 Then
                    TextBox38.Text = Format(V4_EAU_F, "0.##")
                End If

                TextBox43.Text = Format(V4_EAU_CH, "#.##")

                If V4_EAU_CH < 1 Then
                    TextBox43.Text = Format(V4_EAU_CH, "0.##")
                End If

                TextBox45.Text = Format(QT, "#.##")

                If QT < 1 Then
                    TextBox45.Text = Format(QT, "0.##")
                End If

                TextBox39.Text = Format(Qs_F, "#.##")

                If Qs_F < 1 Then
                    TextBox39.Text = Format(Qs_F, "0.##")
                End If


                'choix matériau et ajustements diamètres
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) < 9.5 Then
                    TextBox37.Text = "DN 8 (1/4') - 13.5×2 mm"
                End If
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 9.5 And _
                    (TextBox36.Text) < 13.2 Then
                    TextBox37.Text = "Tube acier galva DN 10 (3/8') - 17.2×2 mm"
                End If
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 13.2 And _
                    (TextBox36.Text) < 16.7 Then
                    TextBox37.Text = "Tube acier galva DN 15 (1/2') - 21.3×2.3 mm"
                End If
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 16.7 And _
                   (TextBox36.Text) < 22.3 Then
                    TextBox37.Text = "Tube acier galva DN 20 (3/4') - 26.9×2.3 mm"
                End If
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 22.3 And _
                    (TextBox36.Text) < 27.9 Then
                    TextBox37.Text = "Tube acier galva DN 25 (1') - 33.7×2.9 mm"
                End If
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 27.9 And _
                    (TextBox36.Text) < 36.6 Then
                    TextBox37.Text = "Tube acier galva DN 32 (1 1/4') - 42.4×2.9 mm"
                End If
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 36.6 And _
                    (TextBox36.Text) < 42.5 Then
                    TextBox37.Text = "Tube acier galva DN 40 (1 1/2') - 48.3×2.9 mm"
                End If
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 42.5 And _
                    (TextBox36.Text) < 53.9 Then
                    TextBox37.Text = "Tube acier galva DN 50 (2') - 60.3×3.2 mm"
                End If
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 53.9 And _
                    (TextBox36.Text) < 63.6 Then
                    TextBox37.Text = "Tube acier galva DN 60 (2 1/4') - 70.0×3.2 mm"
                End If

                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 63.6 And _
                    (TextBox36.Text) < 69.7 Then
                    TextBox37.Text = "Tube acier galva DN 65 (2 1/2') - 76.1×3.2 mm"
                End If

                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 69.7 And _
                    (TextBox36.Text) < 82.5 Then
                    TextBox37.Text = "Tube acier galva DN 80 (3') - 88.9×3.2 mm"
                End If


                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 82.5 And _
                    (TextBox36.Text) < 94.4 Then
                    TextBox37.Text = "Tube acier galva DN 90 (3 1/2') - 101.6×3.6 mm"
                End If

                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 94.4 And _
                    (TextBox36.Text) < 107.1 Then
                    TextBox37.Text = "Tube acier galva DN 100 (4') - 114.3×3.6 mm"
                End If

                ' From 107.1 mm upward, no galvanized size is offered.
                If ComboBox17.Text = "Tube acier galvanisé" And (TextBox36.Text) >= 107.1 Then
                    TextBox37.Text = "Matériau non disponible pour ce Ø en acier galva"
                End If


                ' Example: 25.23 mm reaches the last PER test, since PER sizes stop below 20 mm.
                If ComboBox17.Text = "Tube PER" And (TextBox36.Text) < 9.8 Then
                    TextBox37.Text = "DN 12 - 12×1.1 mm"
                End If
                If ComboBox17.Text = "Tube PER" And (TextBox36.Text) >= 9.8 And _
                    (TextBox36.Text) < 13 Then
                    TextBox37.Text = "Tube PER DN 16 - 16×1.5 mm"
                End If
                If ComboBox17.Text = "Tube PER" And (TextBox36.Text) >= 13 And _
                    (TextBox36.Text) < 16 Then
                    TextBox37.Text = "Tube PER DN 20 - 20×2 mm"
                End If
                If ComboBox17.Text = "Tube PER" And (TextBox36.Text) >= 16 And _
                    (TextBox36.Text) < 20 Then
                    TextBox37.Text = "Tube PER DN 25 - 25×2 mm"
                End If

                If ComboBox17.Text = "Tube PER" And (TextBox36.Text) >= 20 Then
                    TextBox37.Text = "Matériau non disponible pour ce Ø en PER"
                End If
                'cuivre
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) < 8 Then
                    TextBox37.Text = "Tube cuivre Ø 10, ép 1 mm (10×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 8 And _
                    (TextBox36.Text) < 10 Then
                    TextBox37.Text = "Tube cuivre Ø 12, ép 1 mm (12×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 10 And _
                    (TextBox36.Text) < 12 Then
                    TextBox37.Text = "Tube cuivre Ø 14, ép 1 mm (14×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 12 And _
                   (TextBox36.Text) < 14 Then
                    TextBox37.Text = "Tube cuivre Ø 16, ép 1 mm (16×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 14 And _
                    (TextBox36.Text) < 16 Then
                    TextBox37.Text = "Tube cuivre Ø 18, ép 1 mm (18×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 16 And _
                    (TextBox36.Text) < 18 Then
                    TextBox37.Text = "Tube cuivre Ø 20, ép 1 mm (20×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 18 And _
                    (TextBox36.Text) < 20 Then
                    TextBox37.Text = "Tube cuivre Ø 22, ép 1 mm (22×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 20 And _
                   (TextBox36.Text) < 23 Then
                    TextBox37.Text = "Tube cuivre Ø 25, ép 1 mm (25×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 23 And _
                    (TextBox36.Text) < 26 Then
                    TextBox37.Text = "Tube cuivre Ø 28, ép 1 mm (28×1 mm)"
                End If

                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 26 And _
                    (TextBox36.Text) < 30 Then
                    TextBox37.Text = "Tube cuivre Ø 32, ép 1 mm (32×1 mm)"
                End If

                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 30 And _
                  (TextBox36.Text) < 33 Then
                    TextBox37.Text = "Tube cuivre Ø 35, ép 1 mm (35×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 33 And _
                    (TextBox36.Text) < 34 Then
                    TextBox37.Text = "Tube cuivre Ø 36, ép 1 mm (36×1 mm)"
                End If

                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 34 And _
                    (TextBox36.Text) < 38 Then
                    TextBox37.Text = "Tube cuivre Ø 40, ép 1 mm (40×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 38 And _
                   (TextBox36.Text) < 40 Then
                    TextBox37.Text = "Tube cuivre Ø 42, ép 1 mm (42×1 mm)"
                End If

                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 40 And _
                    (TextBox36.Text) < 50 Then
                    TextBox37.Text = "Tube cuivre Ø 52, ép 1 mm (52×1 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 50 And _
                  (TextBox36.Text) < 52 Then
                    TextBox37.Text = "Tube cuivre Ø 54, ép 1 mm (54×1 mm)"
                End If

                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 52 And _
                    (TextBox36.Text) < 59.8 Then
                    TextBox37.Text = "Tube cuivre Ø 63, ép 1.6 mm (63×1.6 mm)"
                End If
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 59.8 And _
                    (TextBox36.Text) < 66.8 Then
                    TextBox37.Text = "Tube cuivre Ø 70, ép 1.6 mm (70×1.6 mm)"
                End If


                ' From 66.8 mm upward, no copper size is offered.
                If ComboBox17.Text = "Tube cuivre" And (TextBox36.Text) >= 66.8 Then
                    TextBox37.Text = "Matériau non disponible pour ce Ø cuivre"
                End If

                If Sumv4 < 2 Then
                    TextBox35.Text = ""
                End If
                If Sumv4 < 2 Then
                    TextBox36.Text = ""
                End If
                If Sumv4 < 2 Then
                    TextBox37.Text = ""
                End If
                If Sumv4 < 2 Then
                    TextBox38.Text = ""
                End If
                If Sumv4 < 2 Then
                    TextBox39.Text = ""
                End If
                If Sumv4 < 2 Then
                    TextBox35.Text = ""
                End If
                If Sumv8 < 2 Then
                    TextBox36.Text = ""
                End If
                If Sumv8 < 2 Then
                    TextBox37.Text = ""
                End If
                If Sumv8 < 2 Then
                    TextBox38.Text = ""
                End If
                If Sumv8 < 2 Then
                    TextBox39.Text = ""
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' The three material strings must match the literals tested in the calculation character for
    ''' character, or no pipe is chosen; each count combo gets 0 to 100.
    ''' </summary>
    Private Sub Installations_alimentation_d_eau_sanitaire_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox17.Items.Add("Tube acier galvanisé")
        ComboBox17.Items.Add("Tube PER")
        ComboBox17.Items.Add("Tube cuivre")
        For Each cb As ComboBox In {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox9, ComboBox10, ComboBox11, ComboBox12, ComboBox13, ComboBox14, ComboBox15, ComboBox16, ComboBox18}
            For i As Integer = 0 To 100
                cb.Items.Add(i)
            Next
        Next
    End Sub
    ' Slider 1 to 16 gives 0.25 to 4 m/s; 8 is the starting 2 m/s.
    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        ' This value is the speed that divides the diameter formula, read back as text by the
        ' calculation.
        TextBox34.Text = TrackBar1.Value * 0.25
    End Sub
    ''' <summary>
    ''' Each MouseEnter and MouseLeave pair swaps in the "_clique" image while the pointer is over a
    ''' button, then restores the plain one.
    ''' </summary>
    Private Sub PictureBox5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseEnter
        PictureBox5.Image = My.Resources.Acceuil_clique
    End Sub
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        PictureBox5.Image = My.Resources.Acceuil
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' The home button just closes this form.
        Me.Close()
    End Sub
    Private Sub PictureBox6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseEnter
        PictureBox6.Image = My.Resources.Imprimer_clique
    End Sub
    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        PictureBox6.Image = My.Resources.Imprimer
    End Sub
    ''' <summary>
    ''' Copies the form's client area from the screen into memoryImage. The bitmap is sized to the
    ''' whole form, while only the client rectangle is copied from its top left. Both device
    ''' contexts are released before their Graphics objects are disposed.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc()
        Dim dc2 As IntPtr = memoryGraphics.GetHdc()
        ' SourceCopy copies the source pixels unchanged into the bitmap's device context.
        BitBlt(dc2, 0, 0, ClientRectangle.Width, ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    ''' <summary>
    ''' Declares the GDI block-transfer function that CaptureScreen uses to copy pixels between two
    ''' device contexts.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr,
       ByVal nXDest As Integer, ByVal nYDest As Integer,
       ByVal nWidth As Integer, ByVal nHeight As Integer,
       ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer,
       ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws the last capture at the page origin; it depends on CaptureScreen having filled
        ' memoryImage first.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ' The capture must come before Print, since the print-page handler reads memoryImage.
        CaptureScreen()
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintDocument1.Print()
    End Sub
    Private Sub PictureBox7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseEnter
        PictureBox7.Image = My.Resources.Remise_à_zéro_clique
    End Sub
    Private Sub PictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox7.MouseLeave
        PictureBox7.Image = My.Resources.Remise_à_zéro
    End Sub
    ' Reset clears the counts, the material, "Autre appareil" and the results. The coefficients,
    ' the bath capacity and the speed stay.
    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        For Each cb As ComboBox In {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBox9, ComboBox10, ComboBox11, ComboBox12, ComboBox13, ComboBox14, ComboBox15, ComboBox16, ComboBox18}
            ' "0" keeps the counts convertible for the next calculation.
            cb.Text = "0"
        Next
        ComboBox17.Text = "Séléctionner un matériau pour l'alimentation"
        For Each tb As TextBox In {TextBox41, TextBox42, TextBox18, TextBox19, TextBox35, TextBox36, TextBox37, TextBox38, TextBox39, TextBox40, TextBox43, TextBox44, TextBox45}
            tb.Text = ""
        Next
        ' Zero matches neither method, so the calculation-sheet button does nothing until the next
        ' calculation.
        affichage = 0
    End Sub
    Private Sub PictureBox8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        PictureBox8.Image = My.Resources.Aide_sur_la_page_clique
    End Sub
    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        PictureBox8.Image = My.Resources.Aide_sur_la_page
    End Sub
    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' Opens the default instance of the help form without closing this one.
        Méthode_de_calcul___Conduites_hydrauliques.Show()
    End Sub
    Private Sub PictureBox9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseEnter
        PictureBox9.Image = My.Resources.Bouton_FAQ_clique
    End Sub
    Private Sub PictureBox9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseLeave
        PictureBox9.Image = My.Resources.Bouton_FAQ
    End Sub
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' Opens the default instance of the FAQ form without closing this one.
        FAQ.Show()
    End Sub
    Private Sub PictureBox12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseEnter
        PictureBox12.Image = My.Resources.Feuille_de_calcul_clique
    End Sub
    Private Sub PictureBox12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseLeave
        PictureBox12.Image = My.Resources.Feuille_de_calcul
    End Sub
    ' Only the individual method has a calculation sheet.
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        ' Before any calculation, after a reset, or after a collective result, this click does
        ' nothing.
        If affichage = 1 Then
            Feuille_de_calcul___Simultanéité_individuelle.Show()
        End If
    End Sub
End Class
