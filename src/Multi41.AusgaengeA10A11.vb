' Keeps three output value fields (the end of A10, and the start and end of A11) in step with the
' other outputs, and shows each value halved in a text box beside it. When RadioButton_L_N is
' unchecked, each handler finds the outputs whose phase setting differs from its own and copies
' its start and end values into them. The code pairs Aus1 with MAA8, Aus2 with MAA9, Aus3 with
' MAA10 and Aus4 with MAA11. The shared flag Kopieren_aktiv is set for the length of a copy pass,
' so a handler raised by a copied value does not start a pass of its own. Polarität_angleichen
' always runs before the first copy.
Partial Public Class Multi41
    Inherits System.Windows.Forms.Form

#Region "MAA im EM"

    Private Sub NumericUpDown_EndMAA10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_EndMAA10.ValueChanged
        ' Decimal divided by 2 gives a Decimal, which is turned into text in the current culture,
        ' so 9 shows as 4.5, or 4,5 under a German culture. This display update runs on every
        ' change, including changes made by another handler's copy pass.
        TextBox_EndVoltA10.Text = NumericUpDown_EndMAA10.Value / 2
        '************************************* MAA9 & 10 Überkreuz zu A Spann
        If RadioButton_L_N.Checked = False AndAlso Not Kopieren_aktiv Then
            ' The flag is set before any copy. Every assignment below raises the target's
            ' ValueChanged at once, and the flag stops that handler from copying back into A10 and
            ' starting an endless ping-pong. Copying only happens when RadioButton_L_N is
            ' unchecked.
            Kopieren_aktiv = True
            ' Called with 2 for A10 here and with 3 in both A11 handlers. The argument picks the
            ' source output whose polarity the targets take on before the values are written.
            Polarität_angleichen(2)
            ' Each block tests A10's own phase (Aus3) against one phase and looks for a partner on
            ' a different phase, checking Aus2, then Aus1, then Aus4. Only the first match inside
            ' a block is copied. The two blocks for the same own phase are separate Ifs, so both
            ' can fire. For example, with Aus3 = SpannungL1, Aus1 = SpannungL2 and Aus2 =
            ' SpannungL3, this block copies into A8 and the next one into A9.
            If Aus3 = SpannungL1 Then
                If Aus2 = SpannungL2 Then
                    ' Start is copied before end. Each assignment raises the target's ValueChanged
                    ' before the next line runs, but that handler copies nothing back into A10
                    ' while Kopieren_aktiv is set. For A11 this also raises EndMAA11.Minimum to the
                    ' new start plus one before the end is written. A value outside the target's
                    ' Minimum and Maximum would throw ArgumentOutOfRangeException, so
                    ' Polarität_angleichen has given the target A10's polarity.
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus1 = SpannungL2 Then
                    ' Aus1 is checked only after Aus2 has failed to match, so A9 takes precedence
                    ' over A8 when both sit on the same phase.
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus4 = SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If
            ' Runs after the L2 search above has finished. The partner here is sought on L3, so a
            ' second, different target can receive the same start and end values in the same pass.
            If Aus3 = SpannungL1 Then
                If Aus2 = SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus4 = SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If

            '*************************************
            If Aus3 = SpannungL2 Then
                ' The same two-step search for A10 on L2, with partners on L1 and then on L3,
                ' again checked in the order Aus2, Aus1, Aus4.
                If Aus2 = SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus4 = SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If
            If Aus3 = SpannungL2 Then
                If Aus2 = SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus4 = SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If

            '*************************************
            If Aus3 = SpannungL3 Then
                ' The same search for A10 on L3, with partners on L1 and then on L2. If Aus3
                ' matches none of SpannungL1 to SpannungL3, no block copies anything, but
                ' Polarität_angleichen has still run.
                If Aus2 = SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus4 = SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If
            If Aus3 = SpannungL3 Then
                If Aus2 = SpannungL2 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus1 = SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA10.Value
                ElseIf Aus4 = SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA10.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA10.Value
                End If
            End If

            ' Clearing the flag re-enables copy passes for the next user change. It stays set for
            ' the whole pass, so any handlers raised by the copies above have already returned by
            ' now.
            Kopieren_aktiv = False
        End If

    End Sub


    Private Sub NumericUpDown_AnMAA11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_AnMAA11.ValueChanged
        ' Same halved display as for the other fields, here for the start of A11.
        TextBox_AnVoltA11.Text = NumericUpDown_AnMAA11.Value / 2
        ' With RadioButton_A11_eins checked, the end of A11 must stay above the start. For
        ' example, a start of 4 sets the end's Minimum to 5. If the end currently holds 3, the
        ' control raises it to 5. That fires EndMAA11's handler before the flag is set below, so
        ' that handler may run a copy pass of its own first.
        If RadioButton_A11_eins.Checked = True Then
            NumericUpDown_EndMAA11.Minimum = NumericUpDown_AnMAA11.Value + 1
        Else
            ' Otherwise the end of A11 only has to be at least 1, whatever the start value is.
            NumericUpDown_EndMAA11.Minimum = 1
        End If
        '*************************** MAA 11
        If RadioButton_L_N.Checked = False AndAlso Not Kopieren_aktiv Then
            ' Guards the copy pass in the same way as in the A10 handler, and is cleared again
            ' after all six blocks.
            Kopieren_aktiv = True
            Polarität_angleichen(3)
            ' A11's own phase is Aus4. Partners are checked in the order Aus2, Aus3, Aus1, which
            ' differs from the A10 handler. Here A9 wins over A10, and A10 wins over A8, when they
            ' share a phase. The start is copied before the end. Writing EndMAA10 raises the A10
            ' handler, which updates TextBox_EndVoltA10 but copies nothing while the flag is set.
            If Aus4 = SpannungL1 Then
                If Aus2 = SpannungL2 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If
            ' A separate If from the block above, so a partner on L3 receives the values as well
            ' when one on L2 already has.
            If Aus4 = SpannungL1 Then
                If Aus2 = SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            '*************************************
            If Aus4 = SpannungL2 Then
                If Aus2 = SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            If Aus4 = SpannungL2 Then
                If Aus2 = SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            '*************************************
            If Aus4 = SpannungL3 Then
                If Aus2 = SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            If Aus4 = SpannungL3 Then
                If Aus2 = SpannungL2 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If

            End If

            ' Reset only after every block, so copies into A8, A9 or A10 have been made without
            ' any of their own passes running.
            Kopieren_aktiv = False
        End If


    End Sub

    Private Sub NumericUpDown_EndMAA11_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown_EndMAA11.ValueChanged
        ' Halved display of the end of A11. It also runs when the Minimum bump in the start
        ' handler pushes this value up.
        TextBox_EndVoltA11.Text = NumericUpDown_EndMAA11.Value / 2
        '*************************************
        If RadioButton_L_N.Checked = False AndAlso Not Kopieren_aktiv Then
            ' Same guard as the other handlers. When this handler is raised by a copy from A10 or
            ' from A11's start handler, the flag is already set and only the display above is
            ' updated.
            Kopieren_aktiv = True
            Polarität_angleichen(3)
            ' The search matches the start handler of A11 exactly: own phase Aus4, partner order
            ' Aus2, Aus3, Aus1, and up to two targets per own phase. Both start and end are copied
            ' even though only the end changed, so a target's start always ends up matching A11's
            ' start.
            If Aus4 = SpannungL1 Then
                If Aus2 = SpannungL2 Then
                    ' Writing AnMAA9 or the other partner's start first can raise that output's
                    ' own handler. That handler writes nothing back into A11 while Kopieren_aktiv
                    ' is set.
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            If Aus4 = SpannungL1 Then
                If Aus2 = SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            '*************************************
            If Aus4 = SpannungL2 Then
                If Aus2 = SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            ' Second search for A11 on L2, this time with partners on L3, run after the L1 search
            ' has finished.
            If Aus4 = SpannungL2 Then
                If Aus2 = SpannungL3 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If

            '*************************************
            If Aus4 = SpannungL3 Then
                If Aus2 = SpannungL1 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If
            End If
            ' Last search, for A11 on L3 with partners on L2. Like the others, it can add a second
            ' target to the one found by the L1 search just above.
            If Aus4 = SpannungL3 Then
                If Aus2 = SpannungL2 Then
                    NumericUpDown_AnMAA9.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA9.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus3 = SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA11.Value
                ElseIf Aus1 = SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA11.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA11.Value
                End If

            End If
            ' Ends the pass. The next user edit of any of these fields can start a new copy pass.
            Kopieren_aktiv = False
        End If

    End Sub
#End Region
End Class
