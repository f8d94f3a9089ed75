''' <summary>
''' A block the player shoots by holding the mouse on it. While its timers run it also damages the
''' player once a second.
''' </summary>
Public Class ColourBlock

    Public thisHealthValue As Integer
    Public HealthMax As Integer

    ''' <summary>
    ''' Setting this redraws the picture from the present health over the new maximum. A Value of
    ''' zero makes that ratio infinite or undefined, and its conversion to Decimal throws.
    ''' </summary>
    Property MaxHealth() As Integer

        Get
            Return HealthMax
        End Get

        Set(ByVal Value As Integer)

            'Initialise
            Dim healthpercentage As Decimal

            'Calculations
            healthpercentage = (HealthValue / Value)

            HealthMax = Value

            'Set the graphic that best fits the health%
            If healthpercentage = 1 Then
                ' Only exactly full health shows health_100. A ratio above 1 falls to health_90,
                ' and a ratio below 0.1 leaves the previous picture in place.
                Me.BackgroundImage = My.Resources.health_100
            ElseIf healthpercentage >= 0.9 Then
                Me.BackgroundImage = My.Resources.health_90
            ElseIf healthpercentage >= 0.8 Then
                Me.BackgroundImage = My.Resources.health_80
            ElseIf healthpercentage >= 0.7 Then
                Me.BackgroundImage = My.Resources.health_70
            ElseIf healthpercentage >= 0.6 Then
                Me.BackgroundImage = My.Resources.health_60
            ElseIf healthpercentage >= 0.5 Then
                Me.BackgroundImage = My.Resources.health_50
            ElseIf healthpercentage >= 0.4 Then
                Me.BackgroundImage = My.Resources.health_40
            ElseIf healthpercentage >= 0.3 Then
                Me.BackgroundImage = My.Resources.health_30
            ElseIf healthpercentage >= 0.2 Then
                Me.BackgroundImage = My.Resources.health_20
            ElseIf healthpercentage >= 0.1 Then
                Me.BackgroundImage = My.Resources.health_10
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting health redraws the picture from Value over MaxHealth, so MaxHealth must already be
    ''' nonzero. For example, 45 of 60 is 0.75 and shows health_70.
    ''' </summary>
    Property HealthValue() As Integer

        Get
            Return thisHealthValue
        End Get

        Set(ByVal Value As Integer)

            'Initialise
            Dim healthpercentage As Decimal

            'Calculations
            healthpercentage = (Value / MaxHealth)
            thisHealthValue = Value

            'Set the graphic that best fits the health%
            If healthpercentage = 1 Then
                Me.BackgroundImage = My.Resources.health_100
            ElseIf healthpercentage >= 0.9 Then
                Me.BackgroundImage = My.Resources.health_90
            ElseIf healthpercentage >= 0.8 Then
                Me.BackgroundImage = My.Resources.health_80
            ElseIf healthpercentage >= 0.7 Then
                Me.BackgroundImage = My.Resources.health_70
            ElseIf healthpercentage >= 0.6 Then
                Me.BackgroundImage = My.Resources.health_60
            ElseIf healthpercentage >= 0.5 Then
                Me.BackgroundImage = My.Resources.health_50
            ElseIf healthpercentage >= 0.4 Then
                Me.BackgroundImage = My.Resources.health_40
            ElseIf healthpercentage >= 0.3 Then
                Me.BackgroundImage = My.Resources.health_30
            ElseIf healthpercentage >= 0.2 Then
                Me.BackgroundImage = My.Resources.health_20
            ElseIf healthpercentage >= 0.1 Then
                Me.BackgroundImage = My.Resources.health_10
            End If
        End Set
    End Property

    ''' <summary>
    ''' Fires one shot per tick while the mouse is held, and only while ammunition is left. With
    ''' none left the timer keeps ticking without effect.
    ''' </summary>
    Private Sub DamageTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DamageTimer.Tick

        If MainForm.myAmmo > 0 Then
            'Fire

            'Reduce ammo after each shot.
            MainForm.myAmmo -= 1

            'Generate critical strike chance
            Dim critChance As Integer
            Dim rand As New Random
            ' For example, critical strike 10 at level 5 gives 10 / 5 * 1.4 = 2.8 percent. Scaled
            ' to 280 against a roll of 0 to 9999, rolls 0 to 280 crit, about 2.8% of shots.
            MainForm.criticalPercent = MainForm.myCriticalStrike / MainForm.myLevel * 1.4
            Dim percent As Decimal = MainForm.criticalPercent * 100
            critChance = rand.Next(0, 10000)

            'Critical Damage
            Dim critical As Boolean
            ' A critical hit is applied by changing the shared MainForm.myDamage, so the base
            ' value is kept here for restoring afterwards.
            Dim baseDamage As Integer = MainForm.myDamage
            If critChance <= percent Then
                'CriticalActions
                Dim critMultiplier As Decimal
                ' For example, accuracy 10 at level 5 gives 3.2 percent, so the multiplier is 2 +
                ' 0.032 = 2.032.
                MainForm.accuracyPercent = MainForm.myAccuracy / MainForm.myLevel * 1.6
                critMultiplier = MainForm.accuracyPercent / 100
                critMultiplier = critMultiplier + 2
                critical = True
                MainForm.myDamage = MainForm.myDamage * (critMultiplier)

            Else

                'No critical damage 
                critical = False
                MainForm.myDamage = MainForm.myDamage * 1

            End If

            'Did the block die?
            If MainForm.myDamage >= HealthValue Then

                'Add to avoided deaths
                If Me.BackColor = Color.Black Then
                    ' Destroying a black block counts as an avoided death and stops the death
                    ' timer.
                    MainForm.deathAvoided += 1
                    NewGame.DeathTime.Enabled = False
                End If

                'It became white so level up.
                Me.Hide()

                'Stop the timer
                DamageTimer.Enabled = False
                ' A Windows Forms timer keeps ticking on a hidden control, so both must stop here
                ' or the hidden block would keep taking shots and dealing damage.
                DealingTimer.Enabled = False

                'Give player what is due
                Levelling.YieldReward(Level)

                'Update values
                NewGame.newStats.UpdateValues()
                NewGame.newExperienceBar.UpdateValues()

                'updatestats
                MainForm.blocksDestroyed += 1
            Else
                'It hasn't died
                'It looses its life
                HealthValue = HealthValue - MainForm.myDamage
                NewGame.newStats.UpdateValues()
            End If

            'Reduce critical damage back down
            If critical = True Then
                ' This restore must come after the kill check and the health subtraction, which
                ' both read the boosted damage.
                MainForm.myDamage = baseDamage
            End If

            percent = 0
        Else
            'Do not fire
        End If

    End Sub

    ''' <summary>
    ''' Firing starts on press, but the first shot lands one DamageTimer interval later.
    ''' </summary>
    Private Sub ColourBlock_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        DamageTimer.Enabled = True
    End Sub

    Private Sub ColourBlock_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        DamageTimer.Enabled = False
    End Sub

    Public ReadOnly Property Level() As Integer
        Get
            ' Read on each access rather than stored.
            Return MainForm.myLevel
        End Get
    End Property

    Private Sub DealingTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DealingTimer.Tick

        'Initialisation
        Dim physicalDamageDealt As Integer
        physicalDamageDealt = Levelling.blockDamage

        'Calculations
        MainForm.defensePercent = MainForm.myDefense / MainForm.myLevel * 2
        Dim armorPercent As Decimal
        Dim defense As Decimal

        armorPercent = MainForm.defensePercent
        armorPercent = armorPercent / 100
        defense = 1 - armorPercent

        ' Decimal times Integer is rounded back into the Integer. For example, defense 10 at level
        ' 5 gives 4 percent and a factor of 0.96, so block damage 20 becomes 19.2, stored as 19.
        ' Above 100 percent the factor turns negative and the subtraction adds health.
        physicalDamageDealt = physicalDamageDealt * defense

        'Update Health Value
        MainForm.myHealthValue = MainForm.myHealthValue - physicalDamageDealt
        NewGame.newStats.UpdateValues()

        'Reset variables
        physicalDamageDealt = Levelling.blockDamage

        'Reset percentages
        armorPercent = 0

    End Sub

    Private Sub ColourBlock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Just in case an update has been met.
        'Hate this because in the future it will be unaccurate but for the amount of updates it makes little difference
        'But when trying to launch it is possible
        Dim hasteFraction As Decimal
        Dim hastePercentage As Decimal

        ' Each block scales its own interval from the stored myFireRate, which stays as it is, so
        ' haste applies once however many blocks load. Haste 10 at level 5 gives 2.4 percent:
        ' 500 ms becomes 488.
        MainForm.hastePercent = MainForm.myHaste / MainForm.myLevel * 1.2
        hasteFraction = MainForm.hastePercent / 100
        hastePercentage = 1 - hasteFraction
        Dim fireRate As Integer = MainForm.myFireRate * hastePercentage

        ' Timer.Interval throws unless the value is at least 1, so the fire rate must stay
        ' positive.
        DamageTimer.Interval = fireRate

        'Trigger timers
        DealingTimer.Enabled = True

        'Calculate current health bank
        If Me.BackColor = Color.Black Then
            ' A black block takes the next level's health and damage values.
            Levelling.GetHealthDamageValue(Level + 1)
        Else
            Levelling.GetHealthDamageValue(Level)
        End If

        ' MaxHealth must be set before HealthValue. With MaxHealth still zero, the health setter's
        ' division cannot convert to Decimal and throws. Setting it first leaves the ratio at
        ' zero, so only the second line changes the picture.
        MaxHealth = Levelling.blockHealth
        HealthValue = Levelling.blockHealth
    End Sub

    ''' <summary>
    ''' A disabled control gets no mouse presses, so no new firing can start while paused. Firing
    ''' that a press started stops too, since the MouseUp that would stop it may never come.
    ''' </summary>
    Public Sub PauseTimers()
        'Disable timers
        Me.Enabled = False
        DealingTimer.Enabled = False
        DamageTimer.Enabled = False
    End Sub
    Public Sub PlayTimers()
        'Enable timers
        If Me.Visible = True Then
            ' Only visible blocks resume, so a destroyed, hidden block stays stopped.
            Me.Enabled = True
            DealingTimer.Enabled = True
        End If
    End Sub
End Class
