' Switches the voltage display of the Multi41 form between phase-to-neutral and phase-to-phase
' measurement, and in phase-to-phase mode aligns the start and end settings of the outputs that
' carry phase voltages. Neutral mode only rewrites the three row captions and hides Label8.
' Phase-to-phase mode rewrites the captions, may show Label8 depending on the device type, and
' raises Kopieren_aktiv. It then calls Polarität_angleichen for indices 0 to 3. Finally it runs a
' fixed sequence of copy blocks that move An/End values between the NumericUpDown pairs numbered 8
' to 11, according to which of SpannungL1 to SpannungL3 the shared settings Aus1 to Aus4 hold.
Partial Public Class Multi41
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label159, Label160 and Label161 caption the three measured voltages. Both branches of the
    ''' handler below write all three captions, so whatever text the designer gives them is replaced
    ''' the first time the radio button changes state.
    ''' </summary>
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label8 is hidden in phase-to-neutral mode. In phase-to-phase mode it is shown only when the
    ''' device type is 2.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' CheckedChanged is raised both when this button becomes checked and when it becomes unchecked
    ''' because another button in its group was chosen. That is why the Else branch is the
    ''' phase-to-phase path. The handler reads D2XX_Unit_NET only at the moment it runs, so later
    ''' changes to Aus1 to Aus4 are not applied until the button toggles again.
    ''' </summary>
    Private Sub RadioButton_L_N_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_L_N.CheckedChanged
        ' The neutral branch changes only captions and Label8 visibility. No NumericUpDown value
        ' and no polarity is touched, so leaving phase-to-phase mode keeps the values copied
        ' there.
        If RadioButton_L_N.Checked = True Then
            Label159.Text = "L1-N"
            Label160.Text = "L2-N"
            Label161.Text = "L3-N"
            Label8.Visible = False
        Else
            Label159.Text = "L1-L2"
            Label160.Text = "L2-L3"
            Label161.Text = "L3-L1"
            ' For any device type other than 2, Label8 is left with whatever visibility it already
            ' had. For example, switching from neutral mode leaves it hidden.
            If D2XX_Unit_NET.Gerätetyp = 2 Then
                Label8.Visible = True
            End If
            ' The flag stays True from here through the polarity step and every copy below, and it
            ' is set back only after the last copy block.
            Kopieren_aktiv = True
            ' All four calls complete before the first Value assignment. The copy blocks therefore
            ' have to stay after this loop.
            For Quelle As Integer = 0 To 3
                Polarität_angleichen(Quelle)
            Next
            ' Aus1 to Aus4 correspond to the pairs 8 to 11 in order, each pair being
            ' NumericUpDown_AnMAA and NumericUpDown_EndMAA. Each block names a source output and
            ' the phase it measures, then checks the other outputs in a fixed order for a second
            ' phase. Only the first match receives the source's start and end values, because of
            ' the ElseIf chain. This first pair of blocks handles Aus1 on SpannungL1.
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then
                    ' Assigning NumericUpDown.Value outside the target's Minimum..Maximum throws
                    ' ArgumentOutOfRangeException. Polarität_angleichen above has given each output
                    ' that may receive a copy the polarity of its source, so it accepts the values.
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
                End If
            End If
            ' This block is independent of the block above. When Aus1 is on L1, one output on L2
            ' and one output on L3 can therefore both be filled from pair 8 in the same pass.
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
                End If
            End If

            ' Aus1 measuring SpannungL2. Targets are an output on L1 in this block and an output
            ' on L3 in the next, checked in the order Aus2, Aus3, Aus4.
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
                End If
            End If
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
                End If
            End If


            ' Aus1 measuring SpannungL3. These are the last blocks that read pair 8 as the source,
            ' although later blocks may still write into pair 8.
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
                End If
            End If
            If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA8.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA8.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA8.Value
                End If
            End If


            ' From here the source is pair 9 (Aus2), and the targets are checked in the order
            ' Aus1, Aus3, Aus4. Pair 9 may already have been overwritten by the Aus1 blocks above,
            ' so the value copied on can be pair 8's original rather than pair 9's own.
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then
                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If

            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then
                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            ' Example with Aus1 on L1, Aus2 on L2, Aus3 on L3, and Aus4 on none of the three; pair
            ' 8 holds A/B, pair 9 C/D, pair 10 E/F. The block at 27 sets pair 9 to A/B, and the
            ' block at 42 sets pair 10 to A/B. This block copies pair 9, which is now A/B, back
            ' into pair 8, and the next block copies A/B into pair 10 again.
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then
                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            ' Aus2 measuring SpannungL2, with the target on L3 checked in the order Aus1, Aus3,
            ' Aus4. In the running example Aus1 fails the test, so Aus3 is the output that
            ' receives the values.
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then
                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If

            ' Aus2 measuring SpannungL3. Targets are an output on L1 in this block and an output
            ' on L2 in the next.
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then
                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then
                If D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If


            ' From here the source is pair 10 (Aus3), and the targets are checked in the order
            ' Aus2, Aus1, Aus4. This order differs from the Aus2 section, so when two outputs
            ' measure the same phase, which of them is filled depends on which section runs.
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If

            ' Aus3 measuring SpannungL2. Targets are an output on L1 in this block and an output
            ' on L3 in the next.
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If


            ' In the running example this block finds Aus3 on L3 and Aus1 on L1, and copies pair
            ' 10, which is now A/B, into pair 8. The next block copies the same values into pair
            ' 9. All three phase outputs end on A/B, C through F are gone, and pair 11 is
            ' untouched.
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If
            If D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If

            ' From here the source is pair 11 (Aus4), and the targets are checked in the order
            ' Aus2, Aus3, Aus1. This is the last section, so any value it writes is not
            ' overwritten later in the same pass.
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL1 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            ' Aus4 measuring SpannungL2. Targets are an output on L1 in this block and an output
            ' on L3 in the next.
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL2 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            ' Aus4 measuring SpannungL3. If no output holds any of SpannungL1 to SpannungL3, every
            ' block in the handler is skipped, and only the polarity step above has changed
            ' anything.
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If
            If D2XX_Unit_NET.Aus4 = D2XX_Unit_NET.SpannungL3 Then
                If D2XX_Unit_NET.Aus2 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus3 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf D2XX_Unit_NET.Aus1 = D2XX_Unit_NET.SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If
            ' The flag is cleared only after the final copy block, so none of the assignments
            ' above run with it False.
            Kopieren_aktiv = False
        End If
    End Sub

End Class
