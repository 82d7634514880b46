''' <summary>
''' Form1 is the starting window. Its button opens one of three option forms, and its exit button
''' closes this form together with Form2 and Form3. Turn_out_details reads the chosen turnout name
''' and gauge from whichever form the checked option on Form2 or Form3 points to. It then fills the
''' public Single fields and strConc from a fixed table, one row per turnout text. For some concrete
''' layouts it also asks the user how many long sleepers to drop, or whether to use a longer value,
''' and adjusts sngK to match. Form2, Form3 and the form behind the checked option must already hold
''' their selections and their strTO and strGauge values before Turn_out_details runs, because it
''' reads their state directly and takes no arguments.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' strTO and strGauge hold the selection copied from Form4 to Form14. strY1 is the raw text
    ''' typed into the sleeper prompt, and strConc is the message describing what was done with the
    ''' long sleepers or the extra length.
    ''' </summary>
    Public strTO, strGauge, strY1, strConc As String
    ''' <summary>
    ''' The lookup in Turn_out_details sets these numbers. Every one of them is zeroed at the start
    ''' of each call, so a turnout text that matches no case leaves them at 0, except sngG.
    ''' </summary>
    Public sngA, sngM, sngK, sngB, sngN, sngG As Single
    ''' <summary>
    ''' intY keeps the MsgBox answer, which is compared with vbYes. intY1 is the clamped number of
    ''' sleepers to remove.
    ''' </summary>
    Public intY, intY1 As Integer

    ''' <summary>
    ''' The three If blocks are separate checks, not an ElseIf chain, so every checked option opens
    ''' its own form.
    ''' </summary>
    Private Sub btnProceed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProceed.Click
        If (opt1.Checked) Then
            Form2.Show()
        End If
        If (opt2.Checked) Then
            Form3.Show()
        End If
        If (opt3.Checked) Then
            Form16.Show()
        End If
    End Sub
    ''' <summary>
    ''' Each form is closed through its default instance, in the order written.
    ''' </summary>
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        Form2.Close()
        Form3.Close()
    End Sub
    Public Sub Turn_out_details()
        ' strConc, strTO and strGauge are not cleared here. A turnout that never sets strConc
        ' therefore keeps the text left by an earlier call, and if no option is checked the
        ' previous strTO and strGauge are reused.
        sngA = 0 : sngM = 0 : sngK = 0 : sngB = 0 : sngN = 0 : sngG = 0 : intY = 0
        ' Each check copies both strings from the form tied to that option. Because the checks run
        ' in sequence with no Else, a later match overwrites an earlier one, so a checked option
        ' on Form3 wins over one on Form2.
        If (Form2.opt1.Checked = True) Then
            strTO = Form4.strTO
            strGauge = Form4.strGauge
        End If
        If (Form2.opt2.Checked = True) Then
            strTO = Form5.strTO
            strGauge = Form5.strGauge
        End If
        If (Form2.opt3.Checked = True) Then
            strTO = Form6.strTO
            strGauge = Form6.strGauge
        End If
        If (Form2.opt4.Checked = True) Then
            strTO = Form7.strTO
            strGauge = Form7.strGauge
        End If
        If (Form2.opt5.Checked = True) Then
            strTO = Form8.strTO
            strGauge = Form8.strGauge
        End If
        If (Form2.opt6.Checked = True) Then
            strTO = Form9.strTO
            strGauge = Form9.strGauge
        End If
        ' The Form3 options map to Form10 to Form14 in the same way that Form2 maps to Form4 to
        ' Form9.
        If (Form3.opt1.Checked = True) Then
            strTO = Form10.strTO
            strGauge = Form10.strGauge
        End If
        If (Form3.opt2.Checked = True) Then
            strTO = Form11.strTO
            strGauge = Form11.strGauge
        End If
        If (Form3.opt3.Checked = True) Then
            strTO = Form12.strTO
            strGauge = Form12.strGauge
        End If
        If (Form3.opt4.Checked = True) Then
            strTO = Form13.strTO
            strGauge = Form13.strGauge
        End If
        If (Form3.opt5.Checked = True) Then
            strTO = Form14.strTO
            strGauge = Form14.strGauge
        End If

        ' The gauge and the turnout are matched on their exact text, so any difference in the
        ' strings stored by Form4 to Form14 falls through with zeros.
        If (strGauge = "Broad Gauge") Then
            ' sngG is set here for every broad gauge turnout. The concrete layouts that follow
            ' overwrite it with 1673, and every other case keeps 1676.
            sngG = 1676
            ' There is no Case Else, so an unknown turnout text keeps the zeros from the reset
            ' except for sngG.
            Select Case strTO
                Case "60 Kg 1 in 12 CFH (CMS-CONC)"
                    ' The full long-sleeper length is stored in sngK first. The prompt below can
                    ' only reduce it.
                    sngN = 12 : sngA = 16989 : sngM = 20111 : sngK = 8301 : sngG = 1673
                    ' A No answer skips the prompt and only sets strConc, so sngK stays at the
                    ' full 8301.
                    intY = MsgBox("Do you want to remove some or all (10) long sleepers to reduce the overall length ?", MsgBoxStyle.YesNo, "60 Kg 1 in 12 CFH (CMS-CONC) Layout")
                    If intY = vbYes Then
                        ' The second argument is the box title and the third is the default text,
                        ' so pressing OK without editing asks for all 10.
                        strY1 = InputBox("The maximum Number of sleepers that can be removed is 10 behind the crossing due to Prepositioned inserts ", " give number of sleepers to be removed. ?", "10")
                        ' Val reads the leading number and gives 0 for a cancelled prompt or text
                        ' with no number. CInt then rounds half to even, so "2.5" gives 2 and "3.5"
                        ' gives 4.
                        intY1 = CInt(Val(strY1))
                        ' The count is held between 0 and 10. At the cap, sngK = 8301 - 10 * 550 =
                        ' 2801.
                        If (intY1 > 10) Then intY1 = 10 ' check max numbers
                        ' Both statements after Then belong to this single-line If, so the message
                        ' is set only when the count is below 1. A negative entry such as "-3"
                        ' becomes 0 here, which keeps sngK from growing at the next step.
                        If (intY1 < 1) Then intY1 = 0 : strConc = "Keep All Long Sleepers" ' none removed
                        ' Each removed sleeper takes 550 off sngK. For example, 3 sleepers give
                        ' 8301 - 1650 = 6651.
                        sngK = sngK - (intY1 * 550)
                        ' For counts 1 to 10 one of these lines replaces strConc. The count runs
                        ' down from sleeper 83, so n sleepers end at number 84 - n; for example, 4
                        ' sleepers gives "83 to 80".
                        If (intY1 = 1) Then strConc = " Remove 1 Sleeper Sl No 83 "
                        If (intY1 = 2) Then strConc = " Remove 2 Sleepers Sl No 83,82 "
                        If (intY1 = 3) Then strConc = " Remove 3 Sleepers Sl No 83 to 81 "
                        If (intY1 = 4) Then strConc = " Remove 4 Sleepers Sl No 83 to 80 "
                        If (intY1 = 5) Then strConc = " Remove 5 Sleepers Sl No 83 to 79 "
                        If (intY1 = 6) Then strConc = " Remove 6 Sleepers Sl No 83 to 78 "
                        If (intY1 = 7) Then strConc = " Remove 7 Sleepers Sl No 83 to 77 "
                        If (intY1 = 8) Then strConc = " Remove 8 Sleepers Sl No 83, to 76 "
                        If (intY1 = 9) Then strConc = " Remove 9 Sleepers Sl No 83 to 75 "
                        If (intY1 = 10) Then strConc = " Remove  All 10 Sleepers Sl No 83 to 74 "
                    Else
                        strConc = "Keep All Long Sleepers"
                    End If
                Case "52 Kg 1 in 12 CFH (CMS-CONC)"
                    ' The flow is the same as the 60 Kg case with a base of 8303. Removing all 10
                    ' sleepers gives 8303 - 5500 = 2803.
                    sngN = 12 : sngA = 16989 : sngM = 20111 : sngK = 8303 : sngG = 1673
                    intY = MsgBox("Do you want to remove some or all (10) long sleepers to reduce the overall length ?", MsgBoxStyle.YesNo, "52 Kg 1 in 12 CFH (CMS-CONC) Layout")
                    If intY = vbYes Then
                        strY1 = InputBox("The maximum Number of sleepers that can be removed is 10 behind the crossing due to Prepositioned inserts ", " give number of sleepers to be removed. ?", "10")
                        ' Val gives 0 for a cancelled prompt, so a cancel takes the "Keep All Long
                        ' Sleepers" path.
                        intY1 = CInt(Val(strY1))
                        If (intY1 > 10) Then intY1 = 10 ' check max numbers
                        If (intY1 < 1) Then intY1 = 0 : strConc = "Keep All Long Sleepers" ' none removed
                        sngK = sngK - (intY1 * 550)
                        If (intY1 = 1) Then strConc = " Remove 1 Sleeper Sl No 83 "
                        If (intY1 = 2) Then strConc = " Remove 2 Sleepers Sl No 83,82 "
                        If (intY1 = 3) Then strConc = " Remove 3 Sleepers Sl No 83 to 81 "
                        If (intY1 = 4) Then strConc = " Remove 4 Sleepers Sl No 83 to 80 "
                        If (intY1 = 5) Then strConc = " Remove 5 Sleepers Sl No 83 to 79 "
                        If (intY1 = 6) Then strConc = " Remove 6 Sleepers Sl No 83 to 78 "
                        If (intY1 = 7) Then strConc = " Remove 7 Sleepers Sl No 83 to 77 "
                        If (intY1 = 8) Then strConc = " Remove 8 Sleepers Sl No 83, to 76 "
                        If (intY1 = 9) Then strConc = " Remove 9 Sleepers Sl No 83 to 75 "
                        If (intY1 = 10) Then strConc = " Remove  All 10 Sleepers Sl No 83 to 74 "
                    Else
                        strConc = "Keep All Long Sleepers"
                    End If
                ' In these freight corridor cases strConc is set to the shorter-length text first,
                ' and a Yes answer swaps both sngK and strConc. For example, 4896 becomes 8496
                ' here. sngG stays at 1676.
                Case "WDFC 60kg 1 in 12 LdCurRad 460000"
                    sngN = 12 : sngA = 17624 : sngM = 20147 : sngK = 4896 ' more than W with flexibility 3
                    strConc = "Extended length due to prepositoned inserts not considered"
                    intY = MsgBox("Do you want to consider the enhanced length due to prepositioed inserts ?", MsgBoxStyle.YesNo, "Say Yes or No")
                    If intY = vbYes Then
                        sngK = 8496 : strConc = "Enhanced length due to prepositioned insers considered"
                    End If
                ' The 1 in 8.5 case works the same way: Yes raises sngK from 4448 to 5048.
                Case "WDFC 60Kg 1 in 8.5 LdCurRad 218000"
                    sngN = 8.5 : sngA = 12025 : sngM = 14295 : sngK = 4448
                    strConc = "Extended length due to prepositoned inserts not considered"
                    intY = MsgBox("Do you want to consider the enhanced length due to prepositioed inserts ?", MsgBoxStyle.YesNo, "Say Yes or No")
                    If intY = vbYes Then
                        sngK = 5048 : strConc = "Enhanced length due to prepositioned insers considered"
                    End If
                ' Yes raises sngK from 6736 to 10286.
                Case "EDFC 60Kg 1 in 12 LdCurRad 440522"
                    sngN = 12 : sngA = 18879 : sngM = 20147 : sngK = 6736
                    strConc = "Extended length due to prepositoned inserts not considered"
                    intY = MsgBox("Do you want to consider the enhanced length due to prepositioed inserts ?", MsgBoxStyle.YesNo, "Say Yes or No")
                    If intY = vbYes Then
                        sngK = 10286 : strConc = "Enhaned length due to prepositioned insers considered"
                    End If
                ' Yes raises sngK from 5128 to 12328.
                Case "EDFC 60Kg 1 in 12 LdCurRad 555000"
                    sngN = 12 : sngA = 23085 : sngM = 20047 : sngK = 5128
                    strConc = "Extended length due to prepositoned inserts not considered"
                    intY = MsgBox("Do you want to consider the enhanced length due to prepositioed inserts ?", MsgBoxStyle.YesNo, "Say Yes or No")
                    If intY = vbYes Then
                        sngK = 12328 : strConc = "Enhanced length due to prepositioned insers considered"
                    End If
                ' The cases from here down to the concrete 1 in 8.5 entry only set numbers. They
                ' ask nothing, leave strConc untouched and keep sngG at 1676.
                Case "60 Kg 1 in 12 CFH (ORDY-W)"
                    sngN = 12 : sngA = 16959 : sngM = 20147 : sngK = 3831
                Case "52 Kg 1 in 12 SFH/CFH (ORDY-W)"
                    sngN = 12 : sngA = 16953 : sngM = 20147 : sngK = 3834
                Case "90 R 1 in 12 SFH/CFH (ORDY-W)"
                    sngN = 12 : sngA = 16953 : sngM = 20147 : sngK = 3815
                Case "52 Kg 1 in 12 SFH/CFH (CMS-W)"
                    sngN = 12 : sngA = 16953 : sngM = 20147 : sngK = 2259
                Case "90 R 1 in 12 SFH/CFH (CMS-W)"
                    sngN = 12 : sngA = 16953 : sngM = 20147 : sngK = 2540
                ' This concrete 1 in 8.5 layout allows at most 6 sleepers at 550 each, so all 6
                ' give 5516 - 3300 = 2216.
                Case "60 Kg/52 Kg/90 R 1 in 8.5 CFH (CMS-CONC)"
                    sngN = 8.5 : sngA = 12025 : sngM = 14270 : sngK = 5516 : sngG = 1673
                    intY = MsgBox("Do you want to remove some or all (6) long sleepers to reduce the overall length ?", MsgBoxStyle.YesNo, "60 Kg/52Kg/90R 1 in 8.5 CFH (CMS-CONC) Layout")
                    If intY = vbYes Then
                        strY1 = InputBox("The maximum Number of sleepers that can be removed is 6 behind the crossing due to Prepositioned inserts ", " give number of sleepers to be removed. ?", "6")
                        intY1 = CInt(Val(strY1))
                        If (intY1 > 6) Then intY1 = 6 ' check max numbers
                        ' The numbering counts down from sleeper 54, so n sleepers end at number
                        ' 55 - n.
                        If (intY1 < 1) Then intY1 = 0 : strConc = "Keep all long Concrete sleepers" ' none removed
                        sngK = sngK - (intY1 * 550)
                        If (intY1 = 1) Then strConc = " Remove 1 Sleeper Sl No 54 "
                        If (intY1 = 2) Then strConc = " Remove 2 Sleepers Sl No 54,53 "
                        If (intY1 = 3) Then strConc = " Remove 3 Sleepers Sl No 54 to 52 "
                        If (intY1 = 4) Then strConc = " Remove 4 Sleepers Sl No 54 to 51 "
                        If (intY1 = 5) Then strConc = " Remove 5 Sleepers Sl No 54 to 50 "
                        If (intY1 = 6) Then strConc = " Remove  All 6 Sleepers Sl No 54 to 49 "
                    Else
                        strConc = "Keep all long Concrete sleepers"
                    End If
                ' These 1 in 8.5 rows ask nothing and leave strConc and sngG unchanged.
                Case "60 Kg 1 in 8.5 SLH (ORDY-W)"
                    sngN = 8.5 : sngA = 12000 : sngM = 14302 : sngK = 3116
                Case "52 Kg 1 in 8.5 SLH/CFH (ORDY-W)"
                    sngN = 8.5 : sngA = 12000 : sngM = 14295 : sngK = 3123
                Case "90 R 1 in 8.5 SLH/CFH (ORDY-W)"
                    sngN = 8.5 : sngA = 12000 : sngM = 14295 : sngK = 3109
                Case "52 Kg 1 in 8.5 SLH/CFH (CMS-W)"
                    sngN = 8.5 : sngA = 12000 : sngM = 14295 : sngK = 1979
                Case "90 R in 1 in 8.5 SLH/CFH (CMS-W)"
                    sngN = 8.5 : sngA = 12000 : sngM = 14295 : sngK = 1965
                Case "60 Kg 1 in 16 CFH (CMS-CONC)"  ' latest figures as advised by DB CE
                    ' In the 1 in 16 concrete layout each sleeper is worth 600 and the cap is 15,
                    ' so the shortest sngK is 12764 - 9000 = 3764.
                    sngN = 16 : sngA = 20970 : sngM = 26794 : sngK = 12764 : sngG = 1673
                    intY = MsgBox("Do you want to remove some or all (15) long sleepers to reduce the overall length ?", MsgBoxStyle.YesNo, "60 Kg1 in 16 CFH (CMS-CONC) Layout")
                    If intY = vbYes Then
                        strY1 = InputBox("The maximum Number of sleepers that can be removed is 15 behind the crossing due to Prepositioned inserts ", " give number of sleepers to be removed. ?", "15")
                        intY1 = CInt(Val(strY1))
                        If (intY1 > 15) Then intY1 = 15 ' check max numbers
                        ' Zero, negative and cancelled entries all leave sngK at 12764.
                        If (intY1 < 1) Then intY1 = 0 : strConc = "Keep  All long Concerte Sleepers" ' none removed
                        sngK = sngK - (intY1 * 600)
                        ' The count runs down from sleeper 101, so n sleepers end at number 102 -
                        ' n; 15 sleepers gives "101 to 87".
                        If (intY1 = 1) Then strConc = " Remove 1 Sleeper Sl No 101 "
                        If (intY1 = 2) Then strConc = " Remove 2 Sleepers Sl No 101,100 "
                        If (intY1 = 3) Then strConc = " Remove 3 Sleepers Sl No 101 to 99 "
                        If (intY1 = 4) Then strConc = " Remove 4 Sleepers Sl No 101 to 98 "
                        If (intY1 = 5) Then strConc = " Remove 5 Sleepers Sl No 101 to 97 "
                        If (intY1 = 6) Then strConc = " Remove 6 Sleepers Sl No 101 to 96 "
                        If (intY1 = 7) Then strConc = " Remove 7 Sleepers Sl No 101 to 95 "
                        If (intY1 = 8) Then strConc = " Remove 8 Sleepers Sl No 101 to  94 "
                        If (intY1 = 9) Then strConc = " Remove 9 Sleepers Sl No 101 to 93 "
                        If (intY1 = 10) Then strConc = " Remove 10 Sleepers Sl No 101 to 92 "
                        If (intY1 = 11) Then strConc = " Remove 11 Sleepers Sl No 101 to 91 "
                        If (intY1 = 12) Then strConc = " Remove 12 Sleepers Sl No 101 to 90 "
                        If (intY1 = 13) Then strConc = " Remove 13 Sleepers Sl No 101 to 89 "
                        If (intY1 = 14) Then strConc = " Remove14 Sleepers Sl No 101 to 88 "
                        If (intY1 = 15) Then strConc = " Remove 15 Sleepers Sl No 101 to 87 "
                    Else
                        strConc = "Keep  All long Concerte Sleepers"
                    End If
                ' The remaining 1 in 16 cases set numbers only and ask nothing.
                Case "52 Kg 1 in 16 CFH (ORDY-W)"   ' latest figures as advised by DB CE
                    sngN = 16 : sngA = 20922 : sngM = 26842 : sngK = 4605
                Case "52 Kg 1 in 16 HS-CFH (ORDY-W)"   ' latest figures as advised by DB CE
                    sngN = 16 : sngA = 22693 : sngM = 26842 : sngK = 4605
                Case "90 R 1 in 16 CFH (ORDY-W)"
                    sngN = 16 : sngA = 20922 : sngM = 26842 : sngK = 4579
                Case "52 Kg 1 in 16 CFH (CMS-W)"
                    sngN = 16 : sngA = 20922 : sngM = 26842 : sngK = 3908
                Case "52 Kg 1 in 16 HS-CFH (CMS-W)"
                    sngN = 16 : sngA = 22693 : sngM = 26842 : sngK = 3908
                Case "90 R 1 in 16 CFH (CMS-W)"
                    sngN = 16 : sngA = 20922 : sngM = 26842 : sngK = 3882
                Case "60 Kg 1 in 20 CFH (CMS-CONC)"
                    ' In the 1 in 20 concrete layout each sleeper is worth 610 and the cap is 15,
                    ' so removing all 15 gives 13700 - 9150 = 4550.
                    sngN = 20 : sngA = 25850 : sngM = 33481 : sngK = 13700 : sngG = 1673
                    intY = MsgBox("Do you want to remove some or all (15) long sleepers to reduce the overall length ?", MsgBoxStyle.YesNo, "60 Kg1 in 20 CFH (CMS-CONC) Layout")
                    If intY = vbYes Then
                        ' The default entry offered is 15, which the clamp below accepts as the
                        ' maximum.
                        strY1 = InputBox("The maximum Number of sleepers that can be removed is 10 behind the crossing due to Prepositioned inserts ", " give number of sleepers to be removed. ?", "15")
                        intY1 = CInt(Val(strY1))
                        If (intY1 > 15) Then intY1 = 15 ' check max numbers
                        If (intY1 < 1) Then intY1 = 0 : strConc = "Keep  All long Concerte Sleepers" ' none removed
                        sngK = sngK - (intY1 * 610)
                        ' The count runs down from sleeper 120, so n sleepers end at number 121 -
                        ' n.
                        If (intY1 = 1) Then strConc = " Remove 1 Sleeper Sl No 120 "
                        If (intY1 = 2) Then strConc = " Remove 2 Sleepers Sl No 120,119 "
                        If (intY1 = 3) Then strConc = " Remove 3 Sleepers Sl No 120 to 118 "
                        If (intY1 = 4) Then strConc = " Remove 4 Sleepers Sl No 120 to 117 "
                        If (intY1 = 5) Then strConc = " Remove 5 Sleepers Sl No 120 to 116 "
                        If (intY1 = 6) Then strConc = " Remove 6 Sleepers Sl No 120 to 115 "
                        If (intY1 = 7) Then strConc = " Remove 7 Sleepers Sl No 120 to 114 "
                        If (intY1 = 8) Then strConc = " Remove 8 Sleepers Sl No 120 to  113 "
                        If (intY1 = 9) Then strConc = " Remove 9 Sleepers Sl No 120 to 112 "
                        If (intY1 = 10) Then strConc = " Remove 10 Sleepers Sl No 120 to 111 "
                        If (intY1 = 11) Then strConc = " Remove 11 Sleepers Sl No 120 to 110 "
                        If (intY1 = 12) Then strConc = " Remove 12 Sleepers Sl No 120 to 109 "
                        If (intY1 = 13) Then strConc = " Remove 13 Sleepers Sl No 120 to 108 "
                        If (intY1 = 14) Then strConc = " Remove14 Sleepers Sl No 120 to 107 "
                        If (intY1 = 15) Then strConc = " Remove 15 Sleepers Sl No 120 to 106 "
                    Else
                        strConc = "Keep  All long Concerte Sleepers"
                    End If
                ' The 1 in 20 rows for wooden sleepers ask nothing and keep sngG at 1676.
                Case "90 R 1 in 20 CFH (ORDY-W)"
                    sngN = 20 : sngA = 24664 : sngM = 33540 : sngK = 5930
                Case "90R 1 in 20 CFH (CMS-W)"
                    sngN = 20 : sngA = 24664 : sngM = 33540 : sngK = 4578
            End Select
            ' Leaving here stops a broad gauge call from also testing the meter gauge block below.
            Exit Sub
        End If
        ' None of the meter gauge cases prompts the user, so strConc keeps whatever value it had
        ' before the call.
        If (strGauge = "Meter Gauge") Then
            ' Every meter gauge turnout gets sngG 1000, with no concrete override, even for the
            ' CMS-CONC rows.
            sngG = 1000
            Select Case strTO
                Case "52 Kg 1 in 12 CFH (CMS-CONC)"
                    sngN = 12 : sngA = 11287 : sngM = 12021 : sngK = 2468
                Case "90 R 1 in 12 Partly CFH (ORDY-W)"
                    sngN = 12 : sngA = 11286 : sngM = 12021 : sngK = 3155
                    ' B.G.     MG
                    ' 16989    11287
                    ' 20111    12021
                Case "75 R 1 in 12 SFH/CFH (ORDY-W)"
                    sngN = 12 : sngA = 11287 : sngM = 12021 : sngK = 3145
                Case "60 R 1 in 12 SFH/CFH (ORDY-W)"
                    sngN = 12 : sngA = 11287 : sngM = 12021 : sngK = 3122
                Case "75 R 1 in 12 SFH/CFH (CMS-W)"
                    sngN = 12 : sngA = 11287 : sngM = 12021 : sngK = 2300
                Case "60 R 1 in 12 SFH/CFH (CMS-W)"
                    sngN = 12 : sngA = 11287 : sngM = 12021 : sngK = 2275
                ' The 1 in 8.5 meter gauge rows share sngA 7986 and sngM 8529, except the 90 R
                ' row, which has its own values.
                Case "52 Kg 1 in 8.5 CFH (CMS-CONC)"
                    sngN = 8.5 : sngA = 7986 : sngM = 8529 : sngK = 3403
                Case "90 R 1 in 8.5 CFH (ORDY-W)"
                    sngN = 8.5 : sngA = 7981 : sngM = 8530 : sngK = 3108
                Case "75 R 1 in 8.5 SLH/CFH (ORDY-W)"
                    sngN = 8.5 : sngA = 7986 : sngM = 8529 : sngK = 3103
                Case "60 R 1 in 8.5 SLH (ORDY-W)"
                    sngN = 8.5 : sngA = 7986 : sngM = 8529 : sngK = 2086
                Case "75 R 1 in 8.5 SLH/CFH (CMS-W)"
                    sngN = 8.5 : sngA = 7986 : sngM = 8529 : sngK = 1847
                Case "60 R 1 in 8.5 SLH/CFH (CMS-W)"
                    sngN = 8.5 : sngA = 7986 : sngM = 8529 : sngK = 1831
                ' The 1 in 16 meter gauge rows share sngA and sngM and differ only in sngK.
                Case "60 R 1 in 16 CFH (ORDY-W)"
                    sngN = 16 : sngA = 12309 : sngM = 16015 : sngK = 3680
                Case "75 R 1 in 16 CFH (CMS-W)"
                    sngN = 16 : sngA = 12309 : sngM = 16015 : sngK = 3039
            End Select
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Each tick assigns Date.Now to a String property, so the time is shown as text in the current
    ''' culture's date and time format.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblTime.Text = Date.Now
    End Sub
End Class
