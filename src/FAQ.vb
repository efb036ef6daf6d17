''' <summary>
''' Pages through FAQ images two at a time in two picture boxes. A shared counter n, kept between 0
''' and 6, picks the pair: position n shows image n+1 on the left and image n+2 on the right, so
''' neighbouring positions share one image. Button1 steps forward, Button2 steps back, and each
''' redraws the pair from the updated counter.
''' </summary>
Public Class FAQ
    ''' <summary>
    ''' Starts at 0 by default; whole steps of 1 keep the Single values exact, so the equality tests
    ''' below match.
    ''' </summary>
    Dim n As Single
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' At the last position, 6, the counter stays put and the click just shows images 7 and 8
        ' again.
        If n <> 6 Then
            n = n + 1
        End If

        If n = 0 Then
            PictureBox1.Image = My.Resources.FAQ_01
            PictureBox2.Image = My.Resources.FAQ_02
        End If

        If n = 1 Then
            PictureBox1.Image = My.Resources.FAQ_02
            PictureBox2.Image = My.Resources.FAQ_03
        End If

        If n = 2 Then
            PictureBox1.Image = My.Resources.FAQ_03
            PictureBox2.Image = My.Resources.FAQ_04
        End If

        If n = 3 Then
            PictureBox1.Image = My.Resources.FAQ_04
            PictureBox2.Image = My.Resources.FAQ_05
        End If

        If n = 4 Then
            PictureBox1.Image = My.Resources.FAQ_05
            PictureBox2.Image = My.Resources.FAQ_06
        End If
        If n = 5 Then
            ' Visual Basic names are case-insensitive, so FaQ_06 refers to the same resource as
            ' FAQ_06.
            PictureBox1.Image = My.Resources.FaQ_06
            PictureBox2.Image = My.Resources.FAQ_07
        End If

        If n = 6 Then
            PictureBox1.Image = My.Resources.FaQ_07
            PictureBox2.Image = My.Resources.FAQ_08
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' At position 0 nothing changes, so stepping back stops at images 1 and 2.
        If n <> 0 Then
            n = n - 1

            If n = 0 Then
                PictureBox1.Image = My.Resources.FAQ_01
                PictureBox2.Image = My.Resources.FAQ_02
            End If

            If n = 1 Then
                PictureBox1.Image = My.Resources.FAQ_02
                PictureBox2.Image = My.Resources.FAQ_03
            End If

            If n = 2 Then
                PictureBox1.Image = My.Resources.FAQ_03
                PictureBox2.Image = My.Resources.FAQ_04
            End If

            If n = 3 Then
                PictureBox1.Image = My.Resources.FAQ_04
                PictureBox2.Image = My.Resources.FAQ_05
            End If

            If n = 4 Then
                PictureBox1.Image = My.Resources.FAQ_05
                PictureBox2.Image = My.Resources.FAQ_06
            End If
            If n = 5 Then
                PictureBox1.Image = My.Resources.FaQ_06
                PictureBox2.Image = My.Resources.FAQ_07
            End If

            If n = 6 Then
                PictureBox1.Image = My.Resources.FaQ_07
                PictureBox2.Image = My.Resources.FAQ_08
            End If
        End If
    End Sub
End Class
