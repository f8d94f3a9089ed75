''' <summary>
''' StatsBar keeps the level, health, coin, diamond and ammo readouts in step with the shared values
''' on MainForm, and ends a game either when health falls to zero or when the stop button is
''' pressed. Both end paths stop every block's timers, empty NewGame.InGameBlocks, switch off the
''' game timers, remove the three bars NewGame created and dock MainForm.newResults into the emptied
''' game container. They then call ExtraReward, which reads the mode from NewGame.cmbGameMode, adds
''' mode bonuses and zeroes the per-game counters. The pause button uses its own text as state,
''' where "II" means the game is running.
''' </summary>
Public Class StatsBar

    ''' <summary>
    ''' Every readout is read from MainForm at call time, so it shows whatever was changed before
    ''' the call.
    ''' </summary>
    Sub UpdateValues()
        lblLevel.Text = MainForm.myLevel

        ' Clamping first keeps Healthbar.Value from being set above Healthbar.Maximum in the last
        ' branch.
        If MainForm.myHealthValue > MainForm.myHealthMax Then
            MainForm.myHealthValue = MainForm.myHealthMax
        End If
        ' A separate If, so health clamped above is still shown by the last branch.
        If MainForm.myHealthValue <= 0 Then
            ' The three bars are detached from AccessControl before GameContainer is cleared, so
            ' the results panel added below ends up as the only control in the container.
            MainForm.AccessControl.Controls.Remove(NewGame.newStats)                                    'Retrieves Reference from NewGame.vb and removes stats bar
            MainForm.AccessControl.Controls.Remove(NewGame.newExperienceBar)                            'Retrieves Reference from NewGame.vb and removes exp bar
            MainForm.AccessControl.Controls.Remove(NewGame.newActionBar)
            MainForm.GameContainer.Controls.Clear()

            ' Each block's timers are paused before the list is cleared, because once the list is
            ' empty nothing here can reach those blocks to stop them.
            For Each newBlock As ColourBlock In NewGame.InGameBlocks
                newBlock.PauseTimers()
            Next
            NewGame.InGameBlocks.Clear()

            'Light reset
            MainForm.GameTimer.Enabled = False                                                          'Pause the colour change timer
            ' These timers are also switched off, so no countdown or death tick fires while the
            ' results are showing.
            MainForm.CountdownTimer.Enabled = False
            MainForm.DeathTimer.Enabled = False
            NewGame.DeathTime.Enabled = False
            MainForm.MenuContainer.Enabled = True

            MainForm.newResults.Dock = DockStyle.Fill
            MainForm.newResults.Show()
            MainForm.GameContainer.Controls.Add(MainForm.newResults)

            ' ExtraReward runs before the experience check below, so bonus experience can cause
            ' the level-up on this same death.
            ExtraReward()

            ' Health is refilled here so the next game starts at full health.
            MainForm.myHealthValue = MainForm.myHealthMax
            lblHealth.Text = MainForm.myHealthValue
            Healthbar.Maximum = MainForm.myHealthMax
            Healthbar.Value = MainForm.myHealthValue

            ' Overflow carries into the new level: 250 experience against a maximum of 200 gives
            ' one level and leaves 50. Only one level is gained per pass, even if the leftover is
            ' still above the maximum.
            If MainForm.myCurrentExp >= MainForm.myMaxExp Then
                Dim newExp As Integer = MainForm.myCurrentExp - MainForm.myMaxExp
                MainForm.myLevel += 1
                MainForm.myCurrentExp = newExp
                Levelling.CheckLevel()

                ' Health is set again after Levelling.CheckLevel, so any change it made to
                ' myHealthMax is shown.
                MainForm.myHealthValue = MainForm.myHealthMax
                lblHealth.Text = MainForm.myHealthValue
                Healthbar.Maximum = MainForm.myHealthMax
                Healthbar.Value = MainForm.myHealthValue
            Else
                'Update Experience Bar
                NewGame.newStats.lblLevel.Text = MainForm.myLevel
                ' Maximum is set before Value, so a larger experience value is not set against the
                ' old maximum.
                NewGame.newExperienceBar.Experience.Maximum = MainForm.myMaxExp
                NewGame.newExperienceBar.Experience.Value = MainForm.myCurrentExp
                NewGame.newExperienceBar.lblValue.Text = MainForm.myCurrentExp
                NewGame.newExperienceBar.lblMax.Text = MainForm.myMaxExp
            End If
        Else
            ' While alive, only the health readout changes.
            lblHealth.Text = MainForm.myHealthValue
            Healthbar.Maximum = MainForm.myHealthMax
            Healthbar.Value = MainForm.myHealthValue
        End If

        ' Currency readouts are refreshed on both paths, which picks up coins that ExtraReward
        ' added.
        lblCoins.Text = MainForm.myCoins
        lblDiamonds.Text = MainForm.myDiamonds
        lblAmmo.Text = MainForm.myAmmo
    End Sub

    Private Sub btnPause_Click(sender As Object, e As EventArgs) Handles btnPause.Click
        ' Clicking while the text is "II" pauses the game, and any other text resumes it.
        If btnPause.Text = "II" Then
            btnPause.Text = ">"

            For Each newBlock As ColourBlock In NewGame.InGameBlocks
                newBlock.PauseTimers()
            Next


            MainForm.GameTimer.Enabled = False
            MainForm.GameContainer.Enabled = False
            MainForm.DeathTimer.Enabled = False
            MainForm.CountdownTimer.Enabled = False
            ' The container is greyed and disabled so its blocks cannot be clicked while paused.
            MainForm.GameContainer.BackColor = Color.Gray
            MainForm.MenuContainer.Enabled = True
        Else
            btnPause.Text = "II"

            For Each newBlock As ColourBlock In NewGame.InGameBlocks
                newBlock.PlayTimers()
            Next


            MainForm.GameTimer.Enabled = True
            ' Resuming re-enables only the timer for the selected mode, and Survival turns on
            ' neither of them.
            If NewGame.cmbGameMode.SelectedItem = "Timed" Then MainForm.CountdownTimer.Enabled = True
            If NewGame.cmbGameMode.SelectedItem = "Sudden Death" Then MainForm.DeathTimer.Enabled = True
            MainForm.GameContainer.Enabled = True
            MainForm.GameContainer.BackColor = Color.White
            MainForm.MenuContainer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The teardown here matches the death branch of UpdateValues, but there is no experience or
    ''' level check after the rewards.
    ''' </summary>
    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        'Stop and Reset to Title
        For Each newBlock As ColourBlock In NewGame.InGameBlocks
            newBlock.PauseTimers()
        Next
        NewGame.InGameBlocks.Clear()
        ' Health is refilled first, so UpdateValues later shows full health rather than ending the
        ' game again.
        MainForm.myHealthValue = MainForm.myHealthMax

        'Light reset
        MainForm.GameTimer.Enabled = False                                                          'Pause the colour change timer
        MainForm.CountdownTimer.Enabled = False
        MainForm.DeathTimer.Enabled = False
        NewGame.DeathTime.Enabled = False
        MainForm.AccessControl.Controls.Remove(NewGame.newStats)                                    'Retrieves Reference from NewGame.vb and removes stats bar
        MainForm.AccessControl.Controls.Remove(NewGame.newExperienceBar)                            'Retrieves Reference from NewGame.vb and removes exp bar
        MainForm.AccessControl.Controls.Remove(NewGame.newActionBar)
        MainForm.GameContainer.Controls.Clear()
        MainForm.MenuContainer.Enabled = True

        MainForm.newResults.Dock = DockStyle.Fill
        MainForm.newResults.Show()
        MainForm.GameContainer.Controls.Add(MainForm.newResults)

        ExtraReward()

    End Sub

    ''' <summary>
    ''' Each mode uses multiplier = 1 + counter / divisor, with divisor 100 for Survival and 10 for
    ''' Timed and Sudden Death. For example, with 30 blocks and 200 experience collected at level 5,
    ''' 200 * 1.3 = 260, which is under the cap of 500. Decimal results are rounded when they are
    ''' stored in the Integer variables.
    ''' </summary>
    Sub ExtraReward()
        If NewGame.cmbGameMode.SelectedItem = "Survival" Then
            Dim addCoins As Integer
            Dim addExp As Integer
            MainForm.newResults.lblMode.Text = "Game Mode: Survival"
            MainForm.newResults.lblModeBonus.Text = "Blocks Destroyed: " & MainForm.blocksDestroyed

            Dim CoinInc As Decimal = MainForm.blocksDestroyed
            MainForm.newResults.lblPercent.Text = "Percentage Bonus: " & CoinInc & "%"
            ' CoinInc first holds the raw count for the label and is then replaced by the
            ' fraction, so 30 blocks gives a label of 30% and a value of 0.3.
            CoinInc = MainForm.blocksDestroyed / 100

            ' No bonus experience or coins are added at level 20.
            If MainForm.myLevel = 20 Then
                addExp = 0
                addCoins = 0
            Else
                ' Bonus experience is capped at the level times 100, so at level 5 it never
                ' exceeds 500.
                addExp = MainForm.expCollected * (CoinInc + 1) : If addExp >= MainForm.myLevel * 100 Then addExp = MainForm.myLevel * 100
                MainForm.newResults.lblBonusExp.Text = "Bonus Experience: " & addExp
                MainForm.myCurrentExp += addExp

                ' Coins use the same multiplier, but they have no cap.
                addCoins = MainForm.coinsCollected * (CoinInc + 1)
                MainForm.newResults.lblBonusCoins.Text = "Bonus Coins: " & addCoins
                MainForm.myCoins += addCoins
            End If

            addCoins = 0
            addExp = 0
            ' The counters are zeroed only in the matching mode branch, so a mode value that
            ' matches no branch leaves them as they were.
            MainForm.coinsCollected = 0
            MainForm.expCollected = 0
            MainForm.blocksDestroyed = 0

        ElseIf NewGame.cmbGameMode.SelectedItem = "Timed" Then
            Dim addCoins As Integer
            Dim addExp As Integer
            MainForm.newResults.lblMode.Text = "Game Mode: Timed"
            MainForm.newResults.lblModeBonus.Text = "Time Spent: " & MainForm.timeLasted & " minutes"

            Dim CoinInc As Decimal = MainForm.timeLasted
            ' Three minutes gives a label of 30% and a multiplier of 1.3.
            MainForm.newResults.lblPercent.Text = "Percentage Bonus: " & CoinInc * 10 & "%"
            CoinInc = MainForm.timeLasted / 10

            If MainForm.myLevel = 20 Then
                addExp = 0
                addCoins = 0
            Else
                addExp = MainForm.expCollected * (CoinInc + 1) : If addExp >= MainForm.myLevel * 100 Then addExp = MainForm.myLevel * 100
                MainForm.newResults.lblBonusExp.Text = "Bonus Experience: " & addExp
                MainForm.myCurrentExp += addExp

                addCoins = MainForm.coinsCollected * (CoinInc + 1)
                MainForm.newResults.lblBonusCoins.Text = "Bonus Coins: " & addCoins
                MainForm.myCoins += addCoins
            End If

            addCoins = 0
            addExp = 0
            MainForm.coinsCollected = 0
            MainForm.expCollected = 0
            MainForm.timeLasted = 0

        ElseIf NewGame.cmbGameMode.SelectedItem = "Sudden Death" Then
            Dim addCoins As Integer
            Dim addExp As Integer
            MainForm.newResults.lblMode.Text = "Game Mode: Sudden Death"
            MainForm.newResults.lblModeBonus.Text = "Death Avoided: " & MainForm.deathAvoided

            Dim CoinInc As Decimal = MainForm.deathAvoided
            ' The bonus grows by ten percent for each death avoided, the same scale as Timed.
            MainForm.newResults.lblPercent.Text = "Percentage Bonus: " & CoinInc * 10 & "%"
            CoinInc = MainForm.deathAvoided / 10

            If MainForm.myLevel = 20 Then
                addExp = 0
                addCoins = 0
            Else
                addExp = MainForm.expCollected * (CoinInc + 1) : If addExp >= MainForm.myLevel * 100 Then addExp = MainForm.myLevel * 100
                MainForm.newResults.lblBonusExp.Text = "Bonus Experience: " & addExp
                MainForm.myCurrentExp += addExp

                addCoins = MainForm.coinsCollected * (CoinInc + 1)
                MainForm.newResults.lblBonusCoins.Text = "Bonus Coins: " & addCoins
                MainForm.myCoins += addCoins
            End If

            addCoins = 0
            addExp = 0
            MainForm.coinsCollected = 0
            MainForm.expCollected = 0
            MainForm.deathAvoided = 0
        End If
    End Sub

End Class
