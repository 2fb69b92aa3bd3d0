' Keeps the start and end settings of outputs A9 and A10 in step with the rest of the form. Each
' handler shows half of the changed value in a matching text box, and a start handler can force
' the end value above the start. When RadioButton_L_N is not checked, the changed output's start
' and end values are copied onto each other output whose phase pairs with its own. Aus1 to Aus4
' are compared with SpannungL1 to SpannungL3, and the code treats them as the phase settings of
' A8, A9, A10 and A11. The shared flag Kopieren_aktiv is held for the whole copy pass, so partner
' handlers fired by the copies do not copy back.
Partial Public Class Multi41
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of A9's start value, whether typed by the user or copied in by another
    ''' handler. When the value is copied in, Kopieren_aktiv is already set, so only the display and
    ''' the end Minimum are updated.
    ''' </summary>
    Private Sub NumericUpDown_AnMAA9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_AnMAA9.ValueChanged
        ' The text is half of the Decimal value, converted implicitly to a string. A start of 7
        ' shows 3.5, written with the current culture's decimal separator.
        TextBox_AnVoltA9.Text = NumericUpDown_AnMAA9.Value / 2
        ' With the "eins" option the end must stay strictly above the start, so a start of 4 sets
        ' the end Minimum to 5.
        If RadioButton_A9_eins.Checked Then
            ' If the end value is below the new Minimum, NumericUpDown raises it to the Minimum,
            ' which fires the A9 end handler. Kopieren_aktiv is not set yet at this point, so that
            ' handler can run its own copy pass before this one starts.
            NumericUpDown_EndMAA9.Minimum = NumericUpDown_AnMAA9.Value + 1
        Else
            ' Without the "eins" option the end may go down to 1, whatever the start is.
            NumericUpDown_EndMAA9.Minimum = 1
        End If

        ' Copying happens only outside L-N mode and only in the outermost handler of a chain.
        ' Nested handlers fired by the copies below see the flag and skip this block.
        If RadioButton_L_N.Checked = False AndAlso Not Kopieren_aktiv Then
            ' Set before anything that changes other controls, so every handler reached from here,
            ' directly or through Polarität_angleichen, skips its copy pass.
            Kopieren_aktiv = True
            ' Called with 1 in both A9 handlers and with 2 in the A10 handler, always before any
            ' value is copied.
            Polarität_angleichen(1)
            ' Six blocks follow, one for each ordered pair of different phases: first A9's phase
            ' (Aus2), then the partner's phase. Within a block the ElseIf chain takes only the
            ' first match, in the order A8, A10, A11. The blocks are independent, so if Aus2 is
            ' L1, Aus1 is L2 and Aus3 is L3, the first block copies to A8 and the second to A10.
            ' If Aus2 matches no phase, nothing is copied.
            If Aus2 = SpannungL1 Then
                If Aus1 = SpannungL2 Then
                    ' The start is copied before the end. A partner's start handler can raise its
                    ' end Minimum, as the A10 handler below does, and the end copy that follows
                    ' sets the final value. Each value must lie within the partner's Minimum and
                    ' Maximum, otherwise NumericUpDown throws ArgumentOutOfRangeException. The
                    ' partner has A9's polarity from Polarität_angleichen, so they do.
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL2 Then
                    ' Setting A10 runs its ValueChanged handler, which copies nothing back into A9
                    ' while Kopieren_aktiv is set.
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            '///////////////    
            If Aus2 = SpannungL1 Then
                ' A9 on L1, partner on L3.
                If Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            '/////////////////////            
            If Aus2 = SpannungL2 Then
                ' A9 on L2, partner on L1.
                If Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            ''''''''''''''''  
            If Aus2 = SpannungL2 Then
                ' A9 on L2, partner on L3.
                If Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            '//////////////////////////////////////    
            If Aus2 = SpannungL3 Then
                ' A9 on L3, partner on L1.
                If Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            ''''''////////////////////////////// 
            If Aus2 = SpannungL3 Then
                ' A9 on L3, partner on L2.
                If Aus1 = SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            ' Clearing the flag lets the next user change start a copy pass again.
            Kopieren_aktiv = False
        End If
    End Sub

    ''' <summary>
    ''' Runs the same copy pass as the start handler but leaves the end Minimum alone. Both start
    ''' and end are copied, so a partner ends up with A9's full pair whichever of the two values
    ''' changed.
    ''' </summary>
    Private Sub NumericUpDown_EndMAA9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_EndMAA9.ValueChanged
        ' Uses the same half-value display as the start, so an end of 20 shows 10.
        TextBox_EndVoltA9.Text = NumericUpDown_EndMAA9.Value / 2
        ' Also reached through the Minimum change in the start handler while the flag is still
        ' clear. A start change that lifts the end therefore runs this copy pass as well.
        If RadioButton_L_N.Checked = False AndAlso Not Kopieren_aktiv Then
            Kopieren_aktiv = True
            Polarität_angleichen(1)
            ' Uses the same six phase-pair blocks as the start handler, in the same order, with
            ' the same first-match rule inside each block.
            If Aus2 = SpannungL1 Then
                If Aus1 = SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            '///////////////    
            If Aus2 = SpannungL1 Then
                If Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            '/////////////////////            
            If Aus2 = SpannungL2 Then
                If Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            ''''''''''''''''  
            If Aus2 = SpannungL2 Then
                If Aus1 = SpannungL3 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL3 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL3 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            '//////////////////////////////////////    
            If Aus2 = SpannungL3 Then
                If Aus1 = SpannungL1 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL1 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL1 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            ''''''////////////////////////////// 
            If Aus2 = SpannungL3 Then
                If Aus1 = SpannungL2 Then
                    NumericUpDown_AnMAA8.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA8.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus3 = SpannungL2 Then
                    NumericUpDown_AnMAA10.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA10.Value = NumericUpDown_EndMAA9.Value
                ElseIf Aus4 = SpannungL2 Then
                    NumericUpDown_AnMAA11.Value = NumericUpDown_AnMAA9.Value
                    NumericUpDown_EndMAA11.Value = NumericUpDown_EndMAA9.Value
                End If
            End If
            ' Re-enables copying once every matching partner holds A9's start and end.
            Kopieren_aktiv = False
        End If
    End Sub
    '/////////////////////////10-10//////////////////////////////

    Private Sub NumericUpDown_AnMAA10_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_AnMAA10.ValueChanged
        ' A10's counterpart of the A9 start handler: it updates the half-value display, then the
        ' end Minimum, then runs a guarded copy pass that uses Aus3 as its own phase setting.
        TextBox_AnVoltA10.Text = NumericUpDown_AnMAA10.Value / 2
        ' With RadioButton_A10_eins checked, a start of 10 sets the end Minimum to 11; otherwise
        ' the floor is 1.
        If RadioButton_A10_eins.Checked Then
            NumericUpDown_EndMAA10.Minimum = NumericUpDown_AnMAA10.Value + 1
        Else
            NumericUpDown_EndMAA10.Minimum = 1
        End If

        ' Uses the same guard as A9. When A9's handler copies into A10, this block is skipped, but
        ' A10's end Minimum above is still recomputed from the copied start.
        If RadioButton_L_N.Checked = False AndAlso Not Kopieren_aktiv Then
            Kopieren_aktiv = True
            ' Runs under the flag, like the A9 call, so handlers it fires here do not copy.
            Polarität_angleichen(2)
            ' Six blocks keyed on Aus3 follow, one per ordered pair of different phases. Within
            ' each block the first match wins, in the order A9, A8, A11, which differs from the
            ' A8, A10, A11 order in A9's handlers. For example, Aus3 on L1 with both Aus2 and Aus1
            ' on L2 copies only to A9.
            If Aus3 = SpannungL1 Then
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
            '/////////////////// 
            If Aus3 = SpannungL1 Then
                ' A10 on L1, partner on L3.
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
            '/////////////////            
            If Aus3 = SpannungL2 Then
                ' A10 on L2, partner on L1.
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
                ' A10 on L2, partner on L3.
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
            '/////////////////////////////////////////////////////////////////////
            If Aus3 = SpannungL3 Then
                ' A10 on L3, partner on L1.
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
            '/////////////////////////////////////////
            If Aus3 = SpannungL3 Then
                ' A10 on L3, partner on L2.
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
            ' Re-enables copying once every matching partner holds A10's start and end.
            Kopieren_aktiv = False
        End If
    End Sub

End Class
