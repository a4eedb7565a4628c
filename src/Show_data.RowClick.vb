' Turns a click on an offspring row into a ten-letter colour code and one picture. The clicked row
' of ListBox1 is copied into TextBox3, and the same row of ListBox2 becomes the list's tooltip.
' Substring searches on TextBox3 then pick four head letters, two chest letters and four body
' letters. The joined code goes to TextBox1, every picture control is hidden, and the control
' named by the code is shown; for some codes with ii and mm, the control with oo in place of ii is
' shown instead. The form fields cabeça_child, peito_child, corpo_child, ytb and position are
' written here and keep the last click's values.
Partial Public Class Show_data
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click. The row is found from the pointer position, not from SelectedIndex, and
    ''' the whole parse and picture refresh repeats each time, so the result depends only on the
    ''' clicked row's text.
    ''' </summary>
    Private Sub ListBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseClick
        Dim row_tooltip As String
        Dim mp As System.Drawing.Point
        Dim TheSelectedIndex As Integer
        Dim female_pos As Integer
        Dim head_pos As Integer
        Dim body_pos As Integer
        Dim male_pos As Integer
        Dim chest_pos As Integer
        ' MousePosition is in screen coordinates, but IndexFromPoint needs client coordinates.
        ' IndexFromPoint returns -1 when the point is on no item, for example below the last row.
        mp = ListBox1.PointToClient(MousePosition)
        TheSelectedIndex = ListBox1.IndexFromPoint(mp)
        If TheSelectedIndex > -1 Then
            ' ListBox2 is read at the same index as ListBox1, so it must hold an entry at every
            ' index ListBox1 has; a shorter ListBox2 makes this indexer throw.
            row_tooltip = ListBox2.Items(TheSelectedIndex).ToString
            ' The tooltip is set on the whole ListBox1 control, so it shows the last clicked row's
            ' ListBox2 text wherever the pointer rests on the list.
            ToolTip1.SetToolTip(ListBox1, row_tooltip)
            ' TextBox3 holds the text that every search below reads.
            TextBox3.Text = ListBox1.Items(TheSelectedIndex)
            ' position is computed again from the same point, so it equals TheSelectedIndex.
            position = ListBox1.IndexFromPoint(mp)
        End If
        ' Clearing TextBox3 on a miss makes every search below return 0, so TextBox1 ends empty
        ' and all pictures are hidden.
        If TheSelectedIndex = -1 Then
            TextBox3.Text = ""
        End If
        ' InStr returns the 1-based position of the word, or 0 when it is absent; only zero versus
        ' non-zero is used. female_pos marks a female and decides every Y letter below.
        female_pos = InStr(1, TextBox3.Text, female_word)
        ' The male word must follow a space. The code is written to TextBox1 only when this search
        ' or the female search finds something.
        male_pos = InStr(1, TextBox3.Text, " " & male_word)
        ' ytb keeps the position of the ytb word; Label3 shows that word only when it is present.
        ytb = InStr(1, TextBox3.Text, ytb_word)
        If ytb <> 0 Then
            Label3.Text = ytb_word
            Label3.Visible = True
        Else
            Label3.Visible = False
        End If
        ' Each head level assigns its code before testing its own search. A hit keeps that level's
        ' code, and a miss lets the next level overwrite it. A female gets Y as the second letter:
        ' female text with '>> ' and the red word gives RYoo, and a male gives RRoo.
        head_pos = InStr(1, TextBox3.Text, ">> " & red_word)
        If female_pos = 0 Then
            cabeça_child = "RRoo"
        End If
        If female_pos <> 0 Then
            cabeça_child = "RYoo"
        End If
        ' The empty Then branch ends the cascade on a hit, leaving the code just assigned.
        If head_pos <> 0 Then

        Else
            head_pos = InStr(1, TextBox3.Text, ">> " & black_word)
            If female_pos = 0 Then
                cabeça_child = "bboo"
            End If
            If female_pos <> 0 Then
                cabeça_child = "bYoo"
            End If
            If head_pos <> 0 Then

            Else
                head_pos = InStr(1, TextBox3.Text, ">> " & orange_word)
                If female_pos = 0 Then
                    cabeça_child = "RRii"
                End If
                If female_pos <> 0 Then
                    cabeça_child = "RYii"
                End If
                If head_pos <> 0 Then

                Else
                    ' These three levels look for the ytb word between '>> ' and the colour,
                    ' because '>> ' plus red_word does not match '>> ytb red'. They give the same
                    ' head codes as the plain colours.
                    head_pos = InStr(1, TextBox3.Text, ">> " & ytb_word & " " & red_word)
                    If female_pos = 0 Then
                        cabeça_child = "RRoo"
                    End If
                    If female_pos <> 0 Then
                        cabeça_child = "RYoo"
                    End If
                    If head_pos <> 0 Then

                    Else
                        head_pos = InStr(1, TextBox3.Text, ">> " & ytb_word & " " & black_word)
                        If female_pos = 0 Then
                            cabeça_child = "bboo"
                        End If
                        If female_pos <> 0 Then
                            cabeça_child = "bYoo"
                        End If
                        If head_pos <> 0 Then

                        Else
                            head_pos = InStr(1, TextBox3.Text, ">> " & ytb_word & " " & orange_word)
                            If female_pos = 0 Then
                                cabeça_child = "RRii"
                            End If
                            If female_pos <> 0 Then
                                cabeça_child = "RYii"
                            End If
                            ' Last head level: hit or miss, RRii or RYii remains, so text with no
                            ' head colour at all ends with this orange code.
                            If head_pos <> 0 Then

                            Else

                            End If
                        End If
                    End If

                End If

            End If

        End If
        ' The chest uses the same assign-then-test cascade with no sex letter: purple gives PP,
        ' white ww and lilac ll. ll also stays when none of the three words follows '- '.
        chest_pos = InStr(1, TextBox3.Text, "- " & purple_word)
        peito_child = "PP"
        If chest_pos <> 0 Then

        Else
            chest_pos = InStr(1, TextBox3.Text, "- " & white_word)
            peito_child = "ww"
            If chest_pos <> 0 Then

            Else
                chest_pos = InStr(1, TextBox3.Text, "- " & lilac_word)
                peito_child = "ll"
                If chest_pos <> 0 Then

                Else

                End If

            End If

        End If
        ' The body cascade reads plain blue as GGmm or GYmm. Longer phrases are tested before
        ' their prefixes: '- df yellow' lies inside '- df yellow blue', so testing it first would
        ' read a df yellow blue bird as IIoo.
        body_pos = InStr(1, TextBox3.Text, "- " & blue_word)
        If female_pos = 0 Then
            corpo_child = "GGmm"
        End If
        If female_pos <> 0 Then
            corpo_child = "GYmm"
        End If
        If body_pos <> 0 Then

        Else
            ' Reached only when '- ' plus blue_word is absent; normal gives GGoo or GYoo,
            ' overwriting the blue code.
            body_pos = InStr(1, TextBox3.Text, "- " & normal_word)

            If female_pos = 0 Then
                corpo_child = "GGoo"
            End If
            If female_pos <> 0 Then
                corpo_child = "GYoo"
            End If
            If body_pos <> 0 Then

            Else
                ' The sf and df yellow blue steps assign without a sex letter, so a female match
                ' here also gives GImm or IImm.
                body_pos = InStr(1, TextBox3.Text, "- " & sf_word & " " & yellow_word & " " & blue_word)
                corpo_child = "GImm"
                If body_pos <> 0 Then

                Else
                    body_pos = InStr(1, TextBox3.Text, "- " & df_word & " " & yellow_word & " " & blue_word)
                    corpo_child = "IImm"
                    If body_pos <> 0 Then

                    Else
                        ' A non-female gets IIoo here and a female the yellow code IYoo.
                        body_pos = InStr(1, TextBox3.Text, "- " & df_word & " " & yellow_word)
                        If female_pos = 0 Then
                            corpo_child = "IIoo"
                        End If
                        If female_pos <> 0 Then
                            corpo_child = "IYoo"
                        End If
                        If body_pos <> 0 Then

                        Else
                            body_pos = InStr(1, TextBox3.Text, "- " & sf_word & " " & yellow_word)
                            corpo_child = "GIoo"
                            If body_pos <> 0 Then

                            Else
                                ' The last two steps change the code only for a female, to IYmm
                                ' and then IYoo; a non-female keeps GIoo from the sf yellow step.
                                ' With no body word at all, a female ends with IYoo and a male
                                ' with GIoo.
                                body_pos = InStr(1, TextBox3.Text, "- " & yellow_word & " " & blue_word)
                                If female_pos <> 0 Then
                                    corpo_child = "IYmm"
                                End If
                                If body_pos <> 0 Then

                                Else
                                    body_pos = InStr(1, TextBox3.Text, "- " & yellow_word)
                                    If female_pos <> 0 Then
                                        corpo_child = "IYoo"
                                    End If
                                    If body_pos <> 0 Then

                                    Else

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If

        End If
        ' Head, chest and body are assigned on every path above, so the code is always four plus
        ' two plus four letters. For example, male text with '>> black', '- purple' and '- blue'
        ' gives bboo + PP + GGmm = bbooPPGGmm.
        If male_pos <> 0 Or female_pos <> 0 Then

            TextBox1.Text = cabeça_child & peito_child & corpo_child
        Else
            TextBox1.Text = ""
        End If

        ' All non-female pictures are hidden first, so a picture from an earlier click does not
        ' stay visible when the new code differs.
        bbiillGGoo.Visible = False
        bbiillGIoo.Visible = False
        bbiillIIoo.Visible = False
        bbiiPPGGoo.Visible = False
        bbiiPPGIoo.Visible = False
        bbiiPPIIoo.Visible = False
        bbiiwwGGoo.Visible = False
        bbiiwwGIoo.Visible = False
        bbiiwwIIoo.Visible = False
        bboollGGmm.Visible = False
        bboollGGoo.Visible = False
        bboollGImm.Visible = False
        bboollGIoo.Visible = False
        bboollGImm.Visible = False
        bboollIImm.Visible = False
        bboollIIoo.Visible = False
        bbooPPGGmm.Visible = False
        bbooPPGGoo.Visible = False
        bbooPPGImm.Visible = False
        bbooPPGIoo.Visible = False
        bbooPPIImm.Visible = False
        bbooPPIImm.Visible = False
        bbooPPIIoo.Visible = False
        bboowwGGmm.Visible = False
        bboowwGGoo.Visible = False
        bboowwGImm.Visible = False
        bboowwGIoo.Visible = False
        bboowwIImm.Visible = False
        bboowwIIoo.Visible = False
        RRiillGGoo.Visible = False
        RRiillGIoo.Visible = False
        RRiillIIoo.Visible = False
        RRiiPPGGoo.Visible = False
        RRiiPPGIoo.Visible = False
        RRiiPPIIoo.Visible = False
        RRiiwwGGoo.Visible = False
        RRiiwwGIoo.Visible = False
        RRiiwwIIoo.Visible = False
        RRoollGGmm.Visible = False
        RRoollGGoo.Visible = False
        RRoollGImm.Visible = False
        RRoollGIoo.Visible = False
        RRoollIImm.Visible = False
        RRoollIIoo.Visible = False
        RRooPPGGmm.Visible = False
        RRooPPGGoo.Visible = False
        RRooPPGImm.Visible = False
        RRooPPGIoo.Visible = False
        RRooPPIImm.Visible = False
        RRooPPIIoo.Visible = False
        RRoowwGGmm.Visible = False
        RRoowwGGoo.Visible = False
        RRoowwGImm.Visible = False
        RRoowwGIoo.Visible = False
        RRoowwIImm.Visible = False
        RRoowwIIoo.Visible = False
        RRoollGImm.Visible = False
        RRooPPGImm.Visible = False
        RRoowwGImm.Visible = False
        RRoollIImm.Visible = False
        RRooPPIImm.Visible = False
        RRoowwIImm.Visible = False
        RRooPPGGmm.Visible = False
        RRoollGGmm.Visible = False
        RRoowwGGmm.Visible = False
        bboollGGmm.Visible = False
        bbooPPGGmm.Visible = False
        bboowwGGmm.Visible = False
        bboollGImm.Visible = False
        bbooPPGImm.Visible = False
        bboowwGImm.Visible = False
        bboollIImm.Visible = False
        bbooPPIImm.Visible = False
        bboowwIImm.Visible = False
        ' The first branch whose literal equals TextBox1 shows its control. A code with no branch,
        ' including an empty TextBox1, leaves every picture in this set hidden.
        If TextBox1.Text = "bboollIImm" Then
            bboollIImm.Visible = True
        ElseIf TextBox1.Text = "bbooPPIImm" Then
            bbooPPIImm.Visible = True
        ElseIf TextBox1.Text = "bbiillGGoo" Then
            bbiillGGoo.Visible = True
        ElseIf TextBox1.Text = "bbiillGIoo" Then
            bbiillGIoo.Visible = True
        ElseIf TextBox1.Text = "bbiillIIoo" Then
            bbiillIIoo.Visible = True
        ElseIf TextBox1.Text = "bbiiPPGGoo" Then
            bbiiPPGGoo.Visible = True
        ElseIf TextBox1.Text = "bbiiPPGIoo" Then
            bbiiPPGIoo.Visible = True
        ElseIf TextBox1.Text = "bbiiPPIIoo" Then
            bbiiPPIIoo.Visible = True
        ElseIf TextBox1.Text = "bbiiwwGGoo" Then
            bbiiwwGGoo.Visible = True
        ElseIf TextBox1.Text = "bbiiwwGIoo" Then
            bbiiwwGIoo.Visible = True
        ElseIf TextBox1.Text = "bbiiwwIIoo" Then
            bbiiwwIIoo.Visible = True
        ElseIf TextBox1.Text = "bboollGGmm" Then
            bboollGGmm.Visible = True
        ElseIf TextBox1.Text = "bboollGGoo" Then
            bboollGGoo.Visible = True
        ElseIf TextBox1.Text = "bboollGImm" Then
            bboollGImm.Visible = True
        ElseIf TextBox1.Text = "bboollGIoo" Then
            bboollGIoo.Visible = True
        ElseIf TextBox1.Text = "bboollIImm" Then
            bboollGImm.Visible = True
        ElseIf TextBox1.Text = "bboollIIoo" Then
            bboollIIoo.Visible = True
        ElseIf TextBox1.Text = "bbooPPGGmm" Then
            bbooPPGGmm.Visible = True
        ElseIf TextBox1.Text = "bbooPPGGoo" Then
            bbooPPGGoo.Visible = True
        ElseIf TextBox1.Text = "bbooPPGImm" Then
            bbooPPGImm.Visible = True
        ElseIf TextBox1.Text = "bbooPPGIoo" Then
            bbooPPGIoo.Visible = True
        ElseIf TextBox1.Text = "bbooPPIImm" Then
            bbooPPIImm.Visible = True
        ElseIf TextBox1.Text = "bbooPPIIoo" Then
            bbooPPIIoo.Visible = True
        ElseIf TextBox1.Text = "bboowwGGmm" Then
            bboowwGGmm.Visible = True
        ElseIf TextBox1.Text = "bboowwGGoo" Then
            bboowwGGoo.Visible = True
        ElseIf TextBox1.Text = "bboowwGImm" Then
            bboowwGImm.Visible = True
        ElseIf TextBox1.Text = "bboowwGIoo" Then
            bboowwGIoo.Visible = True
        ElseIf TextBox1.Text = "bboowwIImm" Then
            bboowwIImm.Visible = True
        ElseIf TextBox1.Text = "bboowwIIoo" Then
            bboowwIIoo.Visible = True
        ElseIf TextBox1.Text = "RRiillGGoo" Then
            RRiillGGoo.Visible = True
        ElseIf TextBox1.Text = "RRiillGIoo" Then
            RRiillGIoo.Visible = True
        ElseIf TextBox1.Text = "RRiillIIoo" Then
            RRiillIIoo.Visible = True
        ElseIf TextBox1.Text = "RRiiPPGGoo" Then
            RRiiPPGGoo.Visible = True
        ElseIf TextBox1.Text = "RRiiPPGIoo" Then
            RRiiPPGIoo.Visible = True
        ElseIf TextBox1.Text = "RRiiPPIIoo" Then
            RRiiPPIIoo.Visible = True
        ElseIf TextBox1.Text = "RRiiwwGGoo" Then
            RRiiwwGGoo.Visible = True
        ElseIf TextBox1.Text = "RRiiwwGIoo" Then
            RRiiwwGIoo.Visible = True
        ElseIf TextBox1.Text = "RRiiwwIIoo" Then
            RRiiwwIIoo.Visible = True
        ElseIf TextBox1.Text = "RRoollGGmm" Then
            RRoollGGmm.Visible = True
        ElseIf TextBox1.Text = "RRoollGGoo" Then
            RRoollGGoo.Visible = True
        ElseIf TextBox1.Text = "RRoollGIoo" Then
            RRoollGIoo.Visible = True
        ElseIf TextBox1.Text = "RRoollGImm" Then
            RRoollGImm.Visible = True
        ElseIf TextBox1.Text = "RRoollIImm" Then
            RRoollIImm.Visible = True
        ElseIf TextBox1.Text = "RRoollIIoo" Then
            RRoollIIoo.Visible = True
        ElseIf TextBox1.Text = "RRooPPGGmm" Then
            RRooPPGGmm.Visible = True
        ElseIf TextBox1.Text = "RRooPPGGoo" Then
            RRooPPGGoo.Visible = True
        ElseIf TextBox1.Text = "RRooPPGImm" Then
            RRooPPGImm.Visible = True
        ElseIf TextBox1.Text = "RRooPPGIoo" Then
            RRooPPGIoo.Visible = True
        ElseIf TextBox1.Text = "RRooPPIImm" Then
            RRooPPIImm.Visible = True
        ElseIf TextBox1.Text = "RRooPPIIoo" Then
            RRooPPIIoo.Visible = True
        ElseIf TextBox1.Text = "RRoowwGGmm" Then
            RRoowwGGmm.Visible = True
        ElseIf TextBox1.Text = "RRoowwGGoo" Then
            RRoowwGGoo.Visible = True
        ElseIf TextBox1.Text = "RRoowwGImm" Then
            RRoowwGImm.Visible = True
        ElseIf TextBox1.Text = "RRoowwGIoo" Then
            RRoowwGIoo.Visible = True
        ElseIf TextBox1.Text = "RRoowwIImm" Then
            RRoowwIImm.Visible = True
        ElseIf TextBox1.Text = "RRoowwIIoo" Then
            RRoowwIIoo.Visible = True
        ElseIf TextBox1.Text = "RRiiPPGImm" Then
            RRooPPGImm.Visible = True
        ElseIf TextBox1.Text = "RRiiwwGImm" Then
            RRoowwGImm.Visible = True
        ElseIf TextBox1.Text = "RRiillGImm" Then
            RRoollGImm.Visible = True
        ElseIf TextBox1.Text = "RRiillIImm" Then
            RRoollIImm.Visible = True
        ElseIf TextBox1.Text = "RRiiPPIImm" Then
            RRooPPIImm.Visible = True
        ElseIf TextBox1.Text = "RRiiwwIImm" Then
            RRoowwIImm.Visible = True
        ElseIf TextBox1.Text = "RRiiPPGGmm" Then
            RRooPPGGmm.Visible = True
        ElseIf TextBox1.Text = "RRiillGGmm" Then
            RRoollGGmm.Visible = True
        ElseIf TextBox1.Text = "RRiiwwGGmm" Then
            RRoowwGGmm.Visible = True
        ElseIf TextBox1.Text = "bbiillGGmm" Then
            bboollGGmm.Visible = True
        ElseIf TextBox1.Text = "bbiiPPGGmm" Then
            bbooPPGGmm.Visible = True
        ElseIf TextBox1.Text = "bbiiwwGGmm" Then
            bboowwGGmm.Visible = True
        ElseIf TextBox1.Text = "bbiillGImm" Then
            bboollGImm.Visible = True
        ElseIf TextBox1.Text = "bbiiPPGImm" Then
            bbooPPGImm.Visible = True
        ElseIf TextBox1.Text = "bbiiwwGImm" Then
            bboowwGImm.Visible = True
        ElseIf TextBox1.Text = "bbiillIImm" Then
            bboollIImm.Visible = True
        ElseIf TextBox1.Text = "bbiiPPIImm" Then
            bbooPPIImm.Visible = True
        ElseIf TextBox1.Text = "bbiiwwIImm" Then
            bboowwIImm.Visible = True
        Else

        End If
        ' Female pictures, with Y as the second letter, are reset and chosen the same way. Every
        ' literal in this chain has Y in second place and none in the chain above does, so one
        ' code never shows a picture from both chains.
        bYiillGYoo.Visible = False
        bYiillIYoo.Visible = False
        bYoollIYoo.Visible = False
        bYiiPPGYoo.Visible = False
        bYiiPPIYoo.Visible = False
        bYiiwwGYoo.Visible = False
        bYiiwwIYoo.Visible = False
        bYoollGYmm.Visible = False
        bYoollGYoo.Visible = False
        bYoollIYmm.Visible = False
        bYoollIYmm.Visible = False
        bYooPPGYmm.Visible = False
        bYooPPGYoo.Visible = False
        bYooPPIYmm.Visible = False
        bYooPPIYoo.Visible = False
        bYoowwGYmm.Visible = False
        bYoowwGYoo.Visible = False
        bYoowwIYmm.Visible = False
        bYoowwIYoo.Visible = False

        RYiillGYoo.Visible = False
        RYiillIYoo.Visible = False
        RYiiPPGYoo.Visible = False
        RYiiPPIYoo.Visible = False
        RYiiwwGYoo.Visible = False
        RYiiwwIYoo.Visible = False
        RYoollGYmm.Visible = False
        RYoollGYoo.Visible = False
        RYoollIYmm.Visible = False
        RYoollIYoo.Visible = False
        RYooPPGYmm.Visible = False
        RYooPPGYoo.Visible = False
        RYooPPIYmm.Visible = False
        RYooPPIYoo.Visible = False
        RYoowwGYmm.Visible = False
        RYoowwGYoo.Visible = False
        RYoowwIYmm.Visible = False
        RYoowwIYoo.Visible = False

        RYoollGYmm.Visible = False
        RYooPPGYmm.Visible = False
        RYoowwGYmm.Visible = False
        RYoollIYmm.Visible = False
        RYooPPIYmm.Visible = False
        RYoowwIYmm.Visible = False

        bYooPPIYmm.Visible = False
        bYoollIYmm.Visible = False
        bYoowwIYmm.Visible = False
        bYooPPGYmm.Visible = False
        bYoollGYmm.Visible = False
        bYoowwGYmm.Visible = False

        ' Female example: text with the female word, '>> red', '- white' and '- normal' gives RYoo
        ' + ww + GYoo = RYoowwGYoo, shown by the branch of that name.
        If TextBox1.Text = "bYiillGYoo" Then
            bYiillGYoo.Visible = True
        ElseIf TextBox1.Text = "bYiillIYoo" Then
            bYiillIYoo.Visible = True
        ElseIf TextBox1.Text = "bYoollIYoo" Then
            bYoollIYoo.Visible = True
        ElseIf TextBox1.Text = "bYiiPPGYoo" Then
            bYiiPPGYoo.Visible = True
        ElseIf TextBox1.Text = "bYiiPPIYoo" Then
            bYiiPPIYoo.Visible = True
        ElseIf TextBox1.Text = "bYiiwwGYoo" Then
            bYiiwwGYoo.Visible = True
        ElseIf TextBox1.Text = "bYiiwwIYoo" Then
            bYiiwwIYoo.Visible = True
        ElseIf TextBox1.Text = "bYoollGYmm" Then
            bYoollGYmm.Visible = True
        ElseIf TextBox1.Text = "bYoollGYoo" Then
            bYoollGYoo.Visible = True
        ElseIf TextBox1.Text = "bYoollIYmm" Then
            bYoollIYmm.Visible = True
        ElseIf TextBox1.Text = "bYoollIYmm" Then
            bYoollIYmm.Visible = True
        ElseIf TextBox1.Text = "bYooPPGYmm" Then
            bYooPPGYmm.Visible = True
        ElseIf TextBox1.Text = "bYooPPGYoo" Then
            bYooPPGYoo.Visible = True
        ElseIf TextBox1.Text = "bYooPPIYmm" Then
            bYooPPIYmm.Visible = True
        ElseIf TextBox1.Text = "bYooPPIYoo" Then
            bYooPPIYoo.Visible = True
        ElseIf TextBox1.Text = "bYoowwGYmm" Then
            bYoowwGYmm.Visible = True
        ElseIf TextBox1.Text = "bYoowwGYoo" Then
            bYoowwGYoo.Visible = True
        ElseIf TextBox1.Text = "bYoowwIYmm" Then
            bYoowwIYmm.Visible = True
        ElseIf TextBox1.Text = "bYoowwIYoo" Then
            bYoowwIYoo.Visible = True
        ElseIf TextBox1.Text = "RYiillGYoo" Then
            RYiillGYoo.Visible = True
        ElseIf TextBox1.Text = "RYiillIYoo" Then
            RYiillIYoo.Visible = True
        ElseIf TextBox1.Text = "RYiiPPGYoo" Then
            RYiiPPGYoo.Visible = True
        ElseIf TextBox1.Text = "RYiiPPIYoo" Then
            RYiiPPIYoo.Visible = True
        ElseIf TextBox1.Text = "RYiiwwGYoo" Then
            RYiiwwGYoo.Visible = True
        ElseIf TextBox1.Text = "RYiiwwIYoo" Then
            RYiiwwIYoo.Visible = True
        ElseIf TextBox1.Text = "RYoollGYmm" Then
            RYoollGYmm.Visible = True
        ElseIf TextBox1.Text = "RYoollGYoo" Then
            RYoollGYoo.Visible = True
        ElseIf TextBox1.Text = "RYoollIYmm" Then
            RYoollIYmm.Visible = True
        ElseIf TextBox1.Text = "RYoollIYoo" Then
            RYoollIYoo.Visible = True
        ElseIf TextBox1.Text = "RYooPPGYmm" Then
            RYooPPGYmm.Visible = True
        ElseIf TextBox1.Text = "RYooPPGYoo" Then
            RYooPPGYoo.Visible = True
        ElseIf TextBox1.Text = "RYooPPIYmm" Then
            RYooPPIYmm.Visible = True
        ElseIf TextBox1.Text = "RYooPPIYoo" Then
            RYooPPIYoo.Visible = True
        ElseIf TextBox1.Text = "RYoowwGYmm" Then
            RYoowwGYmm.Visible = True
        ElseIf TextBox1.Text = "RYoowwGYoo" Then
            RYoowwGYoo.Visible = True
        ElseIf TextBox1.Text = "RYoowwIYmm" Then
            RYoowwIYmm.Visible = True
        ElseIf TextBox1.Text = "RYoowwIYoo" Then
            RYoowwIYoo.Visible = True
        ElseIf TextBox1.Text = "RYiillGYmm" Then
            RYoollGYmm.Visible = True
        ElseIf TextBox1.Text = "RYiiPPGYmm" Then
            RYooPPGYmm.Visible = True
        ElseIf TextBox1.Text = "RYiiwwGYmm" Then
            RYoowwGYmm.Visible = True
        ElseIf TextBox1.Text = "RYiillIYmm" Then
            RYoollIYmm.Visible = True
        ElseIf TextBox1.Text = "RYiiPPIYmm" Then
            RYooPPIYmm.Visible = True
        ElseIf TextBox1.Text = "RYiiwwIYmm" Then
            RYoowwIYmm.Visible = True
        ElseIf TextBox1.Text = "bYiiPPIYmm" Then
            bYooPPIYmm.Visible = True
        ElseIf TextBox1.Text = "bYiillIYmm" Then
            bYoollIYmm.Visible = True
        ElseIf TextBox1.Text = "bYiiwwIYmm" Then
            bYoowwIYmm.Visible = True
        ElseIf TextBox1.Text = "bYiiPPGYmm" Then
            bYooPPGYmm.Visible = True
        ElseIf TextBox1.Text = "bYiillGYmm" Then
            bYoollGYmm.Visible = True
        ElseIf TextBox1.Text = "bYiiwwGYmm" Then
            bYoowwGYmm.Visible = True
        Else

        End If

    End Sub

End Class
