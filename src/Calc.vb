Module Calc

#Region "Calculations"
    ''' <summary>
    ''' Shared module state. Both DPS functions read and overwrite these fields, so the order of
    ''' calls matters.
    ''' </summary>
    Public actualdamage, weapon, highend, lowend, average, critdmg, critrate As Object, sunderingchance As Integer, swingrate, DPS 'Damage related variables
    Public base(2) 'Damage Range Array
    Public weapatt = 0 'skill type
    Public modifier = 0 'Skill Multiplier
    Public sundering = 0 'Percentile Sundering
    Public sundering2 = 0 'Fixed Sundering
    Public armor = 0 'Original armor rating
    Public armorrating 'Actual armor rating
    Public interval = 1000 'Time per swing (milliseconds)
    Public vamp = 0 'preload flat added to base dmg for self heals

    ''' <summary>
    ''' Damage doubles for every 40 points by which 5 * weapatt exceeds armour. For example, base
    ''' 10, modifier 1, weapatt 8 and armour 0 give 10 * 2^1 = 20. It also sets actualdamage, which
    ''' TRUDPSCalc reads.
    ''' </summary>
    Public Function Calculation1(ByVal base, ByVal weapatt, ByVal modifier, ByVal armorrating, ByVal armor) 'Formula math
        actualdamage = ((base * modifier) * (2 ^ ((5 * weapatt - armorrating) / 40)))
        Return actualdamage
    End Function

    ''' <summary>
    ''' Uses a fixed 60 in place of 5 * weapatt. Types 13 to 16 get an extra multiplier, and other
    ''' types above 12 get none. For example, armour 20 gives a factor of 2^1 = 2.
    ''' </summary>
    Public Function Calculation2(ByVal base, ByVal weapatt, ByVal modifier, ByVal armorrating, ByVal armor) 'Formula math
        actualdamage = ((base * modifier) * (2 ^ ((60 - armorrating) / 40)))
        If weapatt = 13 Then
            actualdamage *= 1.04
        ElseIf weapatt = 14 Then
            actualdamage *= 1.07
        ElseIf weapatt = 15 Then
            actualdamage *= 1.11
        ElseIf weapatt = 16 Then
            actualdamage *= 1.15
        End If
        Return actualdamage
    End Function

    ''' <summary>
    ''' Names not listed leave vamp at whatever it held before.
    ''' </summary>
    Public Function Vampiric(ByVal weapon) 'Vampiric value
        If weapon = "Axe" Or weapon = "Sword" Or weapon = "Daggers" Or weapon = "Spear" Then
            vamp = 3
        ElseIf weapon = "Hammer" Or weapon = "Scythe" Then
            vamp = 5
        End If
        Return vamp
    End Function
    Public Function DPSCalc(ByVal swingrate) 'Function for DPS
        Dim swings, critswings, x, y, dmg, critdamage, sunderdmg, sundercritdmg, total As Object 'Critical swings variable
        ' For example, 1000 / 300 gives 3.33, which truncates to 3 swings.
        swings = Fix(interval / swingrate) 'Number of swings per 1 second rounded down to whole number
        ' Truncates, so 3 swings at a 0.25 crit rate give 0 crits.
        critswings = Fix(swings * critrate) 'Number of crits for the number of swings
        swings = swings - critswings 'Remaining swings
        If sundering2 <> 0 Then
            ' Math.Round rounds halves to even, so 2.5 becomes 2.
            x = Math.Round(swings * (sunderingchance / 100), 0)
            y = Math.Round(critswings * (sunderingchance / 100), 0)

            swings = swings - x
            critswings = critswings - y
        End If


        ' average and critdmg hold the caller's values for unsundered armour here. They are
        ' recomputed further down for the sundered swings.
        dmg = Fix(swings * average) 'Base Damage per swing
        critdamage = critswings * critdmg 'Critical Damage Per swing

        ' Adds into the module field, so the sum carries over to later calls.
        sundering += sundering2 'adjusts percentile and fixed sundering together
        ' For example, armour 100 with 25 sundering gives 75.
        armorrating = armor * (1 - (sundering / 100)) 'Adjusts armor for sunder

        If weapatt <= 12 Then 'Melee
            lowend = Calculation1(base(0), weapatt, modifier, armorrating, armor)
            highend = Calculation1(base(1), weapatt, modifier, armorrating, armor)
            critdmg = Math.Round(Calculation1(base(1) * Math.Sqrt(2), weapatt, modifier, armorrating, armor), 2)
        Else 'Ranged includes Staffs
            lowend = Calculation2(base(0), weapatt, modifier, armorrating, armor)
            highend = Calculation2(base(1), weapatt, modifier, armorrating, armor)
            critdmg = Math.Round(Calculation2(base(1) * Math.Sqrt(2), weapatt, modifier, armorrating, armor), 2)
        End If
        average = Math.Round((lowend + highend) / 2 + vamp, 2) 'Damage Average
        sunderdmg += (x * average)
        sundercritdmg += (y * critdmg)

        total = dmg + critdamage + sunderdmg + sundercritdmg
        DPS = Math.Round(total / interval, 2) 'Final DPS Function
        Return DPS
    End Function
    Public Function TRUDPSCalc(ByVal swingrate, ByVal critdmg) 'Function for DPS
        Dim swings, critswing, dmg, random, i As Object
        swings = Fix(interval / swingrate) 'Number of swings per 1 second rounded down to whole number
        ' base and critdmg are module fields, so the vamp bonus stays added after this call.
        base(0) += vamp
        base(1) += vamp
        critdmg += vamp
        For i = 1 To swings
            Randomize()
            ' Gives 1 to 100. A critical rate of 0.2 therefore crits on rolls up to 20.
            critswing = Fix(Rnd() * 100 + 1)

            Randomize()
            random = Fix(Rnd() * 100 + 1)
            ' When sundering2 is 0, armorrating keeps its previous value.
            If sundering2 <> 0 And random <= sunderingchance Then
                armorrating = armor * (1 - ((sundering + sundering2) / 100)) 'Adjusts armor for sunder
            ElseIf sundering2 <> 0 And random > sunderingchance Then
                armorrating = armor * (1 - (sundering / 100)) 'Adjusts armor for sunder
            End If

            If critswing <= critrate * 100 Then
                base(2) = critdmg
            Else
                ' Whole number from base(0) to base(1) inclusive. For example, 5 to 10 gives
                ' Fix(Rnd * 6 + 5).
                base(2) = Fix(Rnd() * (((base(1) - base(0)) + 1)) + base(0))
            End If
            If weapatt <= 12 Then 'Melee
                ' The return value is dropped. The loop reads actualdamage instead.
                Calculation1(base(2), weapatt, modifier, armorrating, armor)

            Else 'Ranged includes Staffs
                Calculation2(base(2), weapatt, modifier, armorrating, armor)

            End If
            dmg += actualdamage
        Next


        DPS = Math.Round(dmg / interval, 2) 'Final DPS Function
        Return DPS
    End Function
#End Region

End Module
