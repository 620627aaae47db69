Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps CHBox(18) equal to the box's Checked state and swaps the picture. The checked state
    ''' shows the r018 image and the unchecked state shows _18. Handlers 19 through 43 follow the
    ''' same pattern with their own number in both the index and the resource names.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        ' Checked is already a Boolean, so comparing it with True gives the same result as testing
        ' Checked alone. The Else branch therefore runs for every unchecked state, including when
        ' the box is cleared from code rather than by a click.
        If CheckBox18.Checked = True Then
            ' CHBox and the image must both be updated in each branch. Elsewhere, anything reading
            ' CHBox(18) sees only the flag, and the user sees only the image.
            CHBox(18) = True
            ' My.Resources.r018 is a strongly typed property generated from the project resources,
            ' so renaming or removing that image makes this line fail to compile rather than fail
            ' at run time.
            CheckBox18.BackgroundImage = My.Resources.r018
        Else
            ' The Else branch sets the image before the flag, while the True branch does the
            ' reverse. Neither assignment reads the other, so the order has no effect and either
            ' pair can be swapped.
            CheckBox18.BackgroundImage = My.Resources._18
            ' Writing False here, rather than leaving the old value, keeps CHBox(18) correct after
            ' a check followed by an uncheck. For example, checking then unchecking leaves
            ' CHBox(18) = False and the _18 picture showing.
            CHBox(18) = False
        End If
    End Sub
    ''' <summary>
    ''' For 19, the array index, the control name and both resource names all carry 19. A copied
    ''' handler must change all four, or the flag or picture of one box ends up on another number.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = True Then
            CHBox(19) = True
            CheckBox19.BackgroundImage = My.Resources.r019
        Else
            CheckBox19.BackgroundImage = My.Resources._19
            CHBox(19) = False
        End If
    End Sub
    ''' <summary>
    ''' CheckedChanged is raised whenever Checked actually changes, whether by a click or by code.
    ''' Code that sets CheckBox20.Checked therefore also updates CHBox(20) and the picture through
    ''' this handler.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = True Then
            CHBox(20) = True
            CheckBox20.BackgroundImage = My.Resources.r020
        Else
            CheckBox20.BackgroundImage = My.Resources._20
            CHBox(20) = False
        End If
    End Sub
    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.Checked = True Then
            CHBox(21) = True
            CheckBox21.BackgroundImage = My.Resources.r021
        Else
            CheckBox21.BackgroundImage = My.Resources._21
            CHBox(21) = False
        End If
    End Sub
    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.Checked = True Then
            CHBox(22) = True
            CheckBox22.BackgroundImage = My.Resources.r022
        Else
            CheckBox22.BackgroundImage = My.Resources._22
            CHBox(22) = False
        End If
    End Sub
    ''' <summary>
    ''' Each handler touches only its own index, so checking box 23 leaves every other CHBox entry
    ''' unchanged. Nothing here limits how many boxes may be checked at the same time.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        If CheckBox23.Checked = True Then
            CHBox(23) = True
            CheckBox23.BackgroundImage = My.Resources.r023
        Else
            CheckBox23.BackgroundImage = My.Resources._23
            CHBox(23) = False
        End If
    End Sub
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        If CheckBox24.Checked = True Then
            CHBox(24) = True
            CheckBox24.BackgroundImage = My.Resources.r024
        Else
            CheckBox24.BackgroundImage = My.Resources._24
            CHBox(24) = False
        End If
    End Sub
    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        If CheckBox25.Checked = True Then
            CHBox(25) = True
            CheckBox25.BackgroundImage = My.Resources.r025
        Else
            CheckBox25.BackgroundImage = My.Resources._25
            CHBox(25) = False
        End If
    End Sub
    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        If CheckBox26.Checked = True Then
            CHBox(26) = True
            CheckBox26.BackgroundImage = My.Resources.r026
        Else
            CheckBox26.BackgroundImage = My.Resources._26
            CHBox(26) = False
        End If
    End Sub
    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        If CheckBox27.Checked = True Then
            CHBox(27) = True
            CheckBox27.BackgroundImage = My.Resources.r027
        Else
            CheckBox27.BackgroundImage = My.Resources._27
            CHBox(27) = False
        End If
    End Sub
    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.Checked = True Then
            CHBox(28) = True
            CheckBox28.BackgroundImage = My.Resources.r028
        Else
            CheckBox28.BackgroundImage = My.Resources._28
            CHBox(28) = False
        End If
    End Sub
    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        If CheckBox29.Checked = True Then
            CHBox(29) = True
            CheckBox29.BackgroundImage = My.Resources.r029
        Else
            CheckBox29.BackgroundImage = My.Resources._29
            CHBox(29) = False
        End If
    End Sub
    ''' <summary>
    ''' Checked is read inside its own CheckedChanged event, which is raised after the property has
    ''' changed, so the branch taken matches the new state and not the old one.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = True Then
            CHBox(30) = True
            CheckBox30.BackgroundImage = My.Resources.r030
        Else
            CheckBox30.BackgroundImage = My.Resources._30
            CHBox(30) = False
        End If
    End Sub
    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        If CheckBox31.Checked = True Then
            CHBox(31) = True
            CheckBox31.BackgroundImage = My.Resources.r031
        Else
            CheckBox31.BackgroundImage = My.Resources._31
            CHBox(31) = False
        End If
    End Sub
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.Checked = True Then
            CHBox(32) = True
            CheckBox32.BackgroundImage = My.Resources.r032
        Else
            CheckBox32.BackgroundImage = My.Resources._32
            CHBox(32) = False
        End If
    End Sub
    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        If CheckBox33.Checked = True Then
            CHBox(33) = True
            CheckBox33.BackgroundImage = My.Resources.r033
        Else
            CheckBox33.BackgroundImage = My.Resources._33
            CHBox(33) = False
        End If
    End Sub
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If CheckBox34.Checked = True Then
            CHBox(34) = True
            CheckBox34.BackgroundImage = My.Resources.r034
        Else
            CheckBox34.BackgroundImage = My.Resources._34
            CHBox(34) = False
        End If
    End Sub
    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        If CheckBox35.Checked = True Then
            CHBox(35) = True
            CheckBox35.BackgroundImage = My.Resources.r035
        Else
            CheckBox35.BackgroundImage = My.Resources._35
            CHBox(35) = False
        End If
    End Sub
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.Checked = True Then
            CHBox(36) = True
            CheckBox36.BackgroundImage = My.Resources.r036
        Else
            CheckBox36.BackgroundImage = My.Resources._36
            CHBox(36) = False
        End If
    End Sub
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        If CheckBox37.Checked = True Then
            CHBox(37) = True
            CheckBox37.BackgroundImage = My.Resources.r037
        Else
            CheckBox37.BackgroundImage = My.Resources._37
            CHBox(37) = False
        End If
    End Sub
    Private Sub CheckBox38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox38.CheckedChanged
        If CheckBox38.Checked = True Then
            CHBox(38) = True
            CheckBox38.BackgroundImage = My.Resources.r038
        Else
            CheckBox38.BackgroundImage = My.Resources._38
            CHBox(38) = False
        End If
    End Sub
    ''' <summary>
    ''' The checked resource name uses a three-digit number (r039) and the unchecked one uses the
    ''' bare number (_39). Both spellings must match the resource names exactly.
    ''' </summary>
    Private Sub CheckBox39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox39.CheckedChanged
        If CheckBox39.Checked = True Then
            CHBox(39) = True
            CheckBox39.BackgroundImage = My.Resources.r039
        Else
            CheckBox39.BackgroundImage = My.Resources._39
            CHBox(39) = False
        End If
    End Sub
    Private Sub CheckBox40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.CheckedChanged
        If CheckBox40.Checked = True Then
            CHBox(40) = True
            CheckBox40.BackgroundImage = My.Resources.r040
        Else
            CheckBox40.BackgroundImage = My.Resources._40
            CHBox(40) = False
        End If
    End Sub
    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        If CheckBox41.Checked = True Then
            CHBox(41) = True
            CheckBox41.BackgroundImage = My.Resources.r041
        Else
            CheckBox41.BackgroundImage = My.Resources._41
            CHBox(41) = False
        End If
    End Sub
    Private Sub CheckBox42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox42.CheckedChanged
        If CheckBox42.Checked = True Then
            CHBox(42) = True
            CheckBox42.BackgroundImage = My.Resources.r042
        Else
            CheckBox42.BackgroundImage = My.Resources._42
            CHBox(42) = False
        End If
    End Sub
    ''' <summary>
    ''' CheckBox43 is the last box that uses images. The handlers from 44 on switch to ForeColor, so
    ''' moving a box between the two groups means rewriting its handler, not just renumbering it.
    ''' </summary>
    Private Sub CheckBox43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox43.CheckedChanged
        If CheckBox43.Checked = True Then
            CHBox(43) = True
            CheckBox43.BackgroundImage = My.Resources.r043
        Else
            CheckBox43.BackgroundImage = My.Resources._43
            CHBox(43) = False
        End If
    End Sub
    ''' <summary>
    ''' Numbers 44 to 48 mark their state with the text colour instead of a picture: red when
    ''' checked and blue when unchecked. CHBox(44) still mirrors Checked, just as it does for the
    ''' image-based numbers.
    ''' </summary>
    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox44.CheckedChanged
        If CheckBox44.Checked = True Then
            CHBox(44) = True
            CheckBox44.ForeColor = Color.Red
        Else
            ' These colour-based handlers never assign BackgroundImage. Unchecking therefore only
            ' turns the text blue and leaves any picture on the box as it is.
            CheckBox44.ForeColor = Color.Blue
            CHBox(44) = False
        End If
    End Sub
    ''' <summary>
    ''' The colour is set on every change, so once the box has changed at least once, its text
    ''' colour matches the current Checked state.
    ''' </summary>
    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        If CheckBox45.Checked = True Then
            CHBox(45) = True
            CheckBox45.ForeColor = Color.Red
        Else
            CheckBox45.ForeColor = Color.Blue
            CHBox(45) = False
        End If
    End Sub
    Private Sub CheckBox46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox46.CheckedChanged
        If CheckBox46.Checked = True Then
            CHBox(46) = True
            CheckBox46.ForeColor = Color.Red
        Else
            CheckBox46.ForeColor = Color.Blue
            CHBox(46) = False
        End If
    End Sub
    Private Sub CheckBox47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox47.CheckedChanged
        If CheckBox47.Checked = True Then
            CHBox(47) = True
            CheckBox47.ForeColor = Color.Red
        Else
            CheckBox47.ForeColor = Color.Blue
            CHBox(47) = False
        End If
    End Sub
    ''' <summary>
    ''' Index 48 is the largest CHBox index written in this file, so CHBox needs an upper bound of
    ''' at least 48 for this handler to run without an index error.
    ''' </summary>
    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        If CheckBox48.Checked = True Then
            CHBox(48) = True
            CheckBox48.ForeColor = Color.Red
        Else
            CheckBox48.ForeColor = Color.Blue
            CHBox(48) = False
        End If
    End Sub
    ''' <summary>
    ''' Redraws every priority label and the per-level summary from the TrackBar array, not from the
    ''' slider controls. Each slider handler must store its value in TrackBar before calling this,
    ''' or the display shows the old value. All 48 labels and the summary are rebuilt on every call,
    ''' so one slider change costs 48 label updates plus a histogram pass.
    ''' </summary>
    Private Sub trackC()

        '優先度ラベル表示
        For i As Integer = 1 To 48
            ' LBL starts as the number converted to text, but the Select below overwrites it in
            ' every case. Less than, greater than and equal to zero together cover all integers.
            Dim LBL As String = TrackBar(i)
            ' Q holds the same value as TrackBar(i) and is used only to choose the sign branch.
            ' The branches themselves read TrackBar(i) again.
            Dim Q As Integer = TrackBar(i)
            ' The sign comes from the stored value, not from the slider control, so the label
            ' follows TrackBar(i) whichever code last wrote that array entry.
            Select Case Q
                Case Is < 0
                    ' A negative value is shown as a full-width minus followed by its absolute
                    ' value, so -3 becomes "－3". Math.Abs drops the ASCII minus that ToString
                    ' would otherwise add after the full-width one.
                    LBL = "－" + Math.Abs(TrackBar(i)).ToString
                Case Is > 0
                    ' A positive value gets a full-width plus, so 2 becomes "＋2". ToString adds no
                    ' sign of its own to a positive number.
                    LBL = "＋" + TrackBar(i).ToString
                Case Is = 0
                    ' Zero is shown as "±0", the same text used for the ±0 row of the summary
                    ' built further down.
                    LBL = "±" + TrackBar(i).ToString
            End Select
            ' Each value of i writes exactly one label, Label1 to Label48 in step with the loop. A
            ' number outside 1 to 48 would match no Case and set nothing, but the loop never
            ' produces one.
            Select Case i
                Case 1
                    ' Only Text is assigned, so each call replaces the label's whole text with the
                    ' new sign and value.
                    Label1.Text = LBL
                Case 2
                    Label2.Text = LBL
                Case 3
                    Label3.Text = LBL
                Case 4
                    Label4.Text = LBL
                Case 5
                    Label5.Text = LBL
                Case 6
                    Label6.Text = LBL
                Case 7
                    Label7.Text = LBL
                Case 8
                    Label8.Text = LBL
                Case 9
                    Label9.Text = LBL
                Case 10
                    Label10.Text = LBL
                Case 11
                    Label11.Text = LBL
                Case 12
                    Label12.Text = LBL
                Case 13
                    Label13.Text = LBL
                Case 14
                    Label14.Text = LBL
                Case 15
                    Label15.Text = LBL
                Case 16
                    Label16.Text = LBL
                Case 17
                    Label17.Text = LBL
                Case 18
                    Label18.Text = LBL
                Case 19
                    Label19.Text = LBL
                Case 20
                    Label20.Text = LBL
                Case 21
                    Label21.Text = LBL
                Case 22
                    Label22.Text = LBL
                Case 23
                    Label23.Text = LBL
                Case 24
                    Label24.Text = LBL
                Case 25
                    Label25.Text = LBL
                Case 26
                    Label26.Text = LBL
                Case 27
                    Label27.Text = LBL
                Case 28
                    Label28.Text = LBL
                Case 29
                    Label29.Text = LBL
                Case 30
                    Label30.Text = LBL
                Case 31
                    Label31.Text = LBL
                Case 32
                    Label32.Text = LBL
                Case 33
                    Label33.Text = LBL
                Case 34
                    Label34.Text = LBL
                Case 35
                    Label35.Text = LBL
                Case 36
                    Label36.Text = LBL
                Case 37
                    Label37.Text = LBL
                Case 38
                    Label38.Text = LBL
                Case 39
                    Label39.Text = LBL
                Case 40
                    Label40.Text = LBL
                Case 41
                    Label41.Text = LBL
                Case 42
                    Label42.Text = LBL
                Case 43
                    Label43.Text = LBL
                Case 44
                    Label44.Text = LBL
                Case 45
                    Label45.Text = LBL
                Case 46
                    Label46.Text = LBL
                Case 47
                    Label47.Text = LBL
                Case 48
                    ' Label48 is the last case. A 49th number would need its own Case here as well
                    ' as wider bounds on both loops in this method.
                    Label48.Text = LBL
            End Select
            ' The counting loop below reads Tar, not TrackBar. This copy must run for all 48
            ' numbers before counting starts, or some levels are counted from stale values.
            Tar(i) = TrackBar(i)
        Next

        '優先度リスト表示
        Dim i1 As Integer
        ' LIST(10) declares eleven counters, indices 0 to 10, one for each level from -5 to +5.
        ' Because it is a local array, every call starts counting from zero and earlier calls
        ' leave no trace in it.
        Dim LIST(10) As Integer
        ' This loop runs only after the first loop has finished, so Tar holds the current value of
        ' all 48 numbers when counting starts.
        For i1 = 1 To 48
            ' Adding 5 shifts the range -5 to +5 onto the indices 0 to 10. For example, -5 maps to
            ' 0, 0 maps to 5 and +3 maps to 8. A Tar value outside -5 to +5 would give an index
            ' outside LIST and raise IndexOutOfRangeException, so the values must stay in that
            ' range.
            Dim Q As Integer = Tar(i1) + 5
            ' Each of the 48 numbers adds one to exactly one counter, so the eleven counts sum to
            ' 48. For example, with every slider at 0, LIST(5) is 48 and every other count is 0.
            LIST(Q) += 1
        Next
        ' The lines run from +5 down to -5, so the indices are read in reverse, 10 down to 0. Each
        ' label text must stay paired with its index, +5 with LIST(10) and -5 with LIST(0).
        Dim sb As New System.Text.StringBuilder("優先度設定数" + vbCrLf + "＋5： " + LIST(10).ToString + vbCrLf + _
                                                "＋4： " + LIST(9).ToString + vbCrLf + _
                                                "＋3： " + LIST(8).ToString + vbCrLf + _
                                                "＋2： " + LIST(7).ToString + vbCrLf + _
                                                "＋1： " + LIST(6).ToString + vbCrLf + _
                                                "±0： " + LIST(5).ToString + vbCrLf + _
                                                "－1： " + LIST(4).ToString + vbCrLf + _
                                                "－2： " + LIST(3).ToString + vbCrLf + _
                                                "－3： " + LIST(2).ToString + vbCrLf + _
                                                "－4： " + LIST(1).ToString + vbCrLf + _
                                                "－5： " + LIST(0).ToString)
        ' The finished text replaces the old contents of Labe1 in one assignment, so the counts
        ' shown always come from this call alone.
        Labe1.Text = sb.ToString
    End Sub
    ''' <summary>
    ''' Stores slider 1's value in TrackBar(1) and then refreshes the whole display. Handlers 2
    ''' through 48 do the same for their own index. This also runs when a slider is moved from code,
    ''' such as from the group buttons, so every programmatic change triggers a full redraw.
    ''' </summary>
    Private Sub TrackBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        ' Slider 1 writes index 1. The number in the control name, the array index and the label
        ' trackC writes for that index (Label1) must all match.
        TrackBar(1) = TrackBar1.Value
        ' trackC runs synchronously inside this event. When a group button changes several sliders
        ' in a row, each slider's labels and counts are therefore already updated before the
        ' button moves the next slider.
        Call trackC()
    End Sub

    ''' <summary>
    ''' No clamping happens here, so the slider's own range decides what reaches TrackBar(2).
    ''' trackC's counting needs that value to stay within -5 to +5.
    ''' </summary>
    Private Sub TrackBar2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        TrackBar(2) = TrackBar2.Value
        Call trackC()
    End Sub

    Private Sub TrackBar3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        TrackBar(3) = TrackBar3.Value
        Call trackC()
    End Sub

    Private Sub TrackBar4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.ValueChanged
        TrackBar(4) = TrackBar4.Value
        Call trackC()
    End Sub

    Private Sub TrackBar5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.ValueChanged
        TrackBar(5) = TrackBar5.Value
        Call trackC()
    End Sub

    Private Sub TrackBar6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.ValueChanged
        TrackBar(6) = TrackBar6.Value
        Call trackC()
    End Sub

    Private Sub TrackBar7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar7.ValueChanged
        TrackBar(7) = TrackBar7.Value
        Call trackC()
    End Sub

    Private Sub TrackBar8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.ValueChanged
        TrackBar(8) = TrackBar8.Value
        Call trackC()
    End Sub

    Private Sub TrackBar9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar9.ValueChanged
        TrackBar(9) = TrackBar9.Value
        Call trackC()
    End Sub

    Private Sub TrackBar10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar10.ValueChanged
        TrackBar(10) = TrackBar10.Value
        Call trackC()
    End Sub

    Private Sub TrackBar11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar11.ValueChanged
        TrackBar(11) = TrackBar11.Value
        Call trackC()
    End Sub

    Private Sub TrackBar12_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar12.ValueChanged
        TrackBar(12) = TrackBar12.Value
        Call trackC()
    End Sub

    Private Sub TrackBar13_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar13.ValueChanged
        TrackBar(13) = TrackBar13.Value
        Call trackC()
    End Sub

    Private Sub TrackBar14_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar14.ValueChanged
        TrackBar(14) = TrackBar14.Value
        Call trackC()
    End Sub

    Private Sub TrackBar15_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar15.ValueChanged
        TrackBar(15) = TrackBar15.Value
        Call trackC()
    End Sub

    Private Sub TrackBar16_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar16.ValueChanged
        TrackBar(16) = TrackBar16.Value
        Call trackC()
    End Sub

    Private Sub TrackBar17_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar17.ValueChanged
        TrackBar(17) = TrackBar17.Value
        Call trackC()
    End Sub

    Private Sub TrackBar18_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar18.ValueChanged
        TrackBar(18) = TrackBar18.Value
        Call trackC()
    End Sub

    Private Sub TrackBar19_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar19.ValueChanged
        TrackBar(19) = TrackBar19.Value
        Call trackC()
    End Sub

    Private Sub TrackBar20_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar20.ValueChanged
        TrackBar(20) = TrackBar20.Value
        Call trackC()
    End Sub

    Private Sub TrackBar21_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar21.ValueChanged
        TrackBar(21) = TrackBar21.Value
        Call trackC()
    End Sub

    Private Sub TrackBar22_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar22.ValueChanged
        TrackBar(22) = TrackBar22.Value
        Call trackC()
    End Sub

    Private Sub TrackBar23_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar23.ValueChanged
        TrackBar(23) = TrackBar23.Value
        Call trackC()
    End Sub

    Private Sub TrackBar24_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar24.ValueChanged
        TrackBar(24) = TrackBar24.Value
        Call trackC()
    End Sub

    Private Sub TrackBar25_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar25.ValueChanged
        TrackBar(25) = TrackBar25.Value
        Call trackC()
    End Sub

    Private Sub TrackBar26_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar26.ValueChanged
        TrackBar(26) = TrackBar26.Value
        Call trackC()
    End Sub

    Private Sub TrackBar27_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar27.ValueChanged
        TrackBar(27) = TrackBar27.Value
        Call trackC()
    End Sub

    Private Sub TrackBar28_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar28.ValueChanged
        TrackBar(28) = TrackBar28.Value
        Call trackC()
    End Sub

    ''' <summary>
    ''' Dragging a slider can raise ValueChanged several times in one movement, and each raise runs
    ''' a full trackC pass over all 48 numbers.
    ''' </summary>
    Private Sub TrackBar29_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar29.ValueChanged
        TrackBar(29) = TrackBar29.Value
        Call trackC()
    End Sub

    Private Sub TrackBar30_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar30.ValueChanged
        TrackBar(30) = TrackBar30.Value
        Call trackC()
    End Sub

    Private Sub TrackBar31_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar31.ValueChanged
        TrackBar(31) = TrackBar31.Value
        Call trackC()
    End Sub

    Private Sub TrackBar32_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar32.ValueChanged
        TrackBar(32) = TrackBar32.Value
        Call trackC()
    End Sub

    Private Sub TrackBar33_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar33.ValueChanged
        TrackBar(33) = TrackBar33.Value
        Call trackC()
    End Sub

    Private Sub TrackBar34_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar34.ValueChanged
        TrackBar(34) = TrackBar34.Value
        Call trackC()
    End Sub

    Private Sub TrackBar35_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar35.ValueChanged
        TrackBar(35) = TrackBar35.Value
        Call trackC()
    End Sub

    Private Sub TrackBar36_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar36.ValueChanged
        TrackBar(36) = TrackBar36.Value
        Call trackC()
    End Sub

    Private Sub TrackBar37_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar37.ValueChanged
        TrackBar(37) = TrackBar37.Value
        Call trackC()
    End Sub

    Private Sub TrackBar38_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar38.ValueChanged
        TrackBar(38) = TrackBar38.Value
        Call trackC()
    End Sub

    Private Sub TrackBar39_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar39.ValueChanged
        TrackBar(39) = TrackBar39.Value
        Call trackC()
    End Sub

    Private Sub TrackBar40_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar40.ValueChanged
        TrackBar(40) = TrackBar40.Value
        Call trackC()
    End Sub

    Private Sub TrackBar41_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar41.ValueChanged
        TrackBar(41) = TrackBar41.Value
        Call trackC()
    End Sub

    Private Sub TrackBar42_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar42.ValueChanged
        TrackBar(42) = TrackBar42.Value
        Call trackC()
    End Sub

    Private Sub TrackBar43_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar43.ValueChanged
        TrackBar(43) = TrackBar43.Value
        Call trackC()
    End Sub

    Private Sub TrackBar44_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar44.ValueChanged
        TrackBar(44) = TrackBar44.Value
        Call trackC()
    End Sub

    Private Sub TrackBar45_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar45.ValueChanged
        TrackBar(45) = TrackBar45.Value
        Call trackC()
    End Sub

    Private Sub TrackBar46_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar46.ValueChanged
        TrackBar(46) = TrackBar46.Value
        Call trackC()
    End Sub

    Private Sub TrackBar47_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar47.ValueChanged
        TrackBar(47) = TrackBar47.Value
        Call trackC()
    End Sub

    ''' <summary>
    ''' Even though only TrackBar(48) changed, trackC recounts every value. The summary therefore
    ''' also picks up any other TrackBar entries that were changed without a redraw.
    ''' </summary>
    Private Sub TrackBar48_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar48.ValueChanged
        TrackBar(48) = TrackBar48.Value
        Call trackC()
    End Sub

    ''' <summary>
    ''' Saves the selected position of ComboBox1 in Com(1). SelectedIndex is -1 when nothing is
    ''' selected, so Com(1) can hold -1. ComboBox2 through ComboBox9 store into Com(2) through
    ''' Com(9) the same way.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedIndex is zero-based, so choosing the first item stores 0 in Com(1) and choosing
        ' the third stores 2.
        Com(1) = ComboBox1.SelectedIndex
    End Sub

    ''' <summary>
    ''' Unlike the slider handlers, these combo-box handlers call nothing else. Changing a selection
    ''' updates only Com and leaves the priority labels and the summary as they are.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Com(2) = ComboBox2.SelectedIndex
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Com(3) = ComboBox3.SelectedIndex
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Com(4) = ComboBox4.SelectedIndex
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        Com(5) = ComboBox5.SelectedIndex
    End Sub

    Private Sub ComboBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        Com(6) = ComboBox6.SelectedIndex
    End Sub

    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        Com(7) = ComboBox7.SelectedIndex
    End Sub

    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        Com(8) = ComboBox8.SelectedIndex
    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        ' Com(9) is the highest index written here, so Com needs an upper bound of at least 9.
        Com(9) = ComboBox9.SelectedIndex
    End Sub

    ''' <summary>
    ''' Lowers the priority of numbers 1 to 10 by one step each. Each change raises that slider's
    ''' ValueChanged event, so a single click can run trackC up to ten times.
    ''' </summary>
    Private Sub B1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B1.Click
        ' The check stops at -5, so a number already at the lowest level stays there. Without it,
        ' the decrement would try to go below -5.
        If TrackBar1.Value > -5 Then TrackBar1.Value -= 1
        ' Each slider is tested against its own value, so the group does not move in lockstep. A
        ' slider at -2 drops to -3 while one at -5 stays put. After enough clicks all ten reach
        ' -5, and further clicks change nothing and run no trackC.
        If TrackBar2.Value > -5 Then TrackBar2.Value -= 1
        If TrackBar3.Value > -5 Then TrackBar3.Value -= 1
        If TrackBar4.Value > -5 Then TrackBar4.Value -= 1
        If TrackBar5.Value > -5 Then TrackBar5.Value -= 1
        If TrackBar6.Value > -5 Then TrackBar6.Value -= 1
        If TrackBar7.Value > -5 Then TrackBar7.Value -= 1
        If TrackBar8.Value > -5 Then TrackBar8.Value -= 1
        If TrackBar9.Value > -5 Then TrackBar9.Value -= 1
        ' The sliders change one at a time, in order 1 to 10, and each change redraws. The summary
        ' passes through intermediate counts, and only after this last line do the labels match
        ' all ten new values.
        If TrackBar10.Value > -5 Then TrackBar10.Value -= 1
    End Sub

    ''' <summary>
    ''' Resets numbers 1 to 10 to priority 0. Numbers outside this group keep their values.
    ''' </summary>
    Private Sub B2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2.Click
        ' Value is an Integer property, so the string "0" is converted to the number 0 on
        ' assignment. A slider that is already at 0 does not raise ValueChanged, so it causes no
        ' trackC pass.
        TrackBar1.Value = "0"
        TrackBar2.Value = "0"
        TrackBar3.Value = "0"
        TrackBar4.Value = "0"
        TrackBar5.Value = "0"
        TrackBar6.Value = "0"
        TrackBar7.Value = "0"
        TrackBar8.Value = "0"
        TrackBar9.Value = "0"
        ' For example, if sliders 1 to 10 were all at +2, ten redraws move ten counts from the ＋2
        ' row to the ±0 row one at a time. Sliders 11 to 48 and their counts are untouched.
        TrackBar10.Value = "0"
    End Sub

    ''' <summary>
    ''' Raises the priority of numbers 1 to 10 by one step each, up to +5. As with B1, each change
    ''' that happens also runs trackC.
    ''' </summary>
    Private Sub B3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3.Click
        ' The check stops at +5, so a number already at the highest level is left unchanged and
        ' the others still move up.
        If TrackBar1.Value < 5 Then TrackBar1.Value += 1
        ' A slider already at +5 is skipped without stopping the rest. For example, one click on
        ' sliders at +5 and +4 leaves both at +5.
        If TrackBar2.Value < 5 Then TrackBar2.Value += 1
        If TrackBar3.Value < 5 Then TrackBar3.Value += 1
        If TrackBar4.Value < 5 Then TrackBar4.Value += 1
        If TrackBar5.Value < 5 Then TrackBar5.Value += 1
        If TrackBar6.Value < 5 Then TrackBar6.Value += 1
        If TrackBar7.Value < 5 Then TrackBar7.Value += 1
        If TrackBar8.Value < 5 Then TrackBar8.Value += 1
        If TrackBar9.Value < 5 Then TrackBar9.Value += 1
        ' Raising with B3 and then lowering with B1 returns a slider to its start only if neither
        ' click hit a limit. From +5, B3 leaves it at +5 and B1 then gives +4.
        If TrackBar10.Value < 5 Then TrackBar10.Value += 1
    End Sub

    ''' <summary>
    ''' Lowers the priority of numbers 11 to 20 by one step each, with the same -5 floor as B1.
    ''' </summary>
    Private Sub B4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B4.Click
        ' This uses the same floor as B1 but on sliders 11 to 20. For example, with TrackBar11 at
        ' -5 and TrackBar12 at 0, TrackBar11 stays put, TrackBar12 becomes -1, Label12 reads "－1"
        ' and one count moves from the ±0 row to the －1 row.
        If TrackBar11.Value > -5 Then TrackBar11.Value -= 1
        If TrackBar12.Value > -5 Then TrackBar12.Value -= 1
        If TrackBar13.Value > -5 Then TrackBar13.Value -= 1
        If TrackBar14.Value > -5 Then TrackBar14.Value -= 1
        If TrackBar15.Value > -5 Then TrackBar15.Value -= 1
        If TrackBar16.Value > -5 Then TrackBar16.Value -= 1
        If TrackBar17.Value > -5 Then TrackBar17.Value -= 1
        If TrackBar18.Value > -5 Then TrackBar18.Value -= 1
        If TrackBar19.Value > -5 Then TrackBar19.Value -= 1
        ' This handler ends with TrackBar20, so no number above 20 is changed by this button.
        If TrackBar20.Value > -5 Then TrackBar20.Value -= 1
    End Sub

End Class
