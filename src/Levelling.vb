''' <summary>
''' Holds the level tables for levels 1 to 20 only; any other level matches no case. CheckLevel sets
''' the experience needed at the player's current level and grows maximum health. YieldReward pays
''' coins and experience for a given level. GetHealthDamageValue sets block health and damage and
''' the game timer's pace for a level. All three read or write fields on MainForm, and none of them
''' raises myLevel. CheckLevel should run once after each raise, because its health bonus
''' accumulates.
''' </summary>
Public Class Levelling

    ''' <summary>
    ''' Set by GetHealthDamageValue and follows 20 + 5 × L × (L + 1) for level L, for example 30 at
    ''' level 1 and 2120 at level 20.
    ''' </summary>
    Public Shared blockHealth As Int32
    ''' <summary>
    ''' Set by GetHealthDamageValue; equal to the level itself, 1 through 20.
    ''' </summary>
    Public Shared blockDamage As Int32

    Public Shared Sub CheckLevel()

        ' Reads MainForm.myLevel directly rather than taking a parameter, unlike the other two
        ' methods.
        Select Case MainForm.myLevel
            Case 1
                ' Level 1 only sets the threshold, so starting health is whatever MainForm already
                ' holds.
                MainForm.myMaxExp = 200
            Case 2
                ' The += adds 15 on every call, so calling CheckLevel twice at the same level
                ' grants the bonus twice. With one call at each of levels 2 to 20, the total gain
                ' is 19 × 15 = 285.
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 440
            Case 3
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 830
            Case 4
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 1390
            Case 5
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 2140
            Case 6
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 3100
            Case 7
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 4290
            Case 8
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 5730
            Case 9
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 7440
            Case 10
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 9440
            Case 11
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 11750
            Case 12
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 14390
            Case 13
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 17380
            Case 14
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 20740
            Case 15
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 24490
            Case 16
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 28650
            Case 17
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 33240
            Case 18
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 38280
            Case 19
                MainForm.myHealthMax += 15
                MainForm.myMaxExp = 43790
            Case 20
                MainForm.myHealthMax += 15
                ' Level 20 is the last case. Current exp is zeroed here, and YieldReward grants no
                ' exp at this level, so exp stays at 0 of 1.
                MainForm.myMaxExp = 1
                MainForm.myCurrentExp = 0
        End Select

    End Sub

    ''' <summary>
    ''' Rolls a coin reward and adds both coins and experience to the player's balances and to the
    ''' running totals in coinsCollected and expCollected.
    ''' </summary>
    Public Shared Sub YieldReward(ByVal level As Int32)

        Dim coinReward As Int32
        Dim expReward As Int32
        Dim coinsMin, coinsMax As Int32

        ' For levels 1 to 19, experience is 10 × level and coinsMax is 2 × level + 1; level 20
        ' pays no experience but the most coins.
        Select Case level
            Case 1
                expReward = 10
                coinsMin = 1
                coinsMax = 3
            Case 2
                expReward = 20
                coinsMin = 2
                coinsMax = 5
            Case 3
                expReward = 30
                coinsMin = 3
                coinsMax = 7
            Case 4
                expReward = 40
                coinsMin = 5
                coinsMax = 9
            Case 5
                expReward = 50
                coinsMin = 6
                coinsMax = 11
            Case 6
                expReward = 60
                coinsMin = 7
                coinsMax = 13
            Case 7
                expReward = 70
                coinsMin = 8
                coinsMax = 15
            Case 8
                expReward = 80
                coinsMin = 9
                coinsMax = 17
            Case 9
                expReward = 90
                coinsMin = 10
                coinsMax = 19
            Case 10
                expReward = 100
                coinsMin = 11
                coinsMax = 21
            Case 11
                expReward = 110
                coinsMin = 12
                coinsMax = 23
            Case 12
                expReward = 120
                coinsMin = 13
                coinsMax = 25
            Case 13
                expReward = 130
                coinsMin = 14
                coinsMax = 27
            Case 14
                expReward = 140
                coinsMin = 15
                coinsMax = 29
            Case 15
                expReward = 150
                coinsMin = 16
                coinsMax = 31
            Case 16
                expReward = 160
                coinsMin = 17
                coinsMax = 33
            Case 17
                expReward = 170
                coinsMin = 18
                coinsMax = 35
            Case 18
                expReward = 180
                coinsMin = 19
                coinsMax = 37
            Case 19
                expReward = 190
                coinsMin = 20
                coinsMax = 39
            Case 20
                expReward = 0
                coinsMin = 21
                coinsMax = 41
        End Select

        Dim random As New Random()
        ' Random.Next excludes its upper bound, so level 1 pays 1 or 2 coins, never 3, and level
        ' 20 pays 21 to 40. Outside 1 to 20 both bounds are 0, and Next(0, 0) returns 0.
        coinReward = random.Next(coinsMin, coinsMax)

        ' The session totals and the live balances receive the same amounts, so they rise
        ' together.
        MainForm.coinsCollected += coinReward
        MainForm.expCollected += expReward

        MainForm.myCoins += coinReward
        MainForm.myCurrentExp += expReward

    End Sub

    ''' <summary>
    ''' Sets the block stats and the game timer's interval for the given level; it does not change
    ''' any player field.
    ''' </summary>
    Public Shared Sub GetHealthDamageValue(ByVal level As Int32)

        Dim interval As Int32

        ' Interval is 5050 − 50 × level, so it falls from 5000 at level 1 to 4050 at level 20, and
        ' the timer ticks faster as levels rise.
        Select Case level
            Case 1
                blockDamage = 1
                blockHealth = 30
                interval = 5000
            Case 2
                blockDamage = 2
                blockHealth = 50
                interval = 4950
            Case 3
                blockDamage = 3
                blockHealth = 80
                interval = 4900
            Case 4
                blockDamage = 4
                blockHealth = 120
                interval = 4850
            Case 5
                blockDamage = 5
                blockHealth = 170
                interval = 4800
            Case 6
                blockDamage = 6
                blockHealth = 230
                interval = 4750
            Case 7
                blockDamage = 7
                blockHealth = 300
                interval = 4700
            Case 8
                blockDamage = 8
                blockHealth = 380
                interval = 4650
            Case 9
                blockDamage = 9
                blockHealth = 470
                interval = 4600
            Case 10
                blockDamage = 10
                blockHealth = 570
                interval = 4550
            Case 11
                blockDamage = 11
                blockHealth = 680
                interval = 4500
            Case 12
                blockDamage = 12
                blockHealth = 800
                interval = 4450
            Case 13
                blockDamage = 13
                blockHealth = 930
                interval = 4400
            Case 14
                blockDamage = 14
                blockHealth = 1070
                interval = 4350
            Case 15
                blockDamage = 15
                blockHealth = 1220
                interval = 4300
            Case 16
                blockDamage = 16
                blockHealth = 1380
                interval = 4250
            Case 17
                blockDamage = 17
                blockHealth = 1550
                interval = 4200
            Case 18
                blockDamage = 18
                blockHealth = 1730
                interval = 4150
            Case 19
                blockDamage = 19
                blockHealth = 1920
                interval = 4100
            Case 20
                blockDamage = 20
                blockHealth = 2120
                interval = 4050
        End Select

        ' If level is outside 1 to 20, no case runs, so interval is still 0 here, and blockHealth
        ' and blockDamage keep their values from the previous call.
        MainForm.GameTimer.Interval = interval

    End Sub

End Class
