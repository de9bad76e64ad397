''' <summary>
''' Builds three shared 768-slot tables on the Define module. InitConfig holds default parameter
''' words. GetActionName holds alarm and status texts in groups of 16. GetName holds the display
''' label for each parameter word. IndataConfig_Init and Fun_Name_init step through the same block
''' starts (27, 40, 85, 124, 158, 165, 176, 194, 421, 556, 642, 652, 662, 672, 759, 767), so
''' InitConfig(k) is the default for the parameter labelled GetName(k). IndataConfig_Init reads
''' Define.ControlType, so it must run after that is set and again whenever it changes. Each routine
''' assigns a fresh array, so references to the old array do not see the new contents.
''' </summary>
Module Initial_Value
    ''' <summary>
    ''' Fills InitConfig by moving a running base i through fixed-size blocks of 27, 13, 45, 39, 34,
    ''' 7, 11, 18, 227, 135, 86, three of 10, 87 and 8 words, which brings i to 767 for the last
    ''' slot. Every index from 0 to 767 is written explicitly, so the zero fill of a new UShort
    ''' array only shows if a write is removed. Changing a block's size shifts every later index.
    ''' Mirror that change in the matching i steps of Fun_Name_init, or defaults and labels fall out
    ''' of step.
    ''' </summary>
    Sub IndataConfig_Init()
        Dim i As Integer = 0
        ' UShort(767) sets the upper bound to 767, giving 768 slots. Every literal written below
        ' lies between 0 and 8224, inside the UShort range of 0 to 65535, so no assignment
        ' overflows.
        Define.InitConfig = New UShort(767) {}
        ' Indexes 0–26 hold mains settings, and GetName gives each its meaning. Index 1 (230) is
        ' the rated mains voltage in V. Index 2 (500) is the rated mains frequency counted in 0.1
        ' Hz, so 500 reads as 50.0 Hz. Indexes 3 and 4 are the normal and abnormal delays in
        ' seconds.
        Define.InitConfig(0) = 0
        Define.InitConfig(1) = 230
        Define.InitConfig(2) = 500
        Define.InitConfig(3) = 10
        Define.InitConfig(4) = 5
        Define.InitConfig(5) = 0
        Define.InitConfig(6) = 100
        Define.InitConfig(7) = 100
        ' Indexes 8–23 are four groups of enable, threshold %, return % and delay s, for mains
        ' over-voltage, under-voltage, over-frequency and under-frequency warnings. Over-limit
        ' groups put the return below the threshold (120 and 116, 114 and 110). Under-limit groups
        ' put it above (80 and 84, 90 and 94). The two voltage warnings are enabled and the two
        ' frequency warnings are not.
        Define.InitConfig(8) = 1
        Define.InitConfig(9) = 120
        Define.InitConfig(10) = 116
        Define.InitConfig(11) = 5
        Define.InitConfig(12) = 1
        Define.InitConfig(13) = 80
        Define.InitConfig(14) = 84
        Define.InitConfig(15) = 5
        Define.InitConfig(16) = 0
        Define.InitConfig(17) = 114
        Define.InitConfig(18) = 110
        Define.InitConfig(19) = 5
        Define.InitConfig(20) = 0
        Define.InitConfig(21) = 90
        Define.InitConfig(22) = 94
        Define.InitConfig(23) = 5
        ' Indexes 24–26 are the mains phase-loss, reverse-phase and mains monitoring enables. The
        ' first two default on and mains monitoring defaults off.
        Define.InitConfig(24) = 1
        Define.InitConfig(25) = 1
        Define.InitConfig(26) = 0
        ' i becomes the base of the 13-word start and stop timing block, indexes 27–39, all in
        ' seconds by their labels. For example, start delay and stop delay are 1, preheat is 0,
        ' crank time is 8 and crank rest is 10. Writing i + n keeps each value tied to its offset
        ' within the block rather than to an absolute index.
        i = 27
        Define.InitConfig(i + 0) = 1
        Define.InitConfig(i + 1) = 1
        Define.InitConfig(i + 2) = 0
        Define.InitConfig(i + 3) = 8
        Define.InitConfig(i + 4) = 10
        Define.InitConfig(i + 5) = 10
        Define.InitConfig(i + 6) = 0
        Define.InitConfig(i + 7) = 10
        Define.InitConfig(i + 8) = 10
        Define.InitConfig(i + 9) = 0
        Define.InitConfig(i + 10) = 20
        Define.InitConfig(i + 11) = 0
        Define.InitConfig(i + 12) = 0
        ' Engine block, indexes 40–84 (45 words). By the labels, 40 is the engine type, 41 (118)
        ' the tooth count, 42 (1500) the rated speed in r/min and 43 (90) the loaded speed in
        ' percent. Indexes 44 and 45 are the speed-signal-loss delay and its action.
        i = i + 13
        Define.InitConfig(i + 0) = 0
        Define.InitConfig(i + 1) = 118
        Define.InitConfig(i + 2) = 1500
        Define.InitConfig(i + 3) = 90
        Define.InitConfig(i + 4) = 5
        Define.InitConfig(i + 5) = 0
        ' Overspeed and underspeed shutdown each take three words (enable, threshold %, delay s):
        ' overspeed is 1, 114, 2 and underspeed is 1, 80, 3. Shutdown groups carry no return
        ' value, unlike the warning groups that follow.
        Define.InitConfig(i + 6) = 1
        Define.InitConfig(i + 7) = 114
        Define.InitConfig(i + 8) = 2
        Define.InitConfig(i + 9) = 1
        Define.InitConfig(i + 10) = 80
        Define.InitConfig(i + 11) = 3
        ' The overspeed warning (1, 110, 108, 5) and underspeed warning (1, 86, 90, 5) use the
        ' four-word enable, threshold, return, delay shape. As with the mains warnings, each
        ' return sits on the inner side of its threshold.
        Define.InitConfig(i + 12) = 1
        Define.InitConfig(i + 13) = 110
        Define.InitConfig(i + 14) = 108
        Define.InitConfig(i + 15) = 5
        Define.InitConfig(i + 16) = 1
        Define.InitConfig(i + 17) = 86
        Define.InitConfig(i + 18) = 90
        Define.InitConfig(i + 19) = 5
        ' From index 60 comes the battery: the rated-voltage word (240), then three warning groups
        ' of enable, threshold %, return % and delay s. These are high voltage (1, 120, 115, 60),
        ' low voltage (1, 85, 90, 60) and charge failure (1, 80, 100, 10).
        Define.InitConfig(i + 20) = 240
        Define.InitConfig(i + 21) = 1
        Define.InitConfig(i + 22) = 120
        Define.InitConfig(i + 23) = 115
        Define.InitConfig(i + 24) = 60
        Define.InitConfig(i + 25) = 1
        Define.InitConfig(i + 26) = 85
        Define.InitConfig(i + 27) = 90
        Define.InitConfig(i + 28) = 60
        Define.InitConfig(i + 29) = 1
        Define.InitConfig(i + 30) = 80
        Define.InitConfig(i + 31) = 100
        Define.InitConfig(i + 32) = 10
        ' Index 73 (3) is the crank attempt count and 74 (2) selects the start-success condition.
        ' Indexes 75–77 (24, 24, 200) are the thresholds labelled generator frequency %, speed
        ' r/min and oil pressure kPa. Words 78–81 are labelled reserved. Indexes 82–84 are the
        ' door control enable, door state check enable (1) and check delay (10 s).
        Define.InitConfig(i + 33) = 3
        Define.InitConfig(i + 34) = 2
        Define.InitConfig(i + 35) = 24
        Define.InitConfig(i + 36) = 24
        Define.InitConfig(i + 37) = 200
        Define.InitConfig(i + 38) = 0
        Define.InitConfig(i + 39) = 0
        Define.InitConfig(i + 40) = 0
        Define.InitConfig(i + 41) = 0
        Define.InitConfig(i + 42) = 0
        Define.InitConfig(i + 43) = 1
        Define.InitConfig(i + 44) = 10
        ' Generator block, indexes 85–123 (39 words). By the labels, 85 is the AC supply mode and
        ' 86 (4) the pole count. Index 87 (230) is the rated generator voltage in V and 89 (500)
        ' the rated frequency in 0.1 Hz. Indexes 88 and 90 (85 each) are the loaded voltage and
        ' frequency percentages.
        i = i + 45
        Define.InitConfig(i + 0) = 0
        Define.InitConfig(i + 1) = 4
        Define.InitConfig(i + 2) = 230
        Define.InitConfig(i + 3) = 85
        Define.InitConfig(i + 4) = 500
        Define.InitConfig(i + 5) = 85
        ' Generator voltage transformer: enable 0, with primary and secondary voltages both 100.
        ' The mains side uses the same three values at indexes 5–7.
        Define.InitConfig(i + 6) = 0
        Define.InitConfig(i + 7) = 100
        Define.InitConfig(i + 8) = 100
        ' Generator shutdowns follow as three-word enable, threshold, delay groups at i+9, i+12,
        ' i+15 and i+18. These are over-voltage (1, 120, 3), under-voltage (1, 80, 3),
        ' over-frequency (1, 114, and a delay of 2) and under-frequency (1, 80, 3).
        Define.InitConfig(i + 9) = 1
        Define.InitConfig(i + 10) = 120
        Define.InitConfig(i + 11) = 3
        Define.InitConfig(i + 12) = 1
        Define.InitConfig(i + 13) = 80
        Define.InitConfig(i + 14) = 3
        Define.InitConfig(i + 15) = 1
        Define.InitConfig(i + 16) = 114
        ' The Or chain is true for the four ConType members named here. Every other ControlType
        ' value takes the Else branch. Index 102 (i+17) is labelled the over-frequency shutdown
        ' delay.
        If Define.ControlType = Define.ConType.HGM8110A Or Define.ControlType = Define.ConType.HGM8120A Or Define.ControlType = Define.ConType.HGM8110B Or Define.ControlType = Define.ConType.HGM8120B Then
            Define.InitConfig(i + 17) = 2
        Else
            Define.InitConfig(i + 17) = 2
        End If
        Define.InitConfig(i + 18) = 1
        Define.InitConfig(i + 19) = 80
        Define.InitConfig(i + 20) = 3
        ' From i+21 come four-word warning groups of enable, threshold %, return % and delay s:
        ' generator over-voltage is 1, 110, 108, 5 and under-voltage is 1, 84, 86, 5.
        Define.InitConfig(i + 21) = 1
        Define.InitConfig(i + 22) = 110
        Define.InitConfig(i + 23) = 108
        Define.InitConfig(i + 24) = 5
        Define.InitConfig(i + 25) = 1
        Define.InitConfig(i + 26) = 84
        Define.InitConfig(i + 27) = 86
        Define.InitConfig(i + 28) = 5
        ' The over-frequency warning enable (index 114) is 1 only for the four named ControlType
        ' members and 0 otherwise. Its threshold 110, return 108 and delay 5 are written the same
        ' for every type, so only the enable word differs between models.
        If Define.ControlType = Define.ConType.HGM8110A Or Define.ControlType = Define.ConType.HGM8120A Or Define.ControlType = Define.ConType.HGM8110B Or Define.ControlType = Define.ConType.HGM8120B Then
            Define.InitConfig(i + 29) = 1
        Else
            Define.InitConfig(i + 29) = 0
        End If
        Define.InitConfig(i + 30) = 110
        Define.InitConfig(i + 31) = 108
        Define.InitConfig(i + 32) = 5
        ' The under-frequency warning enable (index 118) follows the same model rule. Its
        ' threshold 84, return 86 and delay 5 are shared by all types.
        If Define.ControlType = Define.ConType.HGM8110A Or Define.ControlType = Define.ConType.HGM8120A Or Define.ControlType = Define.ConType.HGM8110B Or Define.ControlType = Define.ConType.HGM8120B Then
            Define.InitConfig(i + 33) = 1
        Else
            Define.InitConfig(i + 33) = 0
        End If
        Define.InitConfig(i + 34) = 84
        Define.InitConfig(i + 35) = 86
        Define.InitConfig(i + 36) = 5
        ' Indexes 122 and 123 are the generator-side phase-loss and reverse-phase monitoring
        ' enables, both on. GetName uses the same label text for the mains pair at 24 and 25.
        Define.InitConfig(i + 37) = 1
        Define.InitConfig(i + 38) = 1
        ' Current and power block, indexes 124–157 (34 words). Index 124 (500) is the CT ratio
        ' over 5, 125 (500) the rated full-load current in A and 126 (276) the rated power in kW.
        ' The alternate configurations at 642–671 repeat 500 and 276 as their own current and
        ' power words.
        i = i + 39
        Define.InitConfig(i + 0) = 500
        Define.InitConfig(i + 1) = 500
        Define.InitConfig(i + 2) = 276
        ' Overcurrent protection at i+3..i+8: enable 1, load percentage 120, action 0, delay type
        ' 0, fixed delay 10 s and delay multiplier 36.
        Define.InitConfig(i + 3) = 1
        Define.InitConfig(i + 4) = 120
        Define.InitConfig(i + 5) = 0
        Define.InitConfig(i + 6) = 0
        Define.InitConfig(i + 7) = 10
        Define.InitConfig(i + 8) = 36
        ' Five protection groups follow, each five words of enable, threshold %, return %, delay s
        ' and action. Reverse power is at i+9 (0, 10, 5, 5, 0) and over-power at i+14 (0, 110,
        ' 105, 5, 0). Negative-sequence current, zero-sequence current and loss of excitation are
        ' at i+19, i+24 and i+29, all 0, 10, 5, 5, 0. Every one of these groups is disabled by
        ' default.
        Define.InitConfig(i + 9) = 0
        Define.InitConfig(i + 10) = 10
        Define.InitConfig(i + 11) = 5
        Define.InitConfig(i + 12) = 5
        Define.InitConfig(i + 13) = 0
        Define.InitConfig(i + 14) = 0
        Define.InitConfig(i + 15) = 110
        Define.InitConfig(i + 16) = 105
        Define.InitConfig(i + 17) = 5
        Define.InitConfig(i + 18) = 0
        Define.InitConfig(i + 19) = 0
        Define.InitConfig(i + 20) = 10
        Define.InitConfig(i + 21) = 5
        Define.InitConfig(i + 22) = 5
        Define.InitConfig(i + 23) = 0
        Define.InitConfig(i + 24) = 0
        Define.InitConfig(i + 25) = 10
        Define.InitConfig(i + 26) = 5
        Define.InitConfig(i + 27) = 5
        Define.InitConfig(i + 28) = 0
        Define.InitConfig(i + 29) = 0
        Define.InitConfig(i + 30) = 10
        Define.InitConfig(i + 31) = 5
        Define.InitConfig(i + 32) = 5
        Define.InitConfig(i + 33) = 0
        ' Transfer switch block, indexes 158–164. The switch interval, close time, open time and
        ' transfer-check delay words are 5, 50, 30 and 50. They are followed by the
        ' transfer-failure warning enable and the open-detect enable, both 0.
        i = i + 34
        Define.InitConfig(i + 0) = 5
        Define.InitConfig(i + 1) = 50
        Define.InitConfig(i + 2) = 30
        Define.InitConfig(i + 3) = 50
        Define.InitConfig(i + 4) = 0
        Define.InitConfig(i + 5) = 0
        ' Index 164, labelled as the ATS action on mains failure, is 1 for the four named
        ' ControlType members and 0 for all others.
        If Define.ControlType = Define.ConType.HGM8110A Or Define.ControlType = Define.ConType.HGM8120A Or Define.ControlType = Define.ConType.HGM8110B Or Define.ControlType = Define.ConType.HGM8120B Then
            Define.InitConfig(i + 6) = 1
        Else
            Define.InitConfig(i + 6) = 0
        End If
        ' Module and communication block, indexes 165–175. It holds the power-up mode, the module
        ' address (1), the language, a password setting, three port settings, the MSC baud-rate
        ' word (1), a second CAN setting, stop bits and the network enable (0).
        i = i + 7
        Define.InitConfig(i + 0) = 0
        Define.InitConfig(i + 1) = 1
        Define.InitConfig(i + 2) = 0
        Define.InitConfig(i + 3) = 318
        Define.InitConfig(i + 4) = 0
        Define.InitConfig(i + 5) = 0
        Define.InitConfig(i + 6) = 0
        Define.InitConfig(i + 7) = 1
        Define.InitConfig(i + 8) = 0
        Define.InitConfig(i + 9) = 0
        Define.InitConfig(i + 10) = 0
        ' Scheduling block, indexes 176–193: scheduled start, then maintenance, then a no-start
        ' window. The scheduled start enable (176), maintenance enable (184) and no-start enable
        ' (187) are all 0. The non-zero words are day-of-month 1 at 179 and 189, 30-minute run and
        ' no-start durations at 183 and 193, and 30 maintenance hours at 185.
        i = i + 11
        Define.InitConfig(i + 0) = 0
        Define.InitConfig(i + 1) = 0
        Define.InitConfig(i + 2) = 0
        Define.InitConfig(i + 3) = 1
        Define.InitConfig(i + 4) = 0
        Define.InitConfig(i + 5) = 0
        Define.InitConfig(i + 6) = 0
        Define.InitConfig(i + 7) = 30
        Define.InitConfig(i + 8) = 0
        Define.InitConfig(i + 9) = 30
        Define.InitConfig(i + 10) = 0
        Define.InitConfig(i + 11) = 0
        Define.InitConfig(i + 12) = 0
        Define.InitConfig(i + 13) = 1
        Define.InitConfig(i + 14) = 0
        Define.InitConfig(i + 15) = 0
        Define.InitConfig(i + 16) = 0
        Define.InitConfig(i + 17) = 30
        ' Analog sensor block, indexes 194–420 (227 words). Temperature occupies 194–244, pressure
        ' 245–287, level 288–330, fuel-pump control 331–334 and programmable sensor 1 335–377.
        ' Indexes 378–420 repeat sensor 1's 43 values. GetName labels only up to 377, so the last
        ' 43 words have defaults but no label.
        i = i + 18
        ' Temperature sensor header: type 1, curve 7 and open-circuit action 0. Then come upper
        ' shutdown (1, 98, 3), lower shutdown (0, 0, 0), upper warning (1, 95, 93, 5) and lower
        ' warning (0, 70, 75, 5).
        Define.InitConfig(i + 0) = 1
        Define.InitConfig(i + 1) = 7
        Define.InitConfig(i + 2) = 0
        Define.InitConfig(i + 3) = 1
        Define.InitConfig(i + 4) = 98
        Define.InitConfig(i + 5) = 3
        Define.InitConfig(i + 6) = 0
        Define.InitConfig(i + 7) = 0
        Define.InitConfig(i + 8) = 0
        Define.InitConfig(i + 9) = 1
        Define.InitConfig(i + 10) = 95
        Define.InitConfig(i + 11) = 93
        Define.InitConfig(i + 12) = 5
        Define.InitConfig(i + 13) = 0
        Define.InitConfig(i + 14) = 70
        Define.InitConfig(i + 15) = 75
        Define.InitConfig(i + 16) = 5
        ' Words i+17..i+24 are the eight X resistance points of the temperature curve (0, 21, 28,
        ' 39, 56, 116, 258, 300). Words i+25..i+32 are the matching Y values (140, 110, 100, 90,
        ' 80, 60, 40, 20). Point 5, for example, pairs X 56 with Y 80. X rises while Y falls
        ' across the table.
        Define.InitConfig(i + 17) = 0
        Define.InitConfig(i + 18) = 21
        Define.InitConfig(i + 19) = 28
        Define.InitConfig(i + 20) = 39
        Define.InitConfig(i + 21) = 56
        Define.InitConfig(i + 22) = 116
        Define.InitConfig(i + 23) = 258
        Define.InitConfig(i + 24) = 300
        Define.InitConfig(i + 25) = 140
        Define.InitConfig(i + 26) = 110
        Define.InitConfig(i + 27) = 100
        Define.InitConfig(i + 28) = 90
        Define.InitConfig(i + 29) = 80
        Define.InitConfig(i + 30) = 60
        Define.InitConfig(i + 31) = 40
        Define.InitConfig(i + 32) = 20
        ' Ten words labelled as the sensor's display strings 1–10 all hold 8224. The same ten-word
        ' run of 8224 follows every sensor curve and every digital input below.
        Define.InitConfig(i + 33) = 8224
        Define.InitConfig(i + 34) = 8224
        Define.InitConfig(i + 35) = 8224
        Define.InitConfig(i + 36) = 8224
        Define.InitConfig(i + 37) = 8224
        Define.InitConfig(i + 38) = 8224
        Define.InitConfig(i + 39) = 8224
        Define.InitConfig(i + 40) = 8224
        Define.InitConfig(i + 41) = 8224
        Define.InitConfig(i + 42) = 8224
        ' The temperature section closes with heating control (0, 50, 55, 60) and cooling control
        ' (0, 80, 75, 60), each as enable, threshold, return and delay. Heating returns above its
        ' threshold and cooling returns below it.
        Define.InitConfig(i + 43) = 0
        Define.InitConfig(i + 44) = 50
        Define.InitConfig(i + 45) = 55
        Define.InitConfig(i + 46) = 60
        Define.InitConfig(i + 47) = 0
        Define.InitConfig(i + 48) = 80
        Define.InitConfig(i + 49) = 75
        Define.InitConfig(i + 50) = 60
        ' Pressure sensor header: type 2, curve 7 and open action 0. Upper shutdown is off (0, 0,
        ' 0) and lower shutdown is on at 103 with delay 3. Upper warning is off, and lower warning
        ' is on at 124 with return 138 and delay 5.
        Define.InitConfig(i + 51) = 2
        Define.InitConfig(i + 52) = 7
        Define.InitConfig(i + 53) = 0
        Define.InitConfig(i + 54) = 0
        Define.InitConfig(i + 55) = 0
        Define.InitConfig(i + 56) = 0
        Define.InitConfig(i + 57) = 1
        Define.InitConfig(i + 58) = 103
        Define.InitConfig(i + 59) = 3
        Define.InitConfig(i + 60) = 0
        Define.InitConfig(i + 61) = 0
        Define.InitConfig(i + 62) = 0
        Define.InitConfig(i + 63) = 0
        Define.InitConfig(i + 64) = 1
        Define.InitConfig(i + 65) = 124
        Define.InitConfig(i + 66) = 138
        Define.InitConfig(i + 67) = 5
        ' Pressure curve: X points 15, 30, 50, 86, 100, 132, 168, 200 and Y points 0, 100, 200,
        ' 400, 500, 700, 1000, 1000. Both columns rise, and the last two Y points share the value
        ' 1000.
        Define.InitConfig(i + 68) = 15
        Define.InitConfig(i + 69) = 30
        Define.InitConfig(i + 70) = 50
        Define.InitConfig(i + 71) = 86
        Define.InitConfig(i + 72) = 100
        Define.InitConfig(i + 73) = 132
        Define.InitConfig(i + 74) = 168
        Define.InitConfig(i + 75) = 200
        Define.InitConfig(i + 76) = 0
        Define.InitConfig(i + 77) = 100
        Define.InitConfig(i + 78) = 200
        Define.InitConfig(i + 79) = 400
        Define.InitConfig(i + 80) = 500
        Define.InitConfig(i + 81) = 700
        Define.InitConfig(i + 82) = 1000
        Define.InitConfig(i + 83) = 1000
        Define.InitConfig(i + 84) = 8224
        Define.InitConfig(i + 85) = 8224
        Define.InitConfig(i + 86) = 8224
        Define.InitConfig(i + 87) = 8224
        Define.InitConfig(i + 88) = 8224
        Define.InitConfig(i + 89) = 8224
        Define.InitConfig(i + 90) = 8224
        Define.InitConfig(i + 91) = 8224
        Define.InitConfig(i + 92) = 8224
        Define.InitConfig(i + 93) = 8224
        ' Level sensor: type 3 and curve 4. The open action and all shutdown and upper-warning
        ' words are 0. Only the lower warning at i+107 is enabled (1, 10, 15, 5).
        Define.InitConfig(i + 94) = 3
        Define.InitConfig(i + 95) = 4
        Define.InitConfig(i + 96) = 0
        Define.InitConfig(i + 97) = 0
        Define.InitConfig(i + 98) = 0
        Define.InitConfig(i + 99) = 0
        Define.InitConfig(i + 100) = 0
        Define.InitConfig(i + 101) = 0
        Define.InitConfig(i + 102) = 0
        Define.InitConfig(i + 103) = 0
        Define.InitConfig(i + 104) = 0
        Define.InitConfig(i + 105) = 0
        Define.InitConfig(i + 106) = 0
        Define.InitConfig(i + 107) = 1
        Define.InitConfig(i + 108) = 10
        Define.InitConfig(i + 109) = 15
        Define.InitConfig(i + 110) = 5
        ' Level curve: X 0, 20, 40, 80, 100, 120, 160, 200 against Y 0, 10, 20, 40, 50, 60, 80,
        ' 100. Each Y is exactly half its X, for example X 120 gives Y 60.
        Define.InitConfig(i + 111) = 0
        Define.InitConfig(i + 112) = 20
        Define.InitConfig(i + 113) = 40
        Define.InitConfig(i + 114) = 80
        Define.InitConfig(i + 115) = 100
        Define.InitConfig(i + 116) = 120
        Define.InitConfig(i + 117) = 160
        Define.InitConfig(i + 118) = 200
        Define.InitConfig(i + 119) = 0
        Define.InitConfig(i + 120) = 10
        Define.InitConfig(i + 121) = 20
        Define.InitConfig(i + 122) = 40
        Define.InitConfig(i + 123) = 50
        Define.InitConfig(i + 124) = 60
        Define.InitConfig(i + 125) = 80
        Define.InitConfig(i + 126) = 100
        Define.InitConfig(i + 127) = 8224
        Define.InitConfig(i + 128) = 8224
        Define.InitConfig(i + 129) = 8224
        Define.InitConfig(i + 130) = 8224
        Define.InitConfig(i + 131) = 8224
        Define.InitConfig(i + 132) = 8224
        Define.InitConfig(i + 133) = 8224
        Define.InitConfig(i + 134) = 8224
        Define.InitConfig(i + 135) = 8224
        Define.InitConfig(i + 136) = 8224
        ' Fuel-pump control at i+137..i+140: enable 0, threshold 10, return 80 and delay 60.
        Define.InitConfig(i + 137) = 0
        Define.InitConfig(i + 138) = 10
        Define.InitConfig(i + 139) = 80
        Define.InitConfig(i + 140) = 60
        ' Programmable sensor 1: type, curve, open action and upper shutdown enable are 0. The
        ' upper shutdown threshold 100 and delay 5 are filled even though disabled. Lower shutdown
        ' (0, 10, 5), upper warning (0, 90, 80, 5) and lower warning (0, 20, 30, 5) follow.
        Define.InitConfig(i + 141) = 0
        Define.InitConfig(i + 142) = 0
        Define.InitConfig(i + 143) = 0
        Define.InitConfig(i + 144) = 0
        Define.InitConfig(i + 145) = 100
        Define.InitConfig(i + 146) = 5
        Define.InitConfig(i + 147) = 0
        Define.InitConfig(i + 148) = 10
        Define.InitConfig(i + 149) = 5
        Define.InitConfig(i + 150) = 0
        Define.InitConfig(i + 151) = 90
        Define.InitConfig(i + 152) = 80
        Define.InitConfig(i + 153) = 5
        Define.InitConfig(i + 154) = 0
        Define.InitConfig(i + 155) = 20
        Define.InitConfig(i + 156) = 30
        Define.InitConfig(i + 157) = 5
        ' Programmable sensor 1's curve copies the temperature curve value for value: X from 0 up
        ' to 300 and Y from 140 down to 20.
        Define.InitConfig(i + 158) = 0
        Define.InitConfig(i + 159) = 21
        Define.InitConfig(i + 160) = 28
        Define.InitConfig(i + 161) = 39
        Define.InitConfig(i + 162) = 56
        Define.InitConfig(i + 163) = 116
        Define.InitConfig(i + 164) = 258
        Define.InitConfig(i + 165) = 300
        Define.InitConfig(i + 166) = 140
        Define.InitConfig(i + 167) = 110
        Define.InitConfig(i + 168) = 100
        Define.InitConfig(i + 169) = 90
        Define.InitConfig(i + 170) = 80
        Define.InitConfig(i + 171) = 60
        Define.InitConfig(i + 172) = 40
        Define.InitConfig(i + 173) = 20
        Define.InitConfig(i + 174) = 8224
        Define.InitConfig(i + 175) = 8224
        Define.InitConfig(i + 176) = 8224
        Define.InitConfig(i + 177) = 8224
        Define.InitConfig(i + 178) = 8224
        Define.InitConfig(i + 179) = 8224
        Define.InitConfig(i + 180) = 8224
        Define.InitConfig(i + 181) = 8224
        Define.InitConfig(i + 182) = 8224
        Define.InitConfig(i + 183) = 8224
        ' Words i+184..i+226 (indexes 378–420) repeat i+141..i+183 one for one, 43 words.
        ' Fun_Name_init writes no label for them, so GetName is Nothing at these indexes.
        Define.InitConfig(i + 184) = 0
        Define.InitConfig(i + 185) = 0
        Define.InitConfig(i + 186) = 0
        Define.InitConfig(i + 187) = 0
        Define.InitConfig(i + 188) = 100
        Define.InitConfig(i + 189) = 5
        Define.InitConfig(i + 190) = 0
        Define.InitConfig(i + 191) = 10
        Define.InitConfig(i + 192) = 5
        Define.InitConfig(i + 193) = 0
        Define.InitConfig(i + 194) = 90
        Define.InitConfig(i + 195) = 80
        Define.InitConfig(i + 196) = 5
        Define.InitConfig(i + 197) = 0
        Define.InitConfig(i + 198) = 20
        Define.InitConfig(i + 199) = 30
        Define.InitConfig(i + 200) = 5
        Define.InitConfig(i + 201) = 0
        Define.InitConfig(i + 202) = 21
        Define.InitConfig(i + 203) = 28
        Define.InitConfig(i + 204) = 39
        Define.InitConfig(i + 205) = 56
        Define.InitConfig(i + 206) = 116
        Define.InitConfig(i + 207) = 258
        Define.InitConfig(i + 208) = 300
        Define.InitConfig(i + 209) = 140
        Define.InitConfig(i + 210) = 110
        Define.InitConfig(i + 211) = 100
        Define.InitConfig(i + 212) = 90
        Define.InitConfig(i + 213) = 80
        Define.InitConfig(i + 214) = 60
        Define.InitConfig(i + 215) = 40
        Define.InitConfig(i + 216) = 20
        Define.InitConfig(i + 217) = 8224
        Define.InitConfig(i + 218) = 8224
        Define.InitConfig(i + 219) = 8224
        Define.InitConfig(i + 220) = 8224
        Define.InitConfig(i + 221) = 8224
        Define.InitConfig(i + 222) = 8224
        Define.InitConfig(i + 223) = 8224
        Define.InitConfig(i + 224) = 8224
        Define.InitConfig(i + 225) = 8224
        Define.InitConfig(i + 226) = 8224
        ' i = 421 starts the digital-input block: nine inputs of 15 words each, 135 in all. Each
        ' input has a leading word, three more words, a fifth word of 20 and ten words of 8224.
        ' Input n starts at 421 + 15 × (n − 1), so input 7 starts at 511.
        i = i + 227

        ' Input 1's leading word is 28 for the four named ControlType members and 31 for every
        ' other type.
        If Define.ControlType = Define.ConType.HGM8110A Or Define.ControlType = Define.ConType.HGM8120A Or Define.ControlType = Define.ConType.HGM8110B Or Define.ControlType = Define.ConType.HGM8120B Then
            Define.InitConfig(i + 0) = 28
        Else
            Define.InitConfig(i + 0) = 31
        End If
        Define.InitConfig(i + 1) = 0
        Define.InitConfig(i + 2) = 0
        Define.InitConfig(i + 3) = 0
        Define.InitConfig(i + 4) = 20
        Define.InitConfig(i + 5) = 8224
        Define.InitConfig(i + 6) = 8224
        Define.InitConfig(i + 7) = 8224
        Define.InitConfig(i + 8) = 8224
        Define.InitConfig(i + 9) = 8224
        Define.InitConfig(i + 10) = 8224
        Define.InitConfig(i + 11) = 8224
        Define.InitConfig(i + 12) = 8224
        Define.InitConfig(i + 13) = 8224
        Define.InitConfig(i + 14) = 8224
        ' Inputs 2 and 3 lead with 26 and 27. Inputs 4–6 lead with 0 but differ in their second to
        ' fourth words: 0, 2, 0, then 0, 2, 1, then 0, 2, 2.
        Define.InitConfig(i + 15) = 26
        Define.InitConfig(i + 16) = 0
        Define.InitConfig(i + 17) = 0
        Define.InitConfig(i + 18) = 0
        Define.InitConfig(i + 19) = 20
        Define.InitConfig(i + 20) = 8224
        Define.InitConfig(i + 21) = 8224
        Define.InitConfig(i + 22) = 8224
        Define.InitConfig(i + 23) = 8224
        Define.InitConfig(i + 24) = 8224
        Define.InitConfig(i + 25) = 8224
        Define.InitConfig(i + 26) = 8224
        Define.InitConfig(i + 27) = 8224
        Define.InitConfig(i + 28) = 8224
        Define.InitConfig(i + 29) = 8224
        Define.InitConfig(i + 30) = 27
        Define.InitConfig(i + 31) = 0
        Define.InitConfig(i + 32) = 0
        Define.InitConfig(i + 33) = 0
        Define.InitConfig(i + 34) = 20
        Define.InitConfig(i + 35) = 8224
        Define.InitConfig(i + 36) = 8224
        Define.InitConfig(i + 37) = 8224
        Define.InitConfig(i + 38) = 8224
        Define.InitConfig(i + 39) = 8224
        Define.InitConfig(i + 40) = 8224
        Define.InitConfig(i + 41) = 8224
        Define.InitConfig(i + 42) = 8224
        Define.InitConfig(i + 43) = 8224
        Define.InitConfig(i + 44) = 8224
        Define.InitConfig(i + 45) = 0
        Define.InitConfig(i + 46) = 0
        Define.InitConfig(i + 47) = 2
        Define.InitConfig(i + 48) = 0
        Define.InitConfig(i + 49) = 20
        Define.InitConfig(i + 50) = 8224
        Define.InitConfig(i + 51) = 8224
        Define.InitConfig(i + 52) = 8224
        Define.InitConfig(i + 53) = 8224
        Define.InitConfig(i + 54) = 8224
        Define.InitConfig(i + 55) = 8224
        Define.InitConfig(i + 56) = 8224
        Define.InitConfig(i + 57) = 8224
        Define.InitConfig(i + 58) = 8224
        Define.InitConfig(i + 59) = 8224
        Define.InitConfig(i + 60) = 0
        Define.InitConfig(i + 61) = 0
        Define.InitConfig(i + 62) = 2
        Define.InitConfig(i + 63) = 1
        Define.InitConfig(i + 64) = 20
        Define.InitConfig(i + 65) = 8224
        Define.InitConfig(i + 66) = 8224
        Define.InitConfig(i + 67) = 8224
        Define.InitConfig(i + 68) = 8224
        Define.InitConfig(i + 69) = 8224
        Define.InitConfig(i + 70) = 8224
        Define.InitConfig(i + 71) = 8224
        Define.InitConfig(i + 72) = 8224
        Define.InitConfig(i + 73) = 8224
        Define.InitConfig(i + 74) = 8224
        Define.InitConfig(i + 75) = 0
        Define.InitConfig(i + 76) = 0
        Define.InitConfig(i + 77) = 2
        Define.InitConfig(i + 78) = 2
        Define.InitConfig(i + 79) = 20
        Define.InitConfig(i + 80) = 8224
        Define.InitConfig(i + 81) = 8224
        Define.InitConfig(i + 82) = 8224
        Define.InitConfig(i + 83) = 8224
        Define.InitConfig(i + 84) = 8224
        Define.InitConfig(i + 85) = 8224
        Define.InitConfig(i + 86) = 8224
        Define.InitConfig(i + 87) = 8224
        Define.InitConfig(i + 88) = 8224
        Define.InitConfig(i + 89) = 8224
        ' Inputs 7 and 8 lead with 13 and 44, and input 9 with 0. The model check after the ninth
        ' input revisits these three leading words.
        Define.InitConfig(i + 90) = 13
        Define.InitConfig(i + 91) = 0
        Define.InitConfig(i + 92) = 0
        Define.InitConfig(i + 93) = 0
        Define.InitConfig(i + 94) = 20
        Define.InitConfig(i + 95) = 8224
        Define.InitConfig(i + 96) = 8224
        Define.InitConfig(i + 97) = 8224
        Define.InitConfig(i + 98) = 8224
        Define.InitConfig(i + 99) = 8224
        Define.InitConfig(i + 100) = 8224
        Define.InitConfig(i + 101) = 8224
        Define.InitConfig(i + 102) = 8224
        Define.InitConfig(i + 103) = 8224
        Define.InitConfig(i + 104) = 8224
        Define.InitConfig(i + 105) = 44
        Define.InitConfig(i + 106) = 0
        Define.InitConfig(i + 107) = 0
        Define.InitConfig(i + 108) = 0
        Define.InitConfig(i + 109) = 20
        Define.InitConfig(i + 110) = 8224
        Define.InitConfig(i + 111) = 8224
        Define.InitConfig(i + 112) = 8224
        Define.InitConfig(i + 113) = 8224
        Define.InitConfig(i + 114) = 8224
        Define.InitConfig(i + 115) = 8224
        Define.InitConfig(i + 116) = 8224
        Define.InitConfig(i + 117) = 8224
        Define.InitConfig(i + 118) = 8224
        Define.InitConfig(i + 119) = 8224
        Define.InitConfig(i + 120) = 0
        Define.InitConfig(i + 121) = 0
        Define.InitConfig(i + 122) = 0
        Define.InitConfig(i + 123) = 0
        Define.InitConfig(i + 124) = 20
        Define.InitConfig(i + 125) = 8224
        Define.InitConfig(i + 126) = 8224
        Define.InitConfig(i + 127) = 8224
        Define.InitConfig(i + 128) = 8224
        Define.InitConfig(i + 129) = 8224
        Define.InitConfig(i + 130) = 8224
        Define.InitConfig(i + 131) = 8224
        Define.InitConfig(i + 132) = 8224
        Define.InitConfig(i + 133) = 8224
        Define.InitConfig(i + 134) = 8224
        ' This runs after all nine inputs are written, so for the four named ControlType members
        ' the leading words of inputs 7, 8 and 9 (indexes 511, 526, 541) end as 0. If it ran
        ' before those writes, 13 and 44 would stand again.
        If Define.ControlType = Define.ConType.HGM8110A Or Define.ControlType = Define.ConType.HGM8120A Or Define.ControlType = Define.ConType.HGM8110B Or Define.ControlType = Define.ConType.HGM8120B Then
            Define.InitConfig(i + 90) = 0
            Define.InitConfig(i + 105) = 0
            Define.InitConfig(i + 120) = 0
        End If
        ' i = 556 starts the output block, 86 words. Indexes 556–575 are ten outputs as (type,
        ' setting) pairs. Indexes 576–605 are six time-period configs of five words, and 606–641
        ' are six combination-output configs of six words.
        i = i + 135
        ' Outputs 1–6 all get type 0, and output 1's setting is 1 for every model. Outputs 2–6
        ' take the settings 48, 38, 35, 29, 31 for the four named ControlType members. For every
        ' other type they take the same five values in the order 35, 29, 31, 38, 48.
        If Define.ControlType = Define.ConType.HGM8110A Or Define.ControlType = Define.ConType.HGM8120A Or Define.ControlType = Define.ConType.HGM8110B Or Define.ControlType = Define.ConType.HGM8120B Then
            Define.InitConfig(i + 0) = 0
            Define.InitConfig(i + 1) = 1
            Define.InitConfig(i + 2) = 0
            Define.InitConfig(i + 3) = 48
            Define.InitConfig(i + 4) = 0
            Define.InitConfig(i + 5) = 38
            Define.InitConfig(i + 6) = 0
            Define.InitConfig(i + 7) = 35
            Define.InitConfig(i + 8) = 0
            Define.InitConfig(i + 9) = 29
            Define.InitConfig(i + 10) = 0
            Define.InitConfig(i + 11) = 31
        Else
            Define.InitConfig(i + 0) = 0
            Define.InitConfig(i + 1) = 1
            Define.InitConfig(i + 2) = 0
            Define.InitConfig(i + 3) = 35
            Define.InitConfig(i + 4) = 0
            Define.InitConfig(i + 5) = 29
            Define.InitConfig(i + 6) = 0
            Define.InitConfig(i + 7) = 31
            Define.InitConfig(i + 8) = 0
            Define.InitConfig(i + 9) = 38
            Define.InitConfig(i + 10) = 0
            Define.InitConfig(i + 11) = 48
        End If
        ' Outputs 7–10 (i+12..i+19) get type 0 and setting 0.
        Define.InitConfig(i + 12) = 0
        Define.InitConfig(i + 13) = 0
        Define.InitConfig(i + 14) = 0
        Define.InitConfig(i + 15) = 0
        Define.InitConfig(i + 16) = 0
        Define.InitConfig(i + 17) = 0
        Define.InitConfig(i + 18) = 0
        Define.InitConfig(i + 19) = 0
        ' Index 576, labelled as time-period config 1's active period, is 2. Every other
        ' time-period and combination-output word through index 641 is 0.
        Define.InitConfig(i + 20) = 2
        Define.InitConfig(i + 21) = 0
        Define.InitConfig(i + 22) = 0
        Define.InitConfig(i + 23) = 0
        Define.InitConfig(i + 24) = 0
        Define.InitConfig(i + 25) = 0
        Define.InitConfig(i + 26) = 0
        Define.InitConfig(i + 27) = 0
        Define.InitConfig(i + 28) = 0
        Define.InitConfig(i + 29) = 0
        Define.InitConfig(i + 30) = 0
        Define.InitConfig(i + 31) = 0
        Define.InitConfig(i + 32) = 0
        Define.InitConfig(i + 33) = 0
        Define.InitConfig(i + 34) = 0
        Define.InitConfig(i + 35) = 0
        Define.InitConfig(i + 36) = 0
        Define.InitConfig(i + 37) = 0
        Define.InitConfig(i + 38) = 0
        Define.InitConfig(i + 39) = 0
        Define.InitConfig(i + 40) = 0
        Define.InitConfig(i + 41) = 0
        Define.InitConfig(i + 42) = 0
        Define.InitConfig(i + 43) = 0
        Define.InitConfig(i + 44) = 0
        Define.InitConfig(i + 45) = 0
        Define.InitConfig(i + 46) = 0
        Define.InitConfig(i + 47) = 0
        Define.InitConfig(i + 48) = 0
        Define.InitConfig(i + 49) = 0
        Define.InitConfig(i + 50) = 0
        Define.InitConfig(i + 51) = 0
        Define.InitConfig(i + 52) = 0
        Define.InitConfig(i + 53) = 0
        Define.InitConfig(i + 54) = 0
        Define.InitConfig(i + 55) = 0
        Define.InitConfig(i + 56) = 0
        Define.InitConfig(i + 57) = 0
        Define.InitConfig(i + 58) = 0
        Define.InitConfig(i + 59) = 0
        Define.InitConfig(i + 60) = 0
        Define.InitConfig(i + 61) = 0
        Define.InitConfig(i + 62) = 0
        Define.InitConfig(i + 63) = 0
        Define.InitConfig(i + 64) = 0
        Define.InitConfig(i + 65) = 0
        Define.InitConfig(i + 66) = 0
        Define.InitConfig(i + 67) = 0
        Define.InitConfig(i + 68) = 0
        Define.InitConfig(i + 69) = 0
        Define.InitConfig(i + 70) = 0
        Define.InitConfig(i + 71) = 0
        Define.InitConfig(i + 72) = 0
        Define.InitConfig(i + 73) = 0
        Define.InitConfig(i + 74) = 0
        Define.InitConfig(i + 75) = 0
        Define.InitConfig(i + 76) = 0
        Define.InitConfig(i + 77) = 0
        Define.InitConfig(i + 78) = 0
        Define.InitConfig(i + 79) = 0
        Define.InitConfig(i + 80) = 0
        Define.InitConfig(i + 81) = 0
        Define.InitConfig(i + 82) = 0
        Define.InitConfig(i + 83) = 0
        Define.InitConfig(i + 84) = 0
        Define.InitConfig(i + 85) = 0
        ' i = 642 starts three alternate ten-word configurations at 642, 652 and 662. Each has its
        ' enable off and both wiring words 0. Its ratings copy the main blocks: voltages 230
        ' (indexes 1 and 87), frequencies 500 (2 and 89), speed 1500 (42), current 500 (125) and
        ' power 276 (126). Changing a main rating does not update these copies.
        i = i + 86
        Define.InitConfig(i + 0) = 0
        Define.InitConfig(i + 1) = 0
        Define.InitConfig(i + 2) = 0
        Define.InitConfig(i + 3) = 230
        Define.InitConfig(i + 4) = 230
        Define.InitConfig(i + 5) = 500
        Define.InitConfig(i + 6) = 500
        Define.InitConfig(i + 7) = 1500
        Define.InitConfig(i + 8) = 500
        Define.InitConfig(i + 9) = 276
        ' i moves by exactly 10 per configuration, which keeps each copy aligned with the three
        ' ten-label groups written by Fun_Name_init.
        i = i + 10
        Define.InitConfig(i + 0) = 0
        Define.InitConfig(i + 1) = 0
        Define.InitConfig(i + 2) = 0
        Define.InitConfig(i + 3) = 230
        Define.InitConfig(i + 4) = 230
        Define.InitConfig(i + 5) = 500
        Define.InitConfig(i + 6) = 500
        Define.InitConfig(i + 7) = 1500
        Define.InitConfig(i + 8) = 500
        Define.InitConfig(i + 9) = 276
        i = i + 10
        Define.InitConfig(i + 0) = 0
        Define.InitConfig(i + 1) = 0
        Define.InitConfig(i + 2) = 0
        Define.InitConfig(i + 3) = 230
        Define.InitConfig(i + 4) = 230
        Define.InitConfig(i + 5) = 500
        Define.InitConfig(i + 6) = 500
        Define.InitConfig(i + 7) = 1500
        Define.InitConfig(i + 8) = 500
        Define.InitConfig(i + 9) = 276
        ' i = 672 starts the parallel-running block, 87 words. The first six words are the
        ' dead-bus voltage (300), sync voltage difference (30), positive and negative frequency
        ' differences (2, 1), phase angle difference (10) and slip frequency (10).
        i = i + 10
        Define.InitConfig(i + 0) = 300
        Define.InitConfig(i + 1) = 30
        Define.InitConfig(i + 2) = 2
        Define.InitConfig(i + 3) = 1
        Define.InitConfig(i + 4) = 10
        Define.InitConfig(i + 5) = 10
        ' The speed regulator section at i+6..i+13 has interface type 1, output centre 0, range
        ' 20, reverse 0 and four gain or stability words of 20. The voltage regulator section at
        ' i+14..i+21 has the same shape with interface type 2.
        Define.InitConfig(i + 6) = 1
        Define.InitConfig(i + 7) = 0
        Define.InitConfig(i + 8) = 20
        Define.InitConfig(i + 9) = 0
        Define.InitConfig(i + 10) = 20
        Define.InitConfig(i + 11) = 20
        Define.InitConfig(i + 12) = 20
        Define.InitConfig(i + 13) = 20
        Define.InitConfig(i + 14) = 2
        Define.InitConfig(i + 15) = 0
        Define.InitConfig(i + 16) = 20
        Define.InitConfig(i + 17) = 0
        Define.InitConfig(i + 18) = 20
        Define.InitConfig(i + 19) = 20
        Define.InitConfig(i + 20) = 20
        Define.InitConfig(i + 21) = 20
        ' Four relay groups of four words (dead band, gain, stability, response) cover sync
        ' frequency, active power, sync voltage and reactive power. Each group is 10, 10, 10, 50.
        Define.InitConfig(i + 22) = 10
        Define.InitConfig(i + 23) = 10
        Define.InitConfig(i + 24) = 10
        Define.InitConfig(i + 25) = 50
        Define.InitConfig(i + 26) = 10
        Define.InitConfig(i + 27) = 10
        Define.InitConfig(i + 28) = 10
        Define.InitConfig(i + 29) = 50
        Define.InitConfig(i + 30) = 10
        Define.InitConfig(i + 31) = 10
        Define.InitConfig(i + 32) = 10
        Define.InitConfig(i + 33) = 50
        Define.InitConfig(i + 34) = 10
        Define.InitConfig(i + 35) = 10
        Define.InitConfig(i + 36) = 10
        Define.InitConfig(i + 37) = 50
        ' Load-sharing settings: both output load types are 1, minimum load is 50%, runtime
        ' balance is off and start by run hours is 1. Ramp slope is 30 and sync failure time is
        ' 600 at i+43 and i+44. The start and stop thresholds are 80% and 50% at i+47 and i+48.
        ' The unit count is 2 at i+49.
        Define.InitConfig(i + 38) = 1
        Define.InitConfig(i + 39) = 1
        Define.InitConfig(i + 40) = 50
        Define.InitConfig(i + 41) = 0
        Define.InitConfig(i + 42) = 1
        Define.InitConfig(i + 43) = 30
        Define.InitConfig(i + 44) = 600
        Define.InitConfig(i + 45) = 1
        Define.InitConfig(i + 46) = 1
        Define.InitConfig(i + 47) = 80
        Define.InitConfig(i + 48) = 50
        Define.InitConfig(i + 49) = 2
        Define.InitConfig(i + 50) = 1
        Define.InitConfig(i + 51) = 0
        Define.InitConfig(i + 52) = 0
        Define.InitConfig(i + 53) = 0
        Define.InitConfig(i + 54) = 0
        Define.InitConfig(i + 55) = 30
        Define.InitConfig(i + 56) = 0
        Define.InitConfig(i + 57) = 50
        Define.InitConfig(i + 58) = 1
        Define.InitConfig(i + 59) = 0
        Define.InitConfig(i + 60) = 0
        ' The full-load active and reactive power words, 345 and 258 at i+61..i+62, reappear as
        ' the mains maximum active and reactive loads at i+64..i+65. The mains CT primary current,
        ' 500, sits between the two pairs.
        Define.InitConfig(i + 61) = 345
        Define.InitConfig(i + 62) = 258
        Define.InitConfig(i + 63) = 500
        Define.InitConfig(i + 64) = 345
        Define.InitConfig(i + 65) = 258
        Define.InitConfig(i + 66) = 0
        Define.InitConfig(i + 67) = 0
        ' i+68 (2) is the sync release delay. Words i+69..i+86 are six three-word mains decoupling
        ' groups of action, threshold and delay. These are over-voltage (0, 110, 1), under-voltage
        ' (0, 90, 1), over-frequency (0, 101, 1), under-frequency (0, 94, 1), frequency change
        ' rate (0, 20, 0) and phase change (0, 60, 0). Every action word is 0.
        Define.InitConfig(i + 68) = 2
        Define.InitConfig(i + 69) = 0
        Define.InitConfig(i + 70) = 110
        Define.InitConfig(i + 71) = 1
        Define.InitConfig(i + 72) = 0
        Define.InitConfig(i + 73) = 90
        Define.InitConfig(i + 74) = 1
        Define.InitConfig(i + 75) = 0
        Define.InitConfig(i + 76) = 101
        Define.InitConfig(i + 77) = 1
        Define.InitConfig(i + 78) = 0
        Define.InitConfig(i + 79) = 94
        Define.InitConfig(i + 80) = 1
        Define.InitConfig(i + 81) = 0
        Define.InitConfig(i + 82) = 20
        Define.InitConfig(i + 83) = 0
        Define.InitConfig(i + 84) = 0
        Define.InitConfig(i + 85) = 60
        Define.InitConfig(i + 86) = 0
        ' i = 759 starts the function keys. F1 is enabled with function 12 and F2 with function
        ' 17. Each key is followed by two reserved zero words.
        i = i + 87
        Define.InitConfig(i + 0) = 1
        Define.InitConfig(i + 1) = 12
        Define.InitConfig(i + 2) = 0
        Define.InitConfig(i + 3) = 0
        Define.InitConfig(i + 4) = 1
        Define.InitConfig(i + 5) = 17
        Define.InitConfig(i + 6) = 0
        Define.InitConfig(i + 7) = 0
        ' i = 767, the last slot, is labelled controller model and set to 0.
        i = i + 8
        Define.InitConfig(i + 0) = 0
        ' Sets 100 entries of both Indataconfig_SensorWord and Modconfig_SensorWord to 8224, the
        ' same word used for the display-string slots. This routine does not allocate these
        ' arrays, so both must already exist with at least 100 slots, or the loop throws.
        For q As Integer = 0 To 99
            Define.Indataconfig_SensorWord(q) = 8224
            Define.Modconfig_SensorWord(q) = 8224
        Next
    End Sub
    ''' <summary>
    ''' Fills GetActionName with texts in groups of 16, using temp as the group base, so group g
    ''' starts at 16 × g and 768 slots give room for 48 groups. Most positions are fixed offsets.
    ''' Some come from Enum.Parse on a Mod_ComProtocol enum: the member named by a built string
    ''' gives the offset within the group. Enum.Parse throws ArgumentException when no member has
    ''' that exact name, which ends the routine with later slots still Nothing.
    ''' </summary>
    Sub AlarmName()
        Dim temp As Integer = 0
        Define.GetActionName = New String(767) {}
        ' Group 0 holds the summary alarm kinds at 0–5: common alarm, shutdown, warning, trip with
        ' stop, trip without stop, and the combined form. Two reserved slots follow. Then come the
        ' manual-test, auto, manual and stop mode flags at 8–11, the F1 and F2 functions at 12–13
        ' and system start at 15.
        Define.GetActionName(0) = "公共报警"
        Define.GetActionName(1) = "公共停机报警"
        Define.GetActionName(2) = "公共警告报警"
        Define.GetActionName(3) = "公共跳闸停机报警"
        Define.GetActionName(4) = "公共跳闸不停机"
        Define.GetActionName(5) = "公共跳闸停机报警和公共停机报警"
        Define.GetActionName(6) = "保留"
        Define.GetActionName(7) = "保留"
        Define.GetActionName(8) = "系统在手动试机模式"
        Define.GetActionName(9) = "系统在自动模式"
        Define.GetActionName(10) = "系统在手动模式"
        Define.GetActionName(11) = "系统在停机模式"
        Define.GetActionName(12) = "F1功能"
        Define.GetActionName(13) = "F2功能"
        Define.GetActionName(14) = "保留"
        Define.GetActionName(15) = "系统开机"
        ' Group 1 (16–31) holds shutdown alarms, from emergency stop at 16 through the low oil
        ' pressure input at 31.
        temp = 16
        Define.GetActionName(temp + 0) = "紧急停机报警"
        Define.GetActionName(temp + 1) = "超速报警停机"
        Define.GetActionName(temp + 2) = "欠速停机"
        Define.GetActionName(temp + 3) = "速度信号丢失"
        Define.GetActionName(temp + 4) = "发电过频停机"
        Define.GetActionName(temp + 5) = "发电欠频停机"
        Define.GetActionName(temp + 6) = "发电过压停机"
        Define.GetActionName(temp + 7) = "发电欠压停机"
        Define.GetActionName(temp + 8) = "起动失败报警"
        Define.GetActionName(temp + 9) = "发电过流停机"
        Define.GetActionName(temp + 10) = "维护时间到停机"
        Define.GetActionName(temp + 11) = "ECU报警停机"
        Define.GetActionName(temp + 12) = "逆功率报警停机"
        Define.GetActionName(temp + 13) = "过功率报警停机"
        Define.GetActionName(temp + 14) = "温度高输入报警停机"
        Define.GetActionName(temp + 15) = "油压低输入报警停机"
        ' Group 2 (32–47) holds further shutdown alarms: ECU communication, bus and phase faults,
        ' sequence currents, excitation loss, and the temperature and oil-pressure sensors. Slots
        ' 43 and 47 are reserved.
        temp = temp + 16
        Define.GetActionName(temp + 0) = "ECU通信失败报警停机"
        Define.GetActionName(temp + 1) = "MSCID错误报警停机"
        Define.GetActionName(temp + 2) = "总线电压故障报警停机"
        Define.GetActionName(temp + 3) = "发电相位错误报警停机"
        Define.GetActionName(temp + 4) = "总线市电相位错误报警停机"
        Define.GetActionName(temp + 5) = "负序电流报警停机"
        Define.GetActionName(temp + 6) = "零序电流报警停机"
        Define.GetActionName(temp + 7) = "失磁报警停机"
        Define.GetActionName(temp + 8) = "温度开路停机"
        Define.GetActionName(temp + 9) = "温度高报警停机"
        Define.GetActionName(temp + 10) = "温度低报警停机"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "油压开路停机"
        Define.GetActionName(temp + 13) = "油压高报警停机"
        Define.GetActionName(temp + 14) = "油压低报警停机"
        Define.GetActionName(temp + 15) = "保留"
        ' Group 3 (48–63) covers the level sensor and programmable sensors 1 and 2. Each sensor
        ' has open-circuit, high and low shutdown entries plus one reserved slot, and 60–63 are
        ' reserved.
        temp = temp + 16
        Define.GetActionName(temp + 0) = "液位开路停机"
        Define.GetActionName(temp + 1) = "液位高报警停机"
        Define.GetActionName(temp + 2) = "液位低报警停机"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "可编程1开路停机"
        Define.GetActionName(temp + 5) = "可编程1高停机"
        Define.GetActionName(temp + 6) = "可编程1低停机"
        Define.GetActionName(temp + 7) = "保留"
        Define.GetActionName(temp + 8) = "可编程2开路停机"
        Define.GetActionName(temp + 9) = "可编程2高停机"
        Define.GetActionName(temp + 10) = "可编程2低停机"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        ' Groups 4–6 (64–111) hold only the reserved text.
        temp = temp + 16
        Define.GetActionName(temp + 0) = "保留"
        Define.GetActionName(temp + 1) = "保留"
        Define.GetActionName(temp + 2) = "保留"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "保留"
        Define.GetActionName(temp + 5) = "保留"
        Define.GetActionName(temp + 6) = "保留"
        Define.GetActionName(temp + 7) = "保留"
        Define.GetActionName(temp + 8) = "保留"
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        Define.GetActionName(temp + 0) = "保留"
        Define.GetActionName(temp + 1) = "保留"
        Define.GetActionName(temp + 2) = "保留"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "保留"
        Define.GetActionName(temp + 5) = "保留"
        Define.GetActionName(temp + 6) = "保留"
        Define.GetActionName(temp + 7) = "保留"
        Define.GetActionName(temp + 8) = "保留"
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        Define.GetActionName(temp + 0) = "保留"
        Define.GetActionName(temp + 1) = "保留"
        Define.GetActionName(temp + 2) = "保留"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "保留"
        Define.GetActionName(temp + 5) = "保留"
        Define.GetActionName(temp + 6) = "保留"
        Define.GetActionName(temp + 7) = "保留"
        Define.GetActionName(temp + 8) = "保留"
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        ' Group 7 (112–127). ab_lh runs from 1 to 9 and builds names such as 输入口3停机 (input 3
        ' shutdown). The JianKong9 member with that exact name gives the offset, so the text lands
        ' at 112 plus that member's value. The stored text is the same string used for the lookup.
        Dim ab_lh As Integer = 0
        For ab_lh = 1 To 9
            Dim my_string As String = "输入口" & ab_lh & "停机"
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong9), my_string))) = my_string
        Next
        ' These fixed writes to offsets 9–15 run after the loop. Any loop entry that the enum
        ' places at one of these offsets is therefore overwritten with the reserved text.
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        ' Groups 8 and 9 (128–159) hold only the reserved text.
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        ' Group 10 (160–175) is reserved up to 173, with close failure at 174 and open failure at
        ' 175.
        For abab As Integer = 0 To 13
            Define.GetActionName(temp + abab) = "保留"
        Next
        Define.GetActionName(temp + 14) = "合闸故障停机"
        Define.GetActionName(temp + 15) = "分闸故障停机"
        temp = temp + 16
        ' Group 11 (176–191) holds trip-and-shutdown alarms. Overcurrent, maintenance due, reverse
        ' power and over-power take 176–179. The nine input trips are placed through the
        ' Jiankong13 enum, and 189–191 are reserved.
        Define.GetActionName(temp + 0) = "过流跳闸停机"
        Define.GetActionName(temp + 1) = "维护时间到"
        Define.GetActionName(temp + 2) = "逆功率跳闸停机"
        Define.GetActionName(temp + 3) = "过功率跳闸停机"
        For ab_lh = 1 To 9
            Dim my_string As String = "输入口" & ab_lh & "跳闸停机"
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.Jiankong13), my_string))) = my_string
        Next
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"

        temp = temp + 16
        ' Groups 12 and 13 (192–223) are reserved. Group 14 (224–239) is reserved up to 233. It
        ' then holds trip-and-shutdown texts for mains capacity, MSC module count, excitation
        ' loss, zero- and negative-sequence current and sync failure.
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 9
            Define.GetActionName(temp + abab) = "保留"
        Next
        Define.GetActionName(temp + 10) = "市电容量不足跳闸停机"
        Define.GetActionName(temp + 11) = "MSC模块少跳闸停机"
        Define.GetActionName(temp + 12) = "失磁跳闸停机"
        Define.GetActionName(temp + 13) = "零序电流跳闸停机"
        Define.GetActionName(temp + 14) = "负序电流跳闸停机"
        Define.GetActionName(temp + 15) = "同步失败跳闸停机"
        temp = temp + 16
        ' Group 15 (240–255) mirrors group 11 for trips that do not shut down. Its input positions
        ' come from JianKong17, and 253–255 are reserved.
        Define.GetActionName(temp + 0) = "过流跳闸不停机"
        Define.GetActionName(temp + 1) = "维护时间到"
        Define.GetActionName(temp + 2) = "逆功率"
        Define.GetActionName(temp + 3) = "过功率"
        For ab_lh = 1 To 9
            Dim my_string As String = "输入口" & ab_lh & "跳闸不停机"
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong17), my_string))) = my_string
        Next
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        ' Groups 16 and 17 (256–287) are reserved. Group 18 (288–303) is reserved up to 295, then
        ' lists trips without shutdown for generator voltage, frequency, excitation, sequence
        ' current and sync failure.
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 7
            Define.GetActionName(temp + abab) = "保留"
        Next
        Define.GetActionName(temp + 8) = "发电欠压跳闸不停机"
        Define.GetActionName(temp + 9) = "发电过压跳闸不停机"
        Define.GetActionName(temp + 10) = "发电欠频跳闸不停机"
        Define.GetActionName(temp + 11) = "发电过频跳闸不停机"
        Define.GetActionName(temp + 12) = "失磁跳闸不停机"
        Define.GetActionName(temp + 13) = "零序电流跳闸不停机"
        Define.GetActionName(temp + 14) = "负序电流跳闸不停机"
        Define.GetActionName(temp + 15) = "同步失败跳闸不停机"
        temp = temp + 16
        ' Group 19 (304–319) holds warnings, from overspeed at 304 to ECU warning at 319.
        Define.GetActionName(temp + 0) = "超速警告"
        Define.GetActionName(temp + 1) = "欠速警告"
        Define.GetActionName(temp + 2) = "速度信号丢失"
        Define.GetActionName(temp + 3) = "发电过频警告"
        Define.GetActionName(temp + 4) = "发电欠频警告"
        Define.GetActionName(temp + 5) = "发电过压警告"
        Define.GetActionName(temp + 6) = "发电欠压警告"
        Define.GetActionName(temp + 7) = "过流"
        Define.GetActionName(temp + 8) = "停机失败警告"
        Define.GetActionName(temp + 9) = "充电失败警告"
        Define.GetActionName(temp + 10) = "电池过压警告"
        Define.GetActionName(temp + 11) = "电池欠压警告"
        Define.GetActionName(temp + 12) = "维护时间到警告"
        Define.GetActionName(temp + 13) = "逆功率警告"
        Define.GetActionName(temp + 14) = "过功率警告"
        Define.GetActionName(temp + 15) = "ECU警告"
        temp = temp + 16
        ' Group 20 (320–335) holds phase, sync, sequence-current, excitation, switch-transfer and
        ' temperature and oil-pressure sensor warnings. It is laid out like shutdown group 2, with
        ' reserved slots at 331 and 335.
        Define.GetActionName(temp + 0) = "发电缺相警告"
        Define.GetActionName(temp + 1) = "发电逆相序警告"
        Define.GetActionName(temp + 2) = "同步失败警告"
        Define.GetActionName(temp + 3) = "负序电流警告"
        Define.GetActionName(temp + 4) = "零序电流警告"
        Define.GetActionName(temp + 5) = "失磁警告"
        Define.GetActionName(temp + 6) = "市电开关转换失败警告"
        Define.GetActionName(temp + 7) = "开关转换失败"
        Define.GetActionName(temp + 8) = "温度传感器开路"
        Define.GetActionName(temp + 9) = "温度高警告"
        Define.GetActionName(temp + 10) = "温度低警告"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "油压传感器开路"
        Define.GetActionName(temp + 13) = "油压高警告"
        Define.GetActionName(temp + 14) = "油压低警告"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        ' Group 21 (336–351) mirrors shutdown group 3 for warnings. It covers the level sensor and
        ' programmable sensors 1 and 2, each with open, high and low entries and a reserved slot,
        ' and 348–351 are reserved.
        Define.GetActionName(temp + 0) = "液位传感器开路"
        Define.GetActionName(temp + 1) = "液位高警告"
        Define.GetActionName(temp + 2) = "液位低警告"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "可编程1开路"
        Define.GetActionName(temp + 5) = "可编程1高警告"
        Define.GetActionName(temp + 6) = "可编程1低警告"
        Define.GetActionName(temp + 7) = "保留"
        Define.GetActionName(temp + 8) = "可编程2开路"
        Define.GetActionName(temp + 9) = "可编程2高警告"
        Define.GetActionName(temp + 10) = "可编程2低警告"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        ' Groups 22–26 (352–431) hold only the reserved text.
        Define.GetActionName(temp + 0) = "保留"
        Define.GetActionName(temp + 1) = "保留"
        Define.GetActionName(temp + 2) = "保留"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "保留"
        Define.GetActionName(temp + 5) = "保留"
        Define.GetActionName(temp + 6) = "保留"
        Define.GetActionName(temp + 7) = "保留"
        Define.GetActionName(temp + 8) = "保留"
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        Define.GetActionName(temp + 0) = "保留"
        Define.GetActionName(temp + 1) = "保留"
        Define.GetActionName(temp + 2) = "保留"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "保留"
        Define.GetActionName(temp + 5) = "保留"
        Define.GetActionName(temp + 6) = "保留"
        Define.GetActionName(temp + 7) = "保留"
        Define.GetActionName(temp + 8) = "保留"
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        Define.GetActionName(temp + 0) = "保留"
        Define.GetActionName(temp + 1) = "保留"
        Define.GetActionName(temp + 2) = "保留"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "保留"
        Define.GetActionName(temp + 5) = "保留"
        Define.GetActionName(temp + 6) = "保留"
        Define.GetActionName(temp + 7) = "保留"
        Define.GetActionName(temp + 8) = "保留"
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        Define.GetActionName(temp + 0) = "保留"
        Define.GetActionName(temp + 1) = "保留"
        Define.GetActionName(temp + 2) = "保留"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "保留"
        Define.GetActionName(temp + 5) = "保留"
        Define.GetActionName(temp + 6) = "保留"
        Define.GetActionName(temp + 7) = "保留"
        Define.GetActionName(temp + 8) = "保留"
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        ' Group 27 (432–447) is reserved up to 442. It then holds water pump, door opening and
        ' door closing failures, mains capacity and MSC module count warnings.
        For abab As Integer = 0 To 10
            Define.GetActionName(temp + abab) = "保留"
        Next
        Define.GetActionName(temp + 11) = "水泵故障警告"
        Define.GetActionName(temp + 12) = "舱门开启故障警告"
        Define.GetActionName(temp + 13) = "舱门关闭故障警告"
        Define.GetActionName(temp + 14) = "市电容量不足警告"
        Define.GetActionName(temp + 15) = "MSC模块少警告"
        temp = temp + 16
        ' Group 28 (448–463) holds input 1–9 warnings at fixed offsets 448–456 and reserved texts
        ' at 457–459.
        Define.GetActionName(temp + 0) = "输入口1警告"
        Define.GetActionName(temp + 1) = "输入口2警告"
        Define.GetActionName(temp + 2) = "输入口3警告"
        Define.GetActionName(temp + 3) = "输入口4警告"
        Define.GetActionName(temp + 4) = "输入口5警告"
        Define.GetActionName(temp + 5) = "输入口6警告"
        Define.GetActionName(temp + 6) = "输入口7警告"
        Define.GetActionName(temp + 7) = "输入口8警告"
        Define.GetActionName(temp + 8) = "输入口9警告"
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        ' Looks up the numbered members 保留1 to 保留4 of JianKong30 only to find their offsets. It
        ' then stores the plain reserved text without the number. The fixed writes leave offsets
        ' 12–15 open for these four.
        For abab As Integer = 1 To 4
            Dim my_string As String = "保留" & abab
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong30), my_string))) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        ' Group 30 (480–495) starts with alarm inhibit, maintenance due, inside the no-start
        ' window and GSM failure at 480–483.
        Define.GetActionName(temp + 0) = "禁止报警停机"
        Define.GetActionName(temp + 1) = "维护时间到"
        Define.GetActionName(temp + 2) = "在不开机时间内"
        Define.GetActionName(temp + 3) = "GSM通信失败"
        ' Four expansion-input and eight expansion-output failure names are looked up in
        ' JianKong32, but each slot found gets the reserved text, not the looked-up name. The
        ' twelve lookups match the twelve offsets, 4–15, that the fixed writes leave open.
        For abab As Integer = 1 To 4
            Dim my_string As String = "扩展输入模块" & abab & "通信失败指示"
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong32), my_string))) = "保留"
        Next
        For abab As Integer = 1 To 8
            Dim my_string As String = "扩展输出模块" & abab & "通信失败指示"
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong32), my_string))) = "保留"
        Next
        temp = temp + 16
        ' Group 31 (496–511): reserved at 496–501, then auto mode input and auto mode failure at
        ' 502–503. Five JianKong33 reserved lookups follow, then overcurrent, reverse power and
        ' over-power indications at 509–511. The fixed writes leave offsets 8–12 open for the five
        ' lookups.
        Define.GetActionName(temp + 0) = "保留"
        Define.GetActionName(temp + 1) = "保留"
        Define.GetActionName(temp + 2) = "保留"
        Define.GetActionName(temp + 3) = "保留"
        Define.GetActionName(temp + 4) = "保留"
        Define.GetActionName(temp + 5) = "保留"
        Define.GetActionName(temp + 6) = "自动模式输入"
        Define.GetActionName(temp + 7) = "自动模式失效"
        For abab As Integer = 1 To 5
            Dim my_string As String = "保留" & abab
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong33), my_string))) = "保留"
        Next
        Define.GetActionName(temp + 13) = "过流指示"
        Define.GetActionName(temp + 14) = "逆功率指示"
        Define.GetActionName(temp + 15) = "过功率指示"
        temp = temp + 16
        ' Group 32 (512–527): nine input indications placed through JianKong34, fixed reserved
        ' texts at 521–523, one more reserved lookup, then excitation loss and zero- and
        ' negative-sequence indications at 525–527. The writes at offsets 9–11 come after the
        ' first loop, so they override any input that the enum maps there.
        For abab As Integer = 1 To 9
            Dim my_string As String = "输入口" & abab & "指示"
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong34), my_string))) = my_string
        Next
        Define.GetActionName(temp + 9) = "保留"
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        For abab As Integer = 1 To 1
            Dim my_string As String = "保留" & abab
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong34), my_string))) = "保留"
        Next
        Define.GetActionName(temp + 13) = "失磁指示"
        Define.GetActionName(temp + 14) = "零序电流指示"
        Define.GetActionName(temp + 15) = "负序电流指示"
        temp = temp + 16
        ' Group 33 (528–543): all 16 slots first get the reserved text, then offsets 0–7 are
        ' overwritten with mains and generator status pairs. Only 536–543 stay reserved. Reversing
        ' these two steps would wipe the status texts.
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        Define.GetActionName(temp + 0) = "市电正常"
        Define.GetActionName(temp + 1) = "市电异常"
        Define.GetActionName(temp + 2) = "发电机运行"
        Define.GetActionName(temp + 3) = "发电机停机"
        Define.GetActionName(temp + 4) = "市电带载"
        Define.GetActionName(temp + 5) = "发电带载"
        Define.GetActionName(temp + 6) = "系统在自动模式"
        Define.GetActionName(temp + 7) = "系统不在自动模式"
        temp = temp + 16
        ' Group 34 (544–559) holds the emergency input state at 544 and nine input states placed
        ' through JianKong36. Slots 554–559 are reserved.
        Define.GetActionName(temp + 0) = "紧急输入口状态"
        For abab As Integer = 1 To 9
            Dim my_string As String = "输入口" & abab & "状态"
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong36), my_string))) = my_string
        Next
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        ' Group 35 (560–575) holds only the reserved text.
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        ' Group 36 (576–591) holds the fuel and crank relay states at 576–577 and eight
        ' programmable output states placed through JianKong38. Slots 586–591 are reserved.
        Define.GetActionName(temp + 0) = "燃油继电器输出状态"
        Define.GetActionName(temp + 1) = "起动继电器输出状态"
        For abab As Integer = 1 To 8
            Dim my_string As String = "可编程输出口" & abab & "状态"
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong38), my_string))) = my_string
        Next
        Define.GetActionName(temp + 10) = "保留"
        Define.GetActionName(temp + 11) = "保留"
        Define.GetActionName(temp + 12) = "保留"
        Define.GetActionName(temp + 13) = "保留"
        Define.GetActionName(temp + 14) = "保留"
        Define.GetActionName(temp + 15) = "保留"
        temp = temp + 16
        ' Groups 37–41 (592–671) hold only the reserved text.
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        ' Group 42 (672–687) holds mains normal, mains closed, generator normal and generator
        ' closed at 672–675, then reserved 676–679. Eight JianKong44 reserved lookups cover the
        ' remaining eight offsets.
        Define.GetActionName(temp + 0) = "市电正常"
        Define.GetActionName(temp + 1) = "市电合闸"
        Define.GetActionName(temp + 2) = "发电正常"
        Define.GetActionName(temp + 3) = "发电合闸"
        Define.GetActionName(temp + 4) = "保留"
        Define.GetActionName(temp + 5) = "保留"
        Define.GetActionName(temp + 6) = "保留"
        Define.GetActionName(temp + 7) = "保留"
        For abab As Integer = 1 To 8
            Dim my_string As String = "保留" & abab
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong44), my_string))) = "保留"
        Next
        temp = temp + 16
        ' Group 43 (688–703) lists mains fault kinds, from mains abnormal through frequency
        ' change, at 688–700. Three JianKong45 reserved lookups cover offsets 13–15.
        Define.GetActionName(temp + 0) = "市电异常"
        Define.GetActionName(temp + 1) = "市电过压"
        Define.GetActionName(temp + 2) = "市电欠压"
        Define.GetActionName(temp + 3) = "市电过频"
        Define.GetActionName(temp + 4) = "市电欠频"
        Define.GetActionName(temp + 5) = "市电缺相"
        Define.GetActionName(temp + 6) = "市电逆相序"
        Define.GetActionName(temp + 7) = "无市电"
        Define.GetActionName(temp + 8) = "市电过流"
        Define.GetActionName(temp + 9) = "市电过功"
        Define.GetActionName(temp + 10) = "市电逆功"
        Define.GetActionName(temp + 11) = "市电相位突变"
        Define.GetActionName(temp + 12) = "市电过频变"
        For abab As Integer = 1 To 3
            Dim my_string As String = "保留" & abab
            Define.GetActionName(temp + CInt([Enum].Parse(GetType(Mod_ComProtocol.JianKong45), my_string))) = "保留"
        Next
        temp = temp + 16
        ' Group 44 (704–719) holds inputs 1–6 active at 704–709, and 710–719 are reserved.
        Define.GetActionName(temp + 0) = "输入口1有效"
        Define.GetActionName(temp + 1) = "输入口2有效"
        Define.GetActionName(temp + 2) = "输入口3有效"
        Define.GetActionName(temp + 3) = "输入口4有效"
        Define.GetActionName(temp + 4) = "输入口5有效"
        Define.GetActionName(temp + 5) = "输入口6有效"
        For abab As Integer = 6 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        ' Group 45 (720–735) holds only the reserved text.
        For abab As Integer = 0 To 15
            Define.GetActionName(temp + abab) = "保留"
        Next
        temp = temp + 16
        ' Group 46 sets only 736–741: mains over- and under-frequency and over- and under-voltage
        ' electrical trips, then the ROCOF and VS decoupling entries. Slots 742–767 are never
        ' written and stay Nothing, so any reader of those indexes must handle a null entry.
        Define.GetActionName(temp + 0) = "市电过频电气跳闸"
        Define.GetActionName(temp + 1) = "市电欠频电气跳闸"
        Define.GetActionName(temp + 2) = "市电过压电气跳闸"
        Define.GetActionName(temp + 3) = "市电欠压电气跳闸"
        Define.GetActionName(temp + 4) = "市电解列保护ROCOF"
        Define.GetActionName(temp + 5) = "市电解裂保护VS"
    End Sub
    ''' <summary>
    ''' Fills GetName with a label for each InitConfig index, stepping i through the same block
    ''' sizes as IndataConfig_Init so that GetName(k) describes InitConfig(k). A suffix in
    ''' parentheses gives the unit or scale, such as (V), (0.1Hz), (s), (%) or (r/min). Indexes
    ''' 378–420 stay Nothing, as may any input-block offset that HGM_Config_Input does not reach.
    ''' Some texts repeat, such as 保留1 at 78 and 761, so a label cannot always be mapped back to a
    ''' single index.
    ''' </summary>
    Sub Fun_Name_init()
        Dim i As Integer = 0
        Define.GetName = New String(767) {}
        ' Mains labels 0–26. Each warning group reads enable, threshold, return and delay,
        ' matching the four-word groups in InitConfig.
        Define.GetName(0) = "市电供电系统"
        Define.GetName(1) = "市电额定电压(V)"
        Define.GetName(2) = "市电额定频率(0.1Hz)"
        Define.GetName(3) = "市电正常延时(s)"
        Define.GetName(4) = "市电异常延时(s)"
        Define.GetName(5) = "市电电压互感器使能"
        Define.GetName(6) = "电压互感器初级电压(V)"
        Define.GetName(7) = "电压互感器次级电压(V)"
        Define.GetName(8) = "市电过压警告使能"
        Define.GetName(9) = "市电过压警告阈值(%)"
        Define.GetName(10) = "市电过压警告返回值(%)"
        Define.GetName(11) = "市电过压警告延时值(s)"
        Define.GetName(12) = "市电欠压警告使能"
        Define.GetName(13) = "市电欠压警告阈值(%)"
        Define.GetName(14) = "市电欠压警告返回值(%)"
        Define.GetName(15) = "市电欠压警告延时值(s)"
        Define.GetName(16) = "市电过频警告使能"
        Define.GetName(17) = "市电过频警告阈值(%)"
        Define.GetName(18) = "市电过频警告返回值(%)"
        Define.GetName(19) = "市电过频警告延时值(s)"
        Define.GetName(20) = "市电欠频警告使能"
        Define.GetName(21) = "市电欠频警告阈值(%)"
        Define.GetName(22) = "市电欠频警告返回值(%)"
        Define.GetName(23) = "市电欠频警告延时值(s)"
        Define.GetName(24) = "缺相监测使能"
        Define.GetName(25) = "逆相序监测使能"
        Define.GetName(26) = "市电监测使能"
        ' Timing labels 27–39, all in seconds.
        i = 27
        Define.GetName(i + 0) = "开机延时(s)"
        Define.GetName(i + 1) = "停机延时(s)"
        Define.GetName(i + 2) = "预热时间(s)"
        Define.GetName(i + 3) = "起动时间(s)"
        Define.GetName(i + 4) = "起动间隔时间(s)"
        Define.GetName(i + 5) = "安全运行时间(s)"
        Define.GetName(i + 6) = "开机怠速时间(s)"
        Define.GetName(i + 7) = "高速暖机时间(s)"
        Define.GetName(i + 8) = "高速散热时间(s)"
        Define.GetName(i + 9) = "停机怠速时间(s)"
        Define.GetName(i + 10) = "得电停机时间(s)"
        Define.GetName(i + 11) = "机组停稳时间(s)"
        Define.GetName(i + 12) = "机组停稳后时间(s)"
        ' Engine labels 40–84, starting with engine type, tooth count and rated speed. Shutdown
        ' groups have three labels and warning groups have four.
        i = i + 13
        Define.GetName(i + 0) = "发动机类型"
        Define.GetName(i + 1) = "发动机齿数"
        Define.GetName(i + 2) = "发动机额定转速(r/min)"
        Define.GetName(i + 3) = "带载转速(%)"
        Define.GetName(i + 4) = "速度信号丢失延时(s)"
        Define.GetName(i + 5) = "速度信号丢失动作"
        Define.GetName(i + 6) = "超速停机使能"
        Define.GetName(i + 7) = "超速停机阈值(%)"
        Define.GetName(i + 8) = "超速停机延时值(s)"
        Define.GetName(i + 9) = "欠速停机使能"
        Define.GetName(i + 10) = "欠速停机阈值(%)"
        Define.GetName(i + 11) = "欠速停机延时值(s)"
        Define.GetName(i + 12) = "超速警告使能"
        Define.GetName(i + 13) = "超速警告阈值(%)"
        Define.GetName(i + 14) = "超速警告返回值(%)"
        Define.GetName(i + 15) = "超速警告延时值(s)"
        Define.GetName(i + 16) = "欠速警告使能"
        Define.GetName(i + 17) = "欠速警告阈值(%)"
        Define.GetName(i + 18) = "欠速警告返回值(%)"
        Define.GetName(i + 19) = "欠速警告延时值(s)"
        Define.GetName(i + 20) = "电池额定电压(V)"
        Define.GetName(i + 21) = "电池电压过高警告使能"
        Define.GetName(i + 22) = "电池电压过高警告阈值(%)"
        Define.GetName(i + 23) = "电池电压过高警告返回值(%)"
        Define.GetName(i + 24) = "电池电压过高警告延时值(s)"
        Define.GetName(i + 25) = "电池电压过低警告使能"
        Define.GetName(i + 26) = "电池电压过低警告阈值(%)"
        Define.GetName(i + 27) = "电池电压过低警告返回值(%)"
        Define.GetName(i + 28) = "电池电压过低警告延时值(s)"
        Define.GetName(i + 29) = "充电失败警告使能"
        Define.GetName(i + 30) = "充电失败警告阈值(%)"
        Define.GetName(i + 31) = "充电失败警告返回值(%)"
        Define.GetName(i + 32) = "充电失败警告延时值(s)"
        ' Labels 73–84: crank count, success condition and its three thresholds, four reserved
        ' entries, then the door control settings.
        Define.GetName(i + 33) = "起动次数"
        Define.GetName(i + 34) = "起动成功条件内容"
        Define.GetName(i + 35) = "发电频率(%)"
        Define.GetName(i + 36) = "转速(r/min)"
        Define.GetName(i + 37) = "机油压力(kPa)"
        Define.GetName(i + 38) = "保留1"
        Define.GetName(i + 39) = "保留2"
        Define.GetName(i + 40) = "保留3"
        Define.GetName(i + 41) = "保留4"
        Define.GetName(i + 42) = "舱门控制使能"
        Define.GetName(i + 43) = "舱门状态检测使能"
        Define.GetName(i + 44) = "舱门检测延时(s)"

        ' Generator labels 85–123. Shutdown entries have three labels (enable, threshold, delay)
        ' and warning entries have four, matching InitConfig's grouping.
        i = i + 45
        Define.GetName(i + 0) = "交流供电模式"
        Define.GetName(i + 1) = "发电机极数"
        Define.GetName(i + 2) = "发电额定电压(V)"
        Define.GetName(i + 3) = "带载电压(%)"
        Define.GetName(i + 4) = "发电额定频率(0.1Hz)"
        Define.GetName(i + 5) = "带载频率(%)"
        Define.GetName(i + 6) = "电压互感器使能"
        Define.GetName(i + 7) = "电压互感器初级电压(V)"
        Define.GetName(i + 8) = "电压互感器次级电压(V)"
        Define.GetName(i + 9) = "发电过压停机使能"
        Define.GetName(i + 10) = "发电过压停机阈值(%)"
        Define.GetName(i + 11) = "发电过压停机延时值(s)"
        Define.GetName(i + 12) = "发电欠压停机使能"
        Define.GetName(i + 13) = "发电欠压停机阈值(%)"
        Define.GetName(i + 14) = "发电欠压停机延时值(s)"
        Define.GetName(i + 15) = "超频停机使能"
        Define.GetName(i + 16) = "超频停机阈值(%)"
        Define.GetName(i + 17) = "超频停机延时值(s)"
        Define.GetName(i + 18) = "欠频停机使能"
        Define.GetName(i + 19) = "欠频停机阈值(%)"
        Define.GetName(i + 20) = "欠频停机延时值(s)"
        Define.GetName(i + 21) = "发电过压警告使能"
        Define.GetName(i + 22) = "发电过压警告阈值(%)"
        Define.GetName(i + 23) = "发电过压警告返回值(%)"
        Define.GetName(i + 24) = "发电过压警告延时值(s)"
        Define.GetName(i + 25) = "发电欠压警告使能"
        Define.GetName(i + 26) = "发电欠压警告阈值(%)"
        Define.GetName(i + 27) = "发电欠压警告返回值(%)"
        Define.GetName(i + 28) = "发电欠压警告延时值(s)"
        Define.GetName(i + 29) = "超频警告使能"
        Define.GetName(i + 30) = "超频警告阈值或百分比"
        Define.GetName(i + 31) = "超频警告返回值或百分比"
        Define.GetName(i + 32) = "超频警告延时值"
        Define.GetName(i + 33) = "欠频警告使能"
        Define.GetName(i + 34) = "欠频警告阈值(%)"
        Define.GetName(i + 35) = "欠频警告返回值(%)"
        Define.GetName(i + 36) = "欠频警告延时值(s)"
        Define.GetName(i + 37) = "缺相监测使能"
        Define.GetName(i + 38) = "逆相序监测使能"
        ' Current and power labels 124–157. Each protection entry after overcurrent has five
        ' labels, ending with an action word.
        i = i + 39
        Define.GetName(i + 0) = "电流互感器变比(/5)"
        Define.GetName(i + 1) = "额定满载电流(A)"
        Define.GetName(i + 2) = "额定功率(kW)"
        Define.GetName(i + 3) = "过流保护使能"
        Define.GetName(i + 4) = "负载过流百分比(%)"
        Define.GetName(i + 5) = "过流保护动作"
        Define.GetName(i + 6) = "过流延时类型选择"
        Define.GetName(i + 7) = "固定延时值(s)"
        Define.GetName(i + 8) = "延时倍率"
        Define.GetName(i + 9) = "逆功率使能"
        Define.GetName(i + 10) = "逆功率阈值(%)"
        Define.GetName(i + 11) = "逆功率返回值(%)"
        Define.GetName(i + 12) = "逆功率延时值(s)"
        Define.GetName(i + 13) = "逆功率动作"
        Define.GetName(i + 14) = "过功率使能"
        Define.GetName(i + 15) = "过功率阈值(%)"
        Define.GetName(i + 16) = "过功率返回值(%)"
        Define.GetName(i + 17) = "过功率延时值(s)"
        Define.GetName(i + 18) = "过功率动作"
        Define.GetName(i + 19) = "负序电流使能"
        Define.GetName(i + 20) = "负序电流阈值(%)"
        Define.GetName(i + 21) = "负序电流返回值(%)"
        Define.GetName(i + 22) = "负序电流延时值(s)"
        Define.GetName(i + 23) = "负序电流动作"
        Define.GetName(i + 24) = "零序电流使能"
        Define.GetName(i + 25) = "零序电流阈值(%)"
        Define.GetName(i + 26) = "零序电流返回值(%)"
        Define.GetName(i + 27) = "零序电流延时值(s)"
        Define.GetName(i + 28) = "零序电流动作"
        Define.GetName(i + 29) = "失磁使能"
        Define.GetName(i + 30) = "失磁阈值(%)"
        Define.GetName(i + 31) = "失磁返回值(%)"
        Define.GetName(i + 32) = "失磁延时值(s)"
        Define.GetName(i + 33) = "失磁动作"
        ' Transfer switch labels 158–164.
        i = i + 34
        Define.GetName(i + 0) = "开关转换间隔(s)"
        Define.GetName(i + 1) = "合闸时间(s)"
        Define.GetName(i + 2) = "分闸时间(s)"
        Define.GetName(i + 3) = "转换检测延时(s)"
        Define.GetName(i + 4) = "转换失败警告使能"
        Define.GetName(i + 5) = "分闸检测使能"
        Define.GetName(i + 6) = "市电失败ATS动作"

        ' Module and communication labels 165–175.
        i = i + 7
        Define.GetName(i + 0) = "模块上电模式"
        Define.GetName(i + 1) = "模块地址"
        Define.GetName(i + 2) = "语言选择"
        Define.GetName(i + 3) = "口令设置"
        Define.GetName(i + 4) = "通信口1设置"
        Define.GetName(i + 5) = "通信口2设置"
        Define.GetName(i + 6) = "通信口3设置"
        Define.GetName(i + 7) = "MSC通信波特率"
        Define.GetName(i + 8) = "Can通信2设置"
        Define.GetName(i + 9) = "通信停止位设置"
        Define.GetName(i + 10) = "网络使能"

        ' Scheduling labels 176–193: scheduled start, maintenance and the no-start window.
        i = i + 11
        Define.GetName(i + 0) = "定时开机使能设置"
        Define.GetName(i + 1) = "定时开机带载设置"
        Define.GetName(i + 2) = "定时开机循环选择"
        Define.GetName(i + 3) = "定时开机每月日设置"
        Define.GetName(i + 4) = "定时开机每周设置"
        Define.GetName(i + 5) = "定时开机时间小时(小时)"
        Define.GetName(i + 6) = "定时开机时间分钟(分钟)"
        Define.GetName(i + 7) = "定时开机运行时间(分钟)"
        Define.GetName(i + 8) = "维护使能设置"
        Define.GetName(i + 9) = "维护时间设置(小时)"
        Define.GetName(i + 10) = "维护时间到动作类型"
        Define.GetName(i + 11) = "不开机使能设置"
        Define.GetName(i + 12) = "不开机循环选择"
        Define.GetName(i + 13) = "不开机每月日设置"
        Define.GetName(i + 14) = "不开机每周设置"
        Define.GetName(i + 15) = "不开机时间小时(小时)"
        Define.GetName(i + 16) = "不开机时间分钟(分钟)"
        Define.GetName(i + 17) = "不开机持续时间分钟(分钟)"

        ' Sensor labels from 194. Each sensor has type, curve type and open-circuit action, then
        ' three-label shutdown groups, four-label warning groups, eight X resistance points, eight
        ' Y values and ten string slots. Temperature adds heating and cooling control, and level
        ' is followed by fuel-pump control.
        i = i + 18
        Define.GetName(i + 0) = "温度传感器类型"
        Define.GetName(i + 1) = "温度传感器曲线类型"
        Define.GetName(i + 2) = "温度传感器开路动作"
        Define.GetName(i + 3) = "温度传感器上限停机值使能"
        Define.GetName(i + 4) = "温度传感器上限停机值阈值(%)"
        Define.GetName(i + 5) = "温度传感器上限停机值延时值(s)"
        Define.GetName(i + 6) = "温度传感器下限停机值使能"
        Define.GetName(i + 7) = "温度传感器下限停机值阈值(%)"
        Define.GetName(i + 8) = "温度传感器下限停机值延时值(s)"
        Define.GetName(i + 9) = "温度传感器上限警告值使能"
        Define.GetName(i + 10) = "温度传感器上限警告值阈值(%)"
        Define.GetName(i + 11) = "温度传感器上限警告值返回值(%)"
        Define.GetName(i + 12) = "温度传感器上限警告延时值(s)"
        Define.GetName(i + 13) = "温度传感器下限警告值使能"
        Define.GetName(i + 14) = "温度传感器下限警告值阈值(%)"
        Define.GetName(i + 15) = "温度传感器下限警告值返回值(%)"
        Define.GetName(i + 16) = "温度传感器下限警告值延时值(s)"
        Define.GetName(i + 17) = "温度传感器第1个点X电阻"
        Define.GetName(i + 18) = "温度传感器第2个点X电阻"
        Define.GetName(i + 19) = "温度传感器第3个点X电阻"
        Define.GetName(i + 20) = "温度传感器第4个点X电阻"
        Define.GetName(i + 21) = "温度传感器第5个点X电阻"
        Define.GetName(i + 22) = "温度传感器第6个点X电阻"
        Define.GetName(i + 23) = "温度传感器第7个点X电阻"
        Define.GetName(i + 24) = "温度传感器第8个点X电阻"
        Define.GetName(i + 25) = "温度传感器第1个点Y值"
        Define.GetName(i + 26) = "温度传感器第2个点Y值"
        Define.GetName(i + 27) = "温度传感器第3个点Y值"
        Define.GetName(i + 28) = "温度传感器第4个点Y值"
        Define.GetName(i + 29) = "温度传感器第5个点Y值"
        Define.GetName(i + 30) = "温度传感器第6个点Y值"
        Define.GetName(i + 31) = "温度传感器第7个点Y值"
        Define.GetName(i + 32) = "温度传感器第8个点Y值"
        Define.GetName(i + 33) = "温度传感器字符串1"
        Define.GetName(i + 34) = "温度传感器字符串2"
        Define.GetName(i + 35) = "温度传感器字符串3"
        Define.GetName(i + 36) = "温度传感器字符串4"
        Define.GetName(i + 37) = "温度传感器字符串5"
        Define.GetName(i + 38) = "温度传感器字符串6"
        Define.GetName(i + 39) = "温度传感器字符串7"
        Define.GetName(i + 40) = "温度传感器字符串8"
        Define.GetName(i + 41) = "温度传感器字符串9"
        Define.GetName(i + 42) = "温度传感器字符串10"
        Define.GetName(i + 43) = "温度加热控制内容警告使能"
        Define.GetName(i + 44) = "温度加热控制内容警告阈值(%)"
        Define.GetName(i + 45) = "温度加热控制内容警告返回值(%)"
        Define.GetName(i + 46) = "温度加热控制内容警告延时值(s)"
        Define.GetName(i + 47) = "温度冷却控制内容警告使能"
        Define.GetName(i + 48) = "温度冷却控制内容警告阈值(%)"
        Define.GetName(i + 49) = "温度冷却控制内容警告返回值(%)"
        Define.GetName(i + 50) = "温度冷却控制内容警告延时值(s)"
        Define.GetName(i + 51) = "压力传感器类型"
        Define.GetName(i + 52) = "压力传感器曲线类型"
        Define.GetName(i + 53) = "压力传感器开路动作"
        Define.GetName(i + 54) = "压力传感器上限停机值使能"
        Define.GetName(i + 55) = "压力传感器上限停机值阈值(%)"
        Define.GetName(i + 56) = "压力传感器上限停机值延时值(s)"
        Define.GetName(i + 57) = "压力传感器下限停机值使能"
        Define.GetName(i + 58) = "压力传感器下限停机值阈值(%)"
        Define.GetName(i + 59) = "压力传感器下限停机值延时值(s)"
        Define.GetName(i + 60) = "压力传感器上限警告值使能"
        Define.GetName(i + 61) = "压力传感器上限警告值阈值(%)"
        Define.GetName(i + 62) = "压力传感器上限警告值返回值(%)"
        Define.GetName(i + 63) = "压力传感器上限警告值延时值(s)"
        Define.GetName(i + 64) = "压力传感器下限警告值使能"
        Define.GetName(i + 65) = "压力传感器下限警告值阈值(%)"
        Define.GetName(i + 66) = "压力传感器下限警告值返回值(%)"
        Define.GetName(i + 67) = "压力传感器下限警告值延时值(s)"
        Define.GetName(i + 68) = "压力传感器第1个点X电阻"
        Define.GetName(i + 69) = "压力传感器第2个点X电阻"
        Define.GetName(i + 70) = "压力传感器第3个点X电阻"
        Define.GetName(i + 71) = "压力传感器第4个点X电阻"
        Define.GetName(i + 72) = "压力传感器第5个点X电阻"
        Define.GetName(i + 73) = "压力传感器第6个点X电阻"
        Define.GetName(i + 74) = "压力传感器第7个点X电阻"
        Define.GetName(i + 75) = "压力传感器第8个点X电阻"
        Define.GetName(i + 76) = "压力传感器第1个点Y值"
        Define.GetName(i + 77) = "压力传感器第2个点Y值"
        Define.GetName(i + 78) = "压力传感器第3个点Y值"
        Define.GetName(i + 79) = "压力传感器第4个点Y值"
        Define.GetName(i + 80) = "压力传感器第5个点Y值"
        Define.GetName(i + 81) = "压力传感器第6个点Y值"
        Define.GetName(i + 82) = "压力传感器第7个点Y值"
        Define.GetName(i + 83) = "压力传感器第8个点Y值"
        Define.GetName(i + 84) = "压力传感器字符串1"
        Define.GetName(i + 85) = "压力传感器字符串2"
        Define.GetName(i + 86) = "压力传感器字符串3"
        Define.GetName(i + 87) = "压力传感器字符串4"
        Define.GetName(i + 88) = "压力传感器字符串5"
        Define.GetName(i + 89) = "压力传感器字符串6"
        Define.GetName(i + 90) = "压力传感器字符串7"
        Define.GetName(i + 91) = "压力传感器字符串8"
        Define.GetName(i + 92) = "压力传感器字符串9"
        Define.GetName(i + 93) = "压力传感器字符串10"
        Define.GetName(i + 94) = "液位传感器类型"
        Define.GetName(i + 95) = "液位传感器曲线类型"
        Define.GetName(i + 96) = "液位传感器开路动作"
        Define.GetName(i + 97) = "液位传感器上限停机值使能"
        Define.GetName(i + 98) = "液位传感器上限停机值阈值(%)"
        Define.GetName(i + 99) = "液位传感器上限停机值延时值(s)"
        Define.GetName(i + 100) = "液位传感器下限停机值使能"
        Define.GetName(i + 101) = "液位传感器下限停机值阈值(%)"
        Define.GetName(i + 102) = "液位传感器下限停机值延时值(s)"
        Define.GetName(i + 103) = "液位传感器上限警告值使能"
        Define.GetName(i + 104) = "液位传感器上限警告值阈值(%)"
        Define.GetName(i + 105) = "液位传感器上限警告值返回值(%)"
        Define.GetName(i + 106) = "液位传感器上限警告值延时值(s)"
        Define.GetName(i + 107) = "液位传感器下限警告值使能"
        Define.GetName(i + 108) = "液位传感器下限警告值阈值(%)"
        Define.GetName(i + 109) = "液位传感器下限警告值返回值(%)"
        Define.GetName(i + 110) = "液位传感器下限警告值延时值(s)"
        Define.GetName(i + 111) = "液位传感器第1个点X电阻"
        Define.GetName(i + 112) = "液位传感器第2个点X电阻"
        Define.GetName(i + 113) = "液位传感器第3个点X电阻"
        Define.GetName(i + 114) = "液位传感器第4个点X电阻"
        Define.GetName(i + 115) = "液位传感器第5个点X电阻"
        Define.GetName(i + 116) = "液位传感器第6个点X电阻"
        Define.GetName(i + 117) = "液位传感器第7个点X电阻"
        Define.GetName(i + 118) = "液位传感器第8个点X电阻"
        Define.GetName(i + 119) = "液位传感器第1个点Y值"
        Define.GetName(i + 120) = "液位传感器第2个点Y值"
        Define.GetName(i + 121) = "液位传感器第3个点Y值"
        Define.GetName(i + 122) = "液位传感器第4个点Y值"
        Define.GetName(i + 123) = "液位传感器第5个点Y值"
        Define.GetName(i + 124) = "液位传感器第6个点Y值"
        Define.GetName(i + 125) = "液位传感器第7个点Y值"
        Define.GetName(i + 126) = "液位传感器第8个点Y值"
        Define.GetName(i + 127) = "液位传感器字符串1"
        Define.GetName(i + 128) = "液位传感器字符串2"
        Define.GetName(i + 129) = "液位传感器字符串3"
        Define.GetName(i + 130) = "液位传感器字符串4"
        Define.GetName(i + 131) = "液位传感器字符串5"
        Define.GetName(i + 132) = "液位传感器字符串6"
        Define.GetName(i + 133) = "液位传感器字符串7"
        Define.GetName(i + 134) = "液位传感器字符串8"
        Define.GetName(i + 135) = "液位传感器字符串9"
        Define.GetName(i + 136) = "液位传感器字符串10"
        Define.GetName(i + 137) = "燃油泵控制内容警告使能"
        Define.GetName(i + 138) = "燃油泵控制内容警告阈值(%)"
        Define.GetName(i + 139) = "燃油泵控制内容警告返回值(%)"
        Define.GetName(i + 140) = "燃油泵控制内容警告延时值(s)"
        ' Programmable sensor 1 ends at i+183 (index 377). Nothing is written for i+184 to i+226.
        Define.GetName(i + 141) = "可编程传感器1类型"
        Define.GetName(i + 142) = "可编程传感器1曲线类型"
        Define.GetName(i + 143) = "可编程传感器1开路动作"
        Define.GetName(i + 144) = "可编程传感器1上限停机值使能"
        Define.GetName(i + 145) = "可编程传感器1上限停机值阈值(%)"
        Define.GetName(i + 146) = "可编程传感器1上限停机值延时值(s)"
        Define.GetName(i + 147) = "可编程传感器1下限停机值使能"
        Define.GetName(i + 148) = "可编程传感器1下限停机值阈值(%)"
        Define.GetName(i + 149) = "可编程传感器1下限停机值延时值(s)"
        Define.GetName(i + 150) = "可编程传感器1上限警告值使能"
        Define.GetName(i + 151) = "可编程传感器1上限警告值阈值(%)"
        Define.GetName(i + 152) = "可编程传感器1上限警告值返回值(%)"
        Define.GetName(i + 153) = "可编程传感器1上限警告值延时值(s)"
        Define.GetName(i + 154) = "可编程传感器1下限警告值使能"
        Define.GetName(i + 155) = "可编程传感器1下限警告值阈值(%)"
        Define.GetName(i + 156) = "可编程传感器1下限警告值返回值(%)"
        Define.GetName(i + 157) = "可编程传感器1下限警告值延时值(s)"
        Define.GetName(i + 158) = "可编程传感器1第1个点X电阻"
        Define.GetName(i + 159) = "可编程传感器1第2个点X电阻"
        Define.GetName(i + 160) = "可编程传感器1第3个点X电阻"
        Define.GetName(i + 161) = "可编程传感器1第4个点X电阻"
        Define.GetName(i + 162) = "可编程传感器1第5个点X电阻"
        Define.GetName(i + 163) = "可编程传感器1第6个点X电阻"
        Define.GetName(i + 164) = "可编程传感器1第7个点X电阻"
        Define.GetName(i + 165) = "可编程传感器1第8个点X电阻"
        Define.GetName(i + 166) = "可编程传感器1第1个点Y值"
        Define.GetName(i + 167) = "可编程传感器1第2个点Y值"
        Define.GetName(i + 168) = "可编程传感器1第3个点Y值"
        Define.GetName(i + 169) = "可编程传感器1第4个点Y值"
        Define.GetName(i + 170) = "可编程传感器1第5个点Y值"
        Define.GetName(i + 171) = "可编程传感器1第6个点Y值"
        Define.GetName(i + 172) = "可编程传感器1第7个点Y值"
        Define.GetName(i + 173) = "可编程传感器1第8个点Y值"
        Define.GetName(i + 174) = "可编程传感器1字符串1"
        Define.GetName(i + 175) = "可编程传感器1字符串2"
        Define.GetName(i + 176) = "可编程传感器1字符串3"
        Define.GetName(i + 177) = "可编程传感器1字符串4"
        Define.GetName(i + 178) = "可编程传感器1字符串5"
        Define.GetName(i + 179) = "可编程传感器1字符串6"
        Define.GetName(i + 180) = "可编程传感器1字符串7"
        Define.GetName(i + 181) = "可编程传感器1字符串8"
        Define.GetName(i + 182) = "可编程传感器1字符串9"
        Define.GetName(i + 183) = "可编程传感器1字符串10"
        ' Advances by 227, the full block size, even though only 184 labels were written. This
        ' keeps i at 421, in step with IndataConfig_Init.
        i = i + 227
        ' For each input abab, the loop builds 15 member names: setting, valid type, valid range,
        ' valid action, input delay and display strings 1–10. Each label is written at 421 plus
        ' the value of that HGM_Config_Input member, matching the 15 words per input in
        ' InitConfig. An unknown name makes Enum.Parse throw and stops the routine.
        For abab As Integer = 1 To 9
            Dim my_string As String = "开关量输入口" & abab & "设置"
            Define.GetName(i + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), my_string))) = "开关量输入口" & abab & "设置"
            my_string = "开关量输入口" & abab & "有效类型"
            Define.GetName(i + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), my_string))) = "开关量输入口" & abab & "有效类型"

            my_string = "开关量输入口" & abab & "有效范围"
            Define.GetName(i + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), my_string))) = "开关量输入口" & abab & "有效范围"

            my_string = "开关量输入口" & abab & "有效动作"
            Define.GetName(i + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), my_string))) = "开关量输入口" & abab & "有效动作"

            my_string = "开关量输入口" & abab & "输入延时"
            ' The lookup name has no unit, but the stored label appends (s). This is the one label
            ' in the loop whose text differs from its enum key.
            Define.GetName(i + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), my_string))) = "开关量输入口" & abab & "输入延时(s)"
            For abab1 As Integer = 1 To 10
                my_string = "开关量输入口" & abab & "显示字符串" & abab1
                Define.GetName(i + CInt([Enum].Parse(GetType(Mod_ComProtocol.HGM_Config_Input), my_string))) = "开关量输入口" & abab & "显示字符串" & abab1
            Next
        Next
        ' i = 556 starts the output labels: (valid type, setting) pairs for outputs 1–10, matching
        ' InitConfig's pairs at 556–575.
        i = i + 135
        Define.GetName(i + 0) = "开关量输出口1有效类型"
        Define.GetName(i + 1) = "开关量输出口1设置"
        Define.GetName(i + 2) = "开关量输出口2有效类型"
        Define.GetName(i + 3) = "开关量输出口2设置"
        Define.GetName(i + 4) = "开关量输出口3有效类型"
        Define.GetName(i + 5) = "开关量输出口3设置"
        Define.GetName(i + 6) = "开关量输出口4有效类型"
        Define.GetName(i + 7) = "开关量输出口4设置"
        Define.GetName(i + 8) = "开关量输出口5有效类型"
        Define.GetName(i + 9) = "开关量输出口5设置"
        Define.GetName(i + 10) = "开关量输出口6有效类型"
        Define.GetName(i + 11) = "开关量输出口6设置"
        Define.GetName(i + 12) = "开关量输出口7有效类型"
        Define.GetName(i + 13) = "开关量输出口7设置"
        Define.GetName(i + 14) = "开关量输出口8有效类型"
        Define.GetName(i + 15) = "开关量输出口8设置"
        Define.GetName(i + 16) = "开关量输出口9有效类型"
        Define.GetName(i + 17) = "开关量输出口9设置"
        Define.GetName(i + 18) = "开关量输出口10有效类型"
        Define.GetName(i + 19) = "开关量输出口10设置"

        ' Labels 576–605 are six time-period configs of five labels: active period, output delay,
        ' output time, and the AND input's valid type and content.
        Define.GetName(i + 20) = "自定义时间段配置内容1有效时间段"
        Define.GetName(i + 21) = "自定义时间段配置内容1延时输出时间(s)"
        Define.GetName(i + 22) = "自定义时间段配置内容1输出时间(s)"
        Define.GetName(i + 23) = "自定义时间段配置内容1与输出有效类型"
        Define.GetName(i + 24) = "自定义时间段配置内容1与输出内容"
        Define.GetName(i + 25) = "自定义时间段配置内容2有效时间段"
        Define.GetName(i + 26) = "自定义时间段配置内容2延时输出时间(s)"
        Define.GetName(i + 27) = "自定义时间段配置内容2输出时间(s)"
        Define.GetName(i + 28) = "自定义时间段配置内容2与输出有效类型"
        Define.GetName(i + 29) = "自定义时间段配置内容2与输出内容"
        Define.GetName(i + 30) = "自定义时间段配置内容3有效时间段"
        Define.GetName(i + 31) = "自定义时间段配置内容3延时输出时间(s)"
        Define.GetName(i + 32) = "自定义时间段配置内容3输出时间(s)"
        Define.GetName(i + 33) = "自定义时间段配置内容3与输出有效类型"
        Define.GetName(i + 34) = "自定义时间段配置内容3与输出内容"
        Define.GetName(i + 35) = "自定义时间段配置内容4有效时间段"
        Define.GetName(i + 36) = "自定义时间段配置内容4延时输出时间(s)"
        Define.GetName(i + 37) = "自定义时间段配置内容4输出时间(s)"
        Define.GetName(i + 38) = "自定义时间段配置内容4与输出有效类型"
        Define.GetName(i + 39) = "自定义时间段配置内容4与输出内容"
        Define.GetName(i + 40) = "自定义时间段配置内容5有效时间段"
        Define.GetName(i + 41) = "自定义时间段配置内容5延时输出时间(s)"
        Define.GetName(i + 42) = "自定义时间段配置内容5输出时间(s)"
        Define.GetName(i + 43) = "自定义时间段配置内容5与输出有效类型"
        Define.GetName(i + 44) = "自定义时间段配置内容5与输出内容"
        Define.GetName(i + 45) = "自定义时间段配置内容6有效时间段"
        Define.GetName(i + 46) = "自定义时间段配置内容6延时输出时间(s)"
        Define.GetName(i + 47) = "自定义时间段配置内容6输出时间(s)"
        Define.GetName(i + 48) = "自定义时间段配置内容6与输出有效类型"
        Define.GetName(i + 49) = "自定义时间段配置内容6与输出内容"

        ' Labels 606–641 are six combination-output configs of six labels: two OR inputs and one
        ' AND input, each given as valid type and content.
        Define.GetName(i + 50) = "自定义组合输出配置内容1或输出1有效类型"
        Define.GetName(i + 51) = "自定义组合输出配置内容1或输出1内容"
        Define.GetName(i + 52) = "自定义组合输出配置内容1或输出2有效类型"
        Define.GetName(i + 53) = "自定义组合输出配置内容1或输出2内容"
        Define.GetName(i + 54) = "自定义组合输出配置内容1与输出有效类型"
        Define.GetName(i + 55) = "自定义组合输出配置内容1与输出内容"
        Define.GetName(i + 56) = "自定义组合输出配置内容2或输出1有效类型"
        Define.GetName(i + 57) = "自定义组合输出配置内容2或输出1内容"
        Define.GetName(i + 58) = "自定义组合输出配置内容2或输出2有效类型"
        Define.GetName(i + 59) = "自定义组合输出配置内容2或输出2内容"
        Define.GetName(i + 60) = "自定义组合输出配置内容2与输出有效类型"
        Define.GetName(i + 61) = "自定义组合输出配置内容2与输出内容"
        Define.GetName(i + 62) = "自定义组合输出配置内容3或输出1有效类型"
        Define.GetName(i + 63) = "自定义组合输出配置内容3或输出1内容"
        Define.GetName(i + 64) = "自定义组合输出配置内容3或输出2有效类型"
        Define.GetName(i + 65) = "自定义组合输出配置内容3或输出2内容"
        Define.GetName(i + 66) = "自定义组合输出配置内容3与输出有效类型"
        Define.GetName(i + 67) = "自定义组合输出配置内容3与输出内容"
        Define.GetName(i + 68) = "自定义组合输出配置内容4或输出1有效类型"
        Define.GetName(i + 69) = "自定义组合输出配置内容4或输出1内容"
        Define.GetName(i + 70) = "自定义组合输出配置内容4或输出2有效类型"
        Define.GetName(i + 71) = "自定义组合输出配置内容4或输出2内容"
        Define.GetName(i + 72) = "自定义组合输出配置内容4与输出有效类型"
        Define.GetName(i + 73) = "自定义组合输出配置内容4与输出内容"
        Define.GetName(i + 74) = "自定义组合输出配置内容5或输出1有效类型"
        Define.GetName(i + 75) = "自定义组合输出配置内容5或输出1内容"
        Define.GetName(i + 76) = "自定义组合输出配置内容5或输出2有效类型"
        Define.GetName(i + 77) = "自定义组合输出配置内容5或输出2内容"
        Define.GetName(i + 78) = "自定义组合输出配置内容5与输出有效类型"
        Define.GetName(i + 79) = "自定义组合输出配置内容5与输出内容"
        Define.GetName(i + 80) = "自定义组合输出配置内容6或输出1有效类型"
        Define.GetName(i + 81) = "自定义组合输出配置内容6或输出1内容"
        Define.GetName(i + 82) = "自定义组合输出配置内容6或输出2有效类型"
        Define.GetName(i + 83) = "自定义组合输出配置内容6或输出2内容"
        Define.GetName(i + 84) = "自定义组合输出配置内容6与输出有效类型"
        Define.GetName(i + 85) = "自定义组合输出配置内容6与输出内容"

        ' The three alternate configurations at 642, 652 and 662 use identical field labels. Only
        ' the enable label carries the number 1, 2 or 3.
        i = i + 86
        Define.GetName(i + 0) = "配置1使能设置"
        Define.GetName(i + 1) = "市电交流线制"
        Define.GetName(i + 2) = "发电交流线制"
        Define.GetName(i + 3) = "市电额定电压"
        Define.GetName(i + 4) = "发电额定电压"
        Define.GetName(i + 5) = "市电额定频率"
        Define.GetName(i + 6) = "发电额定频率"
        Define.GetName(i + 7) = "额定转速"
        Define.GetName(i + 8) = "额定电流"
        Define.GetName(i + 9) = "额定功率"
        i = i + 10
        Define.GetName(i + 0) = "配置2使能设置"
        Define.GetName(i + 1) = "市电交流线制"
        Define.GetName(i + 2) = "发电交流线制"
        Define.GetName(i + 3) = "市电额定电压"
        Define.GetName(i + 4) = "发电额定电压"
        Define.GetName(i + 5) = "市电额定频率"
        Define.GetName(i + 6) = "发电额定频率"
        Define.GetName(i + 7) = "额定转速"
        Define.GetName(i + 8) = "额定电流"
        Define.GetName(i + 9) = "额定功率"
        i = i + 10
        Define.GetName(i + 0) = "配置3使能设置"
        Define.GetName(i + 1) = "市电交流线制"
        Define.GetName(i + 2) = "发电交流线制"
        Define.GetName(i + 3) = "市电额定电压"
        Define.GetName(i + 4) = "发电额定电压"
        Define.GetName(i + 5) = "市电额定频率"
        Define.GetName(i + 6) = "发电额定频率"
        Define.GetName(i + 7) = "额定转速"
        Define.GetName(i + 8) = "额定电流"
        Define.GetName(i + 9) = "额定功率"
        ' Parallel-running labels 672–758: sync windows, regulator interfaces, relay groups, load
        ' sharing, module identity and mains power limits.
        i = i + 10
        Define.GetName(i + 0) = "不带电母排电压"
        Define.GetName(i + 1) = "同步电压差"
        Define.GetName(i + 2) = "同步正频差"
        Define.GetName(i + 3) = "同步负频差"
        Define.GetName(i + 4) = "同步相角差"
        Define.GetName(i + 5) = "滑动差频"
        Define.GetName(i + 6) = "调速板接口类型"
        Define.GetName(i + 7) = "GOV电压输出中心"
        Define.GetName(i + 8) = "GOV电压输出范围"
        Define.GetName(i + 9) = "调速输出反选择"
        Define.GetName(i + 10) = "同步频率增益"
        Define.GetName(i + 11) = "同步频率稳定度"
        Define.GetName(i + 12) = "有功功率负载增益"
        Define.GetName(i + 13) = "有功功率负载稳定度"
        Define.GetName(i + 14) = "调压板接口类型"
        Define.GetName(i + 15) = "AVR电压输出中心"
        Define.GetName(i + 16) = "AVR电压输出范围"
        Define.GetName(i + 17) = "调压输出反选择"
        Define.GetName(i + 18) = "同步电压增益"
        Define.GetName(i + 19) = "同步电压稳定度"
        Define.GetName(i + 20) = "无功功率负载增益"
        Define.GetName(i + 21) = "无功功率负载稳定度"
        ' Four relay groups of four labels (dead band, gain, stability, response), matching the
        ' 10, 10, 10, 50 groups in InitConfig.
        Define.GetName(i + 22) = "同步频率继电器不工作区"
        Define.GetName(i + 23) = "同步频率继电器增益"
        Define.GetName(i + 24) = "同步频率继电器稳定"
        Define.GetName(i + 25) = "同步频率继电器响应"
        Define.GetName(i + 26) = "有功功率继电器不工作区"
        Define.GetName(i + 27) = "有功功率继电器增益"
        Define.GetName(i + 28) = "有功功率继电器稳定"
        Define.GetName(i + 29) = "有功功率继电器响应"
        Define.GetName(i + 30) = "同步电压继电器不工作区"
        Define.GetName(i + 31) = "同步电压继电器增益"
        Define.GetName(i + 32) = "同步电压继电器稳定"
        Define.GetName(i + 33) = "同步电压继电器响应"
        Define.GetName(i + 34) = "无功功率继电器不工作区"
        Define.GetName(i + 35) = "无功功率继电器增益"
        Define.GetName(i + 36) = "无功功率继电器稳定"
        Define.GetName(i + 37) = "无功功率继电器响应"
        Define.GetName(i + 38) = "调速输出装载类型"
        Define.GetName(i + 39) = "调压输出装载类型"
        Define.GetName(i + 40) = "最小带载百分比"
        Define.GetName(i + 41) = "运行时间平衡使能"
        Define.GetName(i + 42) = "按运行小时多机开机"
        Define.GetName(i + 43) = "发电机组带载斜率_有功无功"
        Define.GetName(i + 44) = "未能同步时间"
        Define.GetName(i + 45) = "未能同步报警动作"
        Define.GetName(i + 46) = "多机开机选项"
        Define.GetName(i + 47) = "调度其它发电机组开机的最大负载百分比"
        Define.GetName(i + 48) = "调度其它发电机组停机的最小负载百分比"
        Define.GetName(i + 49) = "多机通讯数量"
        Define.GetName(i + 50) = "多机通讯太少报警动作"
        Define.GetName(i + 51) = "负载模式控制选择"
        Define.GetName(i + 52) = "负载并联输出功率_与市电并联"
        Define.GetName(i + 53) = "无功功率与功率因数控制设置"
        Define.GetName(i + 54) = "无功功率与功率因数控制幅值"
        Define.GetName(i + 55) = "市电容量不足报警延时"
        Define.GetName(i + 56) = "市电容量不足报警动作"
        Define.GetName(i + 57) = "市电稳定时间"
        Define.GetName(i + 58) = "MSC通信波特率"
        Define.GetName(i + 59) = "模块ID"
        Define.GetName(i + 60) = "模块优先级"
        Define.GetName(i + 61) = "满负荷有功功率"
        Define.GetName(i + 62) = "满负荷无功功率"
        Define.GetName(i + 63) = "市电CT初级电流"
        Define.GetName(i + 64) = "市电最大有功功率负载"
        Define.GetName(i + 65) = "市电最大无功功率负载"
        Define.GetName(i + 66) = "市电功率输出报警限制值"
        Define.GetName(i + 67) = "市电功率输出报警动作"
        Define.GetName(i + 68) = "同步脱离延时"

        ' Labels i+69 to i+86 are six mains decoupling groups of action, threshold and delay,
        ' matching InitConfig's six triples.
        Define.GetName(i + 69) = "市电解裂过压设置_动作"
        Define.GetName(i + 70) = "市电解裂过压设置_阈值"
        Define.GetName(i + 71) = "市电解裂过压设置_延时"
        Define.GetName(i + 72) = "市电解裂欠压设置_动作"
        Define.GetName(i + 73) = "市电解裂欠压设置_阈值"
        Define.GetName(i + 74) = "市电解裂欠压设置_延时"
        Define.GetName(i + 75) = "市电解裂过频设置_动作"
        Define.GetName(i + 76) = "市电解裂过频设置_阈值"
        Define.GetName(i + 77) = "市电解裂过频设置_延时"
        Define.GetName(i + 78) = "市电解裂欠频设置_动作"
        Define.GetName(i + 79) = "市电解裂欠频设置_阈值"
        Define.GetName(i + 80) = "市电解裂欠频设置_延时"
        Define.GetName(i + 81) = "市电解裂频率变化率设置_动作"
        Define.GetName(i + 82) = "市电解裂频率变化率设置_阈值"
        Define.GetName(i + 83) = "市电解裂频率变化率设置_延时"
        Define.GetName(i + 84) = "市电解裂相位变化设置_动作"
        Define.GetName(i + 85) = "市电解裂相位变化设置_阈值"
        Define.GetName(i + 86) = "市电解裂相位变化设置_延时"

        ' F1 and F2 key labels 759–766, each key followed by two reserved entries.
        i = i + 87
        Define.GetName(i + 0) = "F1按键使能"
        Define.GetName(i + 1) = "F1按键功能"
        Define.GetName(i + 2) = "保留1"
        Define.GetName(i + 3) = "保留2"
        Define.GetName(i + 4) = "F2按键使能"
        Define.GetName(i + 5) = "F2按键功能"
        Define.GetName(i + 6) = "保留3"
        Define.GetName(i + 7) = "保留4"

        i = i + 8
        ' Index 767, the last slot in the array.
        Define.GetName(i + 0) = "控制器型号"
    End Sub
End Module
