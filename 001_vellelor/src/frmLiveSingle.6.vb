' Simulates the random parts of a match and works out the points it awards. GetWinType turns a
' numbered shot code and a skill value into a WinInfo of shot label and error flag. UpdateStrategy
' pushes the two ratings Strategy1 and Strategy2 in opposite directions. UpdateEnergy and
' RechargeEnergy lower and raise Energy1 and Energy2. These four methods share the random source
' ran and read the per-side arrays a and b, and the last three write their results straight to the
' form's labels. CalculateRankingPoint loads each player's recent results through dOOdads queries
' to set WinnerPoint and LoserPoint, and the three strategy checkboxes decide which SkillType
' cases of UpdateStrategy may change the ratings.
Imports MyGeneration.dOOdads
Partial Public Class frmLiveSingle
    Inherits System.Windows.Forms.Form

    ' Declarations

    '*** Generate match

    Private Structure WinInfo
        ''' <summary>
        ''' WinType is only ever set to "Smash", "Clear", "Net" or "Other" by GetWinType. ErrorType
        ''' is 0 for a clean shot, 1 for codes 8 and 9, and 2 only from the random second roll of
        ''' code 7.
        ''' </summary>
        Dim WinType As String
        Dim ErrorType As Integer
    End Structure
    Private Structure H2H
        ''' <summary>
        ''' Every field of this head-to-head record is a String, including the start date and the
        ''' score.
        ''' </summary>
        Dim TournamentName As String
        Dim StartDate As String
        Dim RoundName As String
        Dim CountryName As String
        Dim PlayerName As String
        Dim Score As String
    End Structure
    ''' <summary>
    ''' Maps a shot code Type to a WinInfo. Only codes 2, 5 and 6 read Skill, and they split at
    ''' above 5 versus 5 or below, so a Skill of exactly 5 counts as low. Codes 1, 3, 7 and 10 roll
    ''' ran.Next(1, 11), a whole number from 1 to 10, so each comparison below picks a fixed share
    ''' of those ten outcomes.
    ''' </summary>
    Private Function GetWinType(ByVal Skill As Integer, ByVal Type As Integer) As WinInfo
        ' 3: Net (Left)
        ' 1: Smash/Other (Left)
        ' 2: Smash/Clear (Left)
        ' 4: Net (Right)
        ' 5: Clear (Right)
        ' 6: Smash (Right)

        ' 7: Net (Error remove the ball to left or right side)
        ' 8: Foot Fault (Left)
        ' 9: Foot Fault (Right)
        ' 10: Clear (Left)

        ' Skill < 5: Clear => Other
        ' Skill > 5: Smash => Other or Clear => Smash

        Dim WinInfo1 As WinInfo
        Dim ran1 As Integer
        ' Every case sets both fields of WinInfo1, so no field is returned at its default value.
        Select Case Type
            Case 1
                ' Rolls 1, 2, 3, 8, 9 and 10 give "Smash", six outcomes in ten, and rolls 4 to 7
                ' give "Other".
                ran1 = ran.Next(1, 11)
                If (ran1 > 7) OrElse (ran1 < 4) Then
                    WinInfo1.WinType = "Smash"
                Else
                    WinInfo1.WinType = "Other"
                End If
                WinInfo1.ErrorType = 0
            Case 2
                ' Code 2 never yields "Other": a Skill of 6 or more gives "Smash", and anything
                ' lower gives "Clear".
                If Skill > 5 Then WinInfo1.WinType = "Smash" Else WinInfo1.WinType = "Clear"
                WinInfo1.ErrorType = 0
            Case 3
                ' Rolls 6 to 10 give "Net", so exactly half of the outcomes.
                ran1 = ran.Next(1, 11)
                If ran1 > 5 Then WinInfo1.WinType = "Net" Else WinInfo1.WinType = "Other"
                WinInfo1.ErrorType = 0
            Case 4
                ' Code 4 is fixed: always "Net", with no roll and no skill check.
                WinInfo1.WinType = "Net"
                WinInfo1.ErrorType = 0
            Case 5
                ' A Skill of 5 or lower gives "Other" instead of "Clear".
                If Skill > 5 Then WinInfo1.WinType = "Clear" Else WinInfo1.WinType = "Other"
                WinInfo1.ErrorType = 0
            Case 6
                ' Same split as code 5, but the high-skill result is "Smash".
                If Skill > 5 Then WinInfo1.WinType = "Smash" Else WinInfo1.WinType = "Other"
                WinInfo1.ErrorType = 0
            Case 7
                ' Code 7 uses two independent rolls. The first gives "Net" on 1, 2, 8, 9 or 10
                ' (half the time), and the second sets ErrorType 2 on 1, 9 or 10 (three times in
                ' ten). Every pairing of label and error can therefore come back.
                ran1 = ran.Next(1, 11)
                If (ran1 > 7) OrElse (ran1 < 3) Then WinInfo1.WinType = "Net" Else WinInfo1.WinType = "Other"
                ran1 = ran.Next(1, 11)
                If (ran1 > 8) OrElse (ran1 < 2) Then WinInfo1.ErrorType = 2 Else WinInfo1.ErrorType = 0
            Case 8
                ' Codes 8 and 9 are handled alike: always "Other" with ErrorType 1, with no roll
                ' and no skill check.
                WinInfo1.WinType = "Other"
                WinInfo1.ErrorType = 1
            Case 9
                WinInfo1.WinType = "Other"
                WinInfo1.ErrorType = 1
            Case 10
                ' Same 1, 2, 8, 9, 10 split as the first roll of code 7: "Clear" half the time,
                ' and never an error.
                ran1 = ran.Next(1, 11)
                If (ran1 > 7) OrElse (ran1 < 3) Then WinInfo1.WinType = "Clear" Else WinInfo1.WinType = "Other"
                WinInfo1.ErrorType = 0
            Case Else
                ' Any code outside 1 to 10, including 0 and negatives, falls back to a plain
                ' "Other" with no error instead of failing.
                WinInfo1.WinType = "Other"
                WinInfo1.ErrorType = 0
        End Select

        Return WinInfo1
    End Function

    ''' <summary>
    ''' Moves Strategy1 and Strategy2 in steps of 1 plus ran.NextDouble(), that is from 1 up to just
    ''' under 2. A step only happens while the value is inside plus or minus 9, and anything that
    ''' reaches plus or minus 10 is clamped to 9.9 or -9.9, so values that start inside that range
    ''' stay inside it. For example, 8.5 plus 1.7 gives 10.2, which is stored as 9.9, while 9.3 is
    ''' not raised at all. Whether sc1 differs from xSc1 chooses the direction.
    ''' </summary>
    Private Sub UpdateStrategy(ByVal Strategy As Integer, ByVal SkillType As Integer)
        ' When PickID is 0, the Strategy and SkillType arguments are ignored and the two-roll
        ' change below always runs.
        If PickID = 0 Then
            Dim ran1, ran2 As Integer
            ' ran1 and ran2 are each 1 to 10. The raise needs ran1 from 4 to 10 and the drop needs
            ' ran1 from 1 to 7, and each also needs ran2 to differ, so each fires 63 times in 100.
            ' Both fire when ran1 is 4 to 7, and neither fires when the two rolls match.
            ran1 = ran.Next(1, 11)
            ran2 = ran.Next(1, 11)
            ' When sc1 differs from xSc1, side 1 is favoured: Strategy1 may rise and Strategy2 may
            ' fall. Otherwise side 2 is favoured in the same way.
            If sc1 <> xSc1 Then
                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                    If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                    If Strategy1 >= 10 Then Strategy1 = 9.9
                End If
                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                    If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                    If Strategy2 <= -10 Then Strategy2 = -9.9
                End If
            Else
                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                    If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                    If Strategy2 >= 10 Then Strategy2 = 9.9
                End If
                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                    If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                    If Strategy1 <= -10 Then Strategy1 = -9.9
                End If
            End If
        Else
            ' Strategy 0 with a nonzero PickID uses the same two-roll change, but SkillType
            ' decides which checkbox, if any, must be ticked for it to run.
            If Strategy = 0 Then
                Dim ran1, ran2 As Integer
                ran1 = ran.Next(1, 11)
                ran2 = ran.Next(1, 11)
                ' SkillType 1 needs chk_strategy1, 3 and 4 need chk_strategy2, and 5 and 6 need
                ' chk_strategy3; with that box clear, these cases change nothing. Case Else covers
                ' 0, 7 and above, and negatives, with no checkbox test, so it always runs.
                Select Case SkillType
                    Case 1
                        If chk_strategy1.Checked Then
                            If sc1 <> xSc1 Then
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    Case 2
                        If chk_strategy1.Checked Then
                            ' For SkillType 2 the checkbox changes the rule instead of gating it.
                            ' With the box ticked, side 1 is favoured only when sc1 differs from
                            ' xSc1 and a(2) is above 5; with it clear, only when they differ and
                            ' a(2) is below 6. Every other combination favours side 2, so this
                            ' case always moves the ratings. With sc1 differing and a(2) = 7, a
                            ' ticked box raises Strategy1, but a clear box raises Strategy2.
                            If (sc1 <> xSc1) And (a(2) > 5) Then
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        Else
                            If (sc1 <> xSc1) And (a(2) < 6) Then
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    Case 3, 4
                        If chk_strategy2.Checked Then
                            If sc1 <> xSc1 Then
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    Case 5, 6
                        If chk_strategy3.Checked Then
                            If sc1 <> xSc1 Then
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                    If Strategy1 >= 10 Then Strategy1 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                    If Strategy2 <= -10 Then Strategy2 = -9.9
                                End If
                            Else
                                If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                    If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                    If Strategy2 >= 10 Then Strategy2 = 9.9
                                End If
                                If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                    If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                    If Strategy1 <= -10 Then Strategy1 = -9.9
                                End If
                            End If
                        End If
                    Case Else
                        If sc1 <> xSc1 Then
                            If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                            End If
                            If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            End If
                        Else
                            If (ran1 > 3) AndAlso (ran1 <> ran2) Then
                                If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                            End If
                            If (ran1 < 8) AndAlso (ran1 <> ran2) Then
                                If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            End If
                        End If
                End Select
            Else
                ' Any other Strategy uses one roll and moves both ratings together, one up and one
                ' down, instead of using the independent 63-in-100 gates.
                Dim ran1 As Integer
                ran1 = ran.Next(1, 11)
                ' Strategy values other than 1, 2 and 3 match no case and leave both ratings
                ' unchanged, although the labels below are still refreshed.
                Select Case Strategy
                    Case 1
                        ' Case 1, when sc1 differs from xSc1: if the roll equals a(1) or a(2),
                        ' side 2 gains. Failing that, side 1 gains if a(1) or a(2) is above 5;
                        ' otherwise nothing moves. With a(1) = 7 and a(2) = 3, a roll of 3 raises
                        ' Strategy2 and a roll of 5 raises Strategy1. The Else branch mirrors this
                        ' with b and the roles swapped.
                        If sc1 <> xSc1 Then
                            If (ran1 = a(1)) OrElse (ran1 = a(2)) Then
                                If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                                If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            ElseIf (a(1) > 5) OrElse (a(2) > 5) Then
                                If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                                If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            End If
                        Else
                            If (ran1 = b(1)) OrElse (ran1 = b(2)) Then
                                If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                                If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            ElseIf (b(1) > 5) OrElse (b(2) > 5) Then
                                If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                                If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            End If
                        End If
                    Case 2
                        If sc1 <> xSc1 Then
                            ' Case 2 tests in the same way on a(4), a(5) and a(7), and its mirror
                            ' branch on b(4), b(5) and b(7).
                            If (ran1 = a(5)) OrElse (ran1 = a(4)) OrElse (ran1 = a(7)) Then
                                If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                                If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            ElseIf (a(4) > 5) OrElse (a(5) > 5) OrElse (a(7) > 5) Then
                                If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                                If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            End If
                        Else
                            If (ran1 = b(4)) OrElse (ran1 = b(5)) OrElse (ran1 = b(7)) Then
                                If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                                If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            ElseIf (b(4) > 5) OrElse (b(5) > 5) OrElse (b(7) > 5) Then
                                If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                                If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            End If
                        End If
                    Case 3
                        If sc1 <> xSc1 Then
                            ' Case 3 matches the roll against indexes 2, 5 and 6. Its fallback
                            ' favours the side when index 2 is below 6 or index 5 or 6 is above 5.
                            ' With a(2) = 4, a(5) = 3 and a(6) = 2, a roll of 9 matches nothing,
                            ' and a(2) below 6 raises Strategy1.
                            If (ran1 = a(2)) OrElse (ran1 = a(5)) OrElse (ran1 = a(6)) Then
                                If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                                If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            ElseIf (a(2) < 6) OrElse (a(5) > 5) OrElse (a(6) > 5) Then
                                If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                                If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            End If
                        Else
                            If (ran1 = b(2)) OrElse (ran1 = b(5)) OrElse (ran1 = b(6)) Then
                                If Strategy1 < 9 Then Strategy1 = Strategy1 + 1 + ran.NextDouble()
                                If Strategy1 >= 10 Then Strategy1 = 9.9
                                If Strategy2 > -9 Then Strategy2 = Strategy2 - 1 - ran.NextDouble()
                                If Strategy2 <= -10 Then Strategy2 = -9.9
                            ElseIf (b(2) < 6) OrElse (b(5) > 5) OrElse (b(6) > 5) Then
                                If Strategy2 < 9 Then Strategy2 = Strategy2 + 1 + ran.NextDouble()
                                If Strategy2 >= 10 Then Strategy2 = 9.9
                                If Strategy1 > -9 Then Strategy1 = Strategy1 - 1 - ran.NextDouble()
                                If Strategy1 <= -10 Then Strategy1 = -9.9
                            End If
                        End If
                End Select
            End If
        End If
        ' Math.Round returns a Double that is converted to text for the label. Midpoints round to
        ' even, so 2.25 is shown as 2.2.
        lbl_StrategyRate1.Text = Math.Round(Strategy1, 1)
        lbl_StrategyRate2.Text = Math.Round(Strategy2, 1)
    End Sub
    ''' <summary>
    ''' Lowers Energy1 and Energy2 by separate random amounts, using a(6) and b(6), and sets no
    ''' lower bound on either.
    ''' </summary>
    Private Sub UpdateEnergy()
        Dim value As Double
        value = ran.NextDouble()
        Dim S_1 As Double
        ' NextDouble is below 1, so rounding to one decimal yields 0.0 to 1.0, and only 0.1 to 0.5
        ' get the extra 1 - a(6)/10; the / operator divides as floating point, so a(6) = 7 gives
        ' 0.7. With a(6) = 7, a draw of 0.34 rounds to 0.3 and drains 0.6. A draw of 0.8 drains
        ' 0.8, and a draw under 0.05 rounds to 0 and drains nothing.
        S_1 = Math.Round(value, 1)
        If (S_1 > 0) AndAlso (S_1 < 0.6) Then S_1 = S_1 + (1 - (a(6) / 10))
        Energy1 = Energy1 - S_1
        ' The label shows a rounded whole percentage while Energy1 keeps its fraction, so small
        ' drains still add up.
        lbl_Energy1.Text = Math.Round(Energy1) & "%"

        ' Side 2 gets its own draw and uses b(6) in place of a(6).
        value = ran.NextDouble()
        Dim S_2 As Double
        S_2 = Math.Round(value, 1)
        If (S_2 > 0) AndAlso (S_2 < 0.6) Then S_2 = S_2 + (1 - (b(6) / 10))
        Energy2 = Energy2 - S_2
        lbl_Energy2.Text = Math.Round(Energy2) & "%"
    End Sub
    ''' <summary>
    ''' Raises each energy with its own roll. A rounded draw of 0.1 to 0.6 adds three tenths of a(6)
    ''' plus the draw itself, and 0.0 or 0.7 to 1.0 add nothing, so about six draws in ten give a
    ''' refill. With a(6) = 7 and a draw of 0.43, R_1 is 0.4 and Energy1 gains 2.1 + 0.4 = 2.5.
    ''' Nothing caps the result.
    ''' </summary>
    Private Sub RechargeEnergy()
        Dim value As Double
        value = ran.NextDouble()
        Dim R_1 As Double
        R_1 = Math.Round(value, 1)
        If (R_1 > 0) AndAlso (R_1 < 0.7) Then Energy1 = Energy1 + ((a(6) / 10) * 3) + R_1
        lbl_Energy1.Text = Math.Round(Energy1) & "%"

        value = ran.NextDouble()
        Dim R_2 As Double
        R_2 = Math.Round(value, 1)
        If (R_2 > 0) AndAlso (R_2 < 0.7) Then Energy2 = Energy2 + ((b(6) / 10) * 3) + R_2
        lbl_Energy2.Text = Math.Round(Energy2) & "%"
    End Sub
    ''' <summary>
    ''' Works out WinnerPoint and LoserPoint from recent results. It picks the winner's and loser's
    ''' arrays and builds a date window ending at the current tournament. It then loads each
    ''' player's ten highest Points rows through V_RankDetails and averages them. Each field is
    ''' written only when its new figure beats the value taken from index 10 of the matching array;
    ''' otherwise it keeps what it held.
    ''' </summary>
    Private Sub CalculateRankingPoint()
        ' Logic to calculate the point

        Dim wType As String
        Dim eName, sDate As String
        Dim Rank As New V_RankDetails
        Dim rankl As New V_RankDetails
        Dim wPointID, lPointID As Int32
        Dim wID, wEvents, wPoint As Int32
        Dim lID, lEvents, lPoint As Int32

        ' When WinID equals lID1, a supplies the winner and b the loser; any other WinID swaps
        ' them. Indexes 8, 9 and 10 fill the PointID, ID and Events variables of each side.
        If WinID = lID1 Then
            wPointID = a(8)
            wID = a(9)
            wEvents = a(10)
            lPointID = b(8)
            lID = b(9)
            lEvents = b(10)
        Else
            wPointID = b(8)
            wID = b(9)
            wEvents = b(10)
            lPointID = a(8)
            lID = a(9)
            lEvents = a(10)
        End If

        ' Only rows whose Events equals this literal are counted, for both players.
        wType = "MS"
        ' 1 year = 365 days
        Dim intervalParam As DateInterval = DateInterval.Day
        ' The lower bound is 366 days before the tournament start, one day more than the 365 noted
        ' above.
        Dim numberParam As Double = -365 - 1
        Dim tDate As String
        ' tDate converts StartDate through DisplayDate and CDate, shifts it, formats it as
        ' dd-MMM-yyyy and then passes it to SQLiteDate. The upper bound sDate is StartDate as
        ' stored, with no conversion.
        tDate = DateAdd(intervalParam, numberParam, CDate(DisplayDate(CurrentTournament.StartDate)))
        tDate = Format(CDate(tDate), "dd-MMM-yyyy")
        tDate = SQLiteDate(tDate)

        sDate = CurrentTournament.StartDate

        Dim wCount, lcount As Integer
        Dim wPerson, lperson As Integer
        Dim wr, lr As Integer

        ' Totals and counts start at zero, so a skipped or empty query leaves that player with no
        ' points.
        wPerson = 0
        lperson = 0
        wr = 0
        lr = 0
        wCount = 0
        lcount = 0
        ' A PointID of 999999 or an ID of 0 skips that player's query entirely.
        If wPointID <> 999999 Then
            If wID <> 0 Then
                ' Consider 10 best results in the recent year by the first
                With Rank
                    ' The filter is CompletedDate >= tDate AND CompletedDate <= sDate AND ID = wID
                    ' AND Events = wType. TearOff adds a second condition on the same column, and
                    ' that is how both date bounds apply.
                    .ConnectionString = dbConn
                    .Where.CompletedDate.Value = tDate
                    .Where.CompletedDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
                    With .Where.TearOff.CompletedDate
                        .Value = sDate
                        .Operator = WhereParameter.Operand.LessThanOrEqual
                    End With
                    With .Where.ID
                        .Conjuction = WhereParameter.Conj.AndOp
                        .Value = wID
                        .Operator = WhereParameter.Operand.Equal
                    End With
                    With .Where.Events
                        .Conjuction = WhereParameter.Conj.AndOp
                        .Value = wType
                        .Operator = WhereParameter.Operand.Equal
                    End With
                    ' With ID and Events fixed by the filter, only the Points DESC ordering
                    ' matters, so Top 10 keeps the ten highest Points in the window.
                    .Query.AddOrderBy("Events")
                    .Query.AddOrderBy("ID")
                    .Query.AddOrderBy("Points", WhereParameter.Dir.DESC)
                    .Query.Top = 10
                    .Query.Load()

                    ' RowCount is between 0 and 10, and Rewind puts the cursor on the first row
                    ' before the loop adds Points into wPerson.
                    If .RowCount > 0 Then
                        wCount = .RowCount
                        .Rewind()
                        Do While Not .EOF
                            wPerson = wPerson + .Points
                            .MoveNext()
                        Loop
                    End If
                End With
            End If
        End If
        If lPointID <> 999999 Then
            If lID <> 0 Then
                ' Consider 10 best results in the recent year for the second guy
                With rankl
                    ' Same query for the loser, using lID and filling lperson and lcount.
                    .ConnectionString = dbConn
                    .Where.CompletedDate.Value = tDate
                    .Where.CompletedDate.Operator = WhereParameter.Operand.GreaterThanOrEqual
                    With .Where.TearOff.CompletedDate
                        .Value = sDate
                        .Operator = WhereParameter.Operand.LessThanOrEqual
                    End With
                    With .Where.ID
                        .Conjuction = WhereParameter.Conj.AndOp
                        .Value = lID
                        .Operator = WhereParameter.Operand.Equal
                    End With
                    With .Where.Events
                        .Conjuction = WhereParameter.Conj.AndOp
                        .Value = wType
                        .Operator = WhereParameter.Operand.Equal
                    End With
                    .Query.AddOrderBy("Events")
                    .Query.AddOrderBy("ID")
                    .Query.AddOrderBy("Points", WhereParameter.Dir.DESC)
                    .Query.Top = 10
                    .Query.Load()

                    If .RowCount > 0 Then
                        lcount = .RowCount
                        .Rewind()
                        Do While Not .EOF
                            lperson = lperson + .Points
                            .MoveNext()
                        Loop
                    End If
                End With
            End If
        End If

        ' Calculate the point of the winner
        If wPerson = 0 AndAlso lperson = 0 Then
            ' With no points for either player, the winner gets a flat 2.
            wr = 2
        ElseIf wPerson = 0 Then
            ' A winner with no points gets 1 plus a hundredth of the loser's total, so an lperson
            ' of 340 gives 4.4.
            wr = 1 + (lperson / 100)
        Else
            ' Otherwise the winner gets their average plus a hundredth of the loser's total: 900
            ' over 10 rows with an lperson of 420 gives 90 + 4.2 = 94.2. wCount is at least 1
            ' here, since a nonzero sum needs rows. Because wr is an Integer, the Double result is
            ' rounded on assignment, so 94.2 is stored as 94 and 4.4 as 4, with halves going to
            ' the even neighbour.
            wr = (wPerson / wCount) + (lperson / 100)
        End If

        ' Calculate the point of the loser
        If lperson > 0 Then
            ' The loser gets the plain average of their own rows, rounded into the Integer in the
            ' same way; lcount is at least 1 whenever lperson is positive, and lr stays 0
            ' otherwise.
            lr = (lperson / lcount)
        End If

        ' Each point is written only when it beats wEvents or lEvents. An lr of 0 never beats a
        ' threshold of zero or more, so LoserPoint then keeps its earlier value.
        If wr > wEvents Then WinnerPoint = wr
        If lr > lEvents Then LoserPoint = lr
    End Sub

    ''' <summary>
    ''' The three strategy boxes enforce a limit of two: whichever box is ticked third shows the
    ''' message and is unticked again. This one reacts to Click, and setting Checked in code does
    ''' not raise Click, so the handler is not re-entered.
    ''' </summary>
    Private Sub chk_strategy1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_strategy1.Click
        If chk_strategy2.Checked AndAlso chk_strategy3.Checked AndAlso chk_strategy1.Checked Then
            MsgBox("You can select at most 2 strategies for each interval.", MsgBoxStyle.Information, "User Control")
            chk_strategy1.Checked = False
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Setting Checked to False raises CheckedChanged again, but the box is then clear, so the test
    ''' fails and the handler ends at once.
    ''' </summary>
    Private Sub chk_strategy2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_strategy2.CheckedChanged
        If chk_strategy1.Checked AndAlso chk_strategy3.Checked AndAlso chk_strategy2.Checked Then
            MsgBox("You can select at most 2 strategies for each interval.", MsgBoxStyle.Information, "User Control")
            chk_strategy2.Checked = False
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Handles the third box in the same way as the chk_strategy2 handler; unticking a box never
    ''' brings up the message.
    ''' </summary>
    Private Sub chk_strategy3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_strategy3.CheckedChanged
        If chk_strategy1.Checked AndAlso chk_strategy2.Checked AndAlso chk_strategy3.Checked Then
            MsgBox("You can select at most 2 strategies for each interval.", MsgBoxStyle.Information, "User Control")
            chk_strategy3.Checked = False
            Exit Sub
        End If
    End Sub

End Class
