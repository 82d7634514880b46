''' <summary>
''' Shows fixed tables of centre line laying figures for one gauge, chosen once by a Yes/No prompt
''' when the form loads: Yes gives the BG set and No gives the MG/NG set. The load handler is the
''' only code that writes to Grid1, filling it from hard-coded rows and setting its height. Two
''' button pairs switch what is on screen: btnShow/btnHide swap Grid1 with the picture box PB1, and
''' btnShow1/btnHide1 swap Grid1 with Grid2, which btnShow1 rebuilds from literals on every click.
''' In each pair, clicking one button hides it and shows its partner, so only one of the two is
''' visible at a time. btnExit closes the form.
''' </summary>
Public Class Form16

    ''' <summary>
    ''' Holds the MsgBox answer as a plain Integer, compared to vbYes below.
    ''' </summary>
    Private intP As Integer

    ''' <summary>
    ''' Fills Grid1 with exactly one of two blocks of rows, picked by the prompt answer. Grid1 is
    ''' not cleared first, so the rows are added after whatever the grid already holds at load.
    ''' </summary>
    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' MsgBox returns a MsgBoxResult, which is stored in the Integer intP and later compared
        ' with vbYes. With the YesNo style the user can only answer Yes or No.
        intP = MsgBox("By default Centre line data is printed for BG However if you want results for MG/NG then Click No", _
            MsgBoxStyle.YesNo, "Clock NO if you want results for MG/NG")                                                    'prompt for BG/MG/NG, response kept in intP
        ' Any answer other than Yes takes the MG/NG branch.
        ' The choice is read only once, when the form loads, so Grid1 holds one gauge for the life
        ' of the form.
        If intP = vbYes Then
            '========================================================================="
            ''     To show Centre line laying More BG                                ''
            '========================================================================="
            Grid1.Rows.Add(New Object() {"60 KG", "1 in 8.5 PSC,CMS", "C.F.H", 12025, 16486, 1500, 14270, _
            2216, 5516, "RT-4865"})
            ' In most rows the eighth value is the fifth minus the seventh. For the row above,
            ' 16486 − 14270 = 2216. This 52 KG row repeats the 60 KG figures exactly.
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 8.5 PSC,CMS", "C.F.H", 12025, 16486, 1500, 14270, _
            2216, 5516, "RT-4865"})
            ' The same difference holds here: 22912 − 20111 = 2801.
            Grid1.Rows.Add(New Object() {"60 KG", "1 in 12 PSC, CMS", "C.F.H", 16989, 22912, 1141, 20111, _
            2801, 8301, "RT-4218"})
            ' Differs from the 60 KG row above only by 2 in the fifth and eighth values (22914 and
            ' 2803), so the difference still holds: 22914 − 20111 = 2803.
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 12 PSC,CMS", "C.F.H", 16989, 22914, 1141, 20111, _
            2803, 8303, "RT-4218"})
            ' For the 1 in 16 and 1 in 20 PSC rows the sixth value drops to 844, against 1500 and
            ' 1141 for the flatter crossings above.
            Grid1.Rows.Add(New Object() {"60 KG", "1 in 16 PSC, CMS", "C.F.H", 20970, 30558, 844, 26794, _
            3764, 12764, "RDSO/T-5691"})
            Grid1.Rows.Add(New Object() {"60 KG", "1 in 20 PSC, CMS", "C.F.H", 25850, 38031, 844, 33480, _
            4550, 13764, "RDSO/T-5858"})
            ' The empty row divides the PSC rows above from the "W" rows below.
            Grid1.Rows.Add(New Object() {"", "", "", "", "", "", "", "", ""})                      'put a blank row
            ' From here through the "CMS" block, the ninth cell is an empty string. In this
            ' branch, only the PSC rows above and the four rows at the end carry a ninth figure.
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 8.5 W", "S.L.H", 12000, 16274, 840, 14295, _
                    1979, "", "RDSO/T-285"})
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 8.5 W", "C.F.H", 12000, 16274, 1500, 14295, _
                    1979, "", "RDSO/T-286"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 8.5 W", "S.L.H", 12000, 16260, 840, 14295, _
                    1965, "", "RDSO/T-360"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 8.5 W", "C.F.H", 12000, 16260, 1500, 14295, _
                    1965, "", "RDSO/T-307"})
            ' Here, and in the other 1 in 12 "W" rows, the sixth value is 1500, the same as the
            ' "C.F.H" rows, whether the third cell says "S.F.H" or "C.F.H".
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 12 W", "S.F.H", 16953, 22706, 1500, 20147, _
                    2559, "", "RDSO/T-32"})
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 12 W", "C.F.H", 16953, 22706, 1500, 20147, _
                    2559, "", "RDSO/T-184"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 12 W", "S.F.H", 16953, 22687, 1500, 20147, _
                    2540, "", "RDSO/T-184"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 12 W", "C.F.H", 16953, 22687, 1500, 20147, _
                    2540, "", "RDSO/T-31"})
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 16 W", "C.F.H", 20922, 30750, 844, 26842, _
                     3908, "", "RDSO/T-135"})
            ' The 16(HS) row shares the fifth, seventh and eighth values with the plain 1 in 16
            ' row above, but has a larger fourth value (22693 against 20922) and a sixth of 850
            ' against 844.
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 16(HS) W", "C.F.H", 22693, 30750, 850, 26842, _
                     3908, "", "RDSO/T-231"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 16 W", "C.F.H", 20922, 30750, 844, 26842, _
                     3882, "", "RDSO/T-67"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 20 W", "C.F.H", 24664, 38118, 844, 33540, _
                     4578, "", "RDSO/T-98"})
            ' A second empty row divides the "W" rows from the "CMS" rows.
            Grid1.Rows.Add(New Object() {"", "", "", "", "", "", "", "", "", ""})                      'put a blank row
            ' Each "CMS" row has a larger fifth value than the matching "W" row and the same
            ' seventh, so its eighth grows by the same amount. For 1 in 8.5, 17418 − 16274 = 1144
            ' and 3123 − 1979 = 1144.
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 8.5 CMS", "S.L.H", 12000, 17418, 840, 14295, _
                    3123, "", "TA-20122 & TA-20804"})
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 8.5 CMS", "C.F.H", 12000, 17418, 1500, 14295, _
                    3123, "", "TA-20196 & TA-20835"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 8.5 CMS", "S.L.H", 12000, 17404, 840, 14295, _
                    3109, "", "TA-20110 & TA-20198"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 8.5 CMS", "C.F.H", 12000, 17404, 1500, 14295, _
                    3109, "", "TA-20148 & TA-20822"})
            ' For 1 in 12 the same gap is 23981 − 22706 = 1275, matching 3834 − 2559.
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 12 CMS", "S.F.H", 16953, 23981, 1500, 20147, _
                    3834, "", "TA-5268(M),TA-20222 & TA-20801"})
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 12 CMS", "C.F.H", 16953, 23981, 1500, 20147, _
                    3834, "", "TA-20171 & TA-20831"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 12 CMS", "S.F.H", 16953, 23962, 1500, 20147, _
                    3815, "", "TA-5044(M),TA-2020184 etc."})
            Grid1.Rows.Add(New Object() {"90R", "1 in 12 CMS", "C.F.H", 16953, 23962, 1500, 20147, _
                    3815, "", "TA-20125 & TA-20839"})
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 16 CMS", "C.F.H", 20922, 31447, 844, 26842, _
                     4605, "", "TA-20141 & TA-20828"})
            Grid1.Rows.Add(New Object() {"52 KG", "1 in 16(HS) CMS", "C.F.H", 22693, 31447, 850, 26842, _
                     4605, "", "RDSO/T-403"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 16 CMS", "C.F.H", 20922, 31421, 844, 26842, _
                     4579, "", "TA-20138 & TA-20813"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 20 CMS", "C.F.H", 24664, 39470, 844, 33540, _
                     5930, "", "TA-20122 & TA-20804"})
            ' A third empty row sets off the four rows that follow, whose second cell carries
            ' extra text in brackets, and whose third cell is "C.F.H." with a trailing dot.
            Grid1.Rows.Add(New Object() {"", "", "", "", "", "", "", "", "", ""})                      'put a blank row
            ' The difference rule holds for this group too, for example 25043 − 20147 = 4896.
            Grid1.Rows.Add(New Object() {"WDFC 60Kg", "1 in 12(LdCurRad460000)", "C.F.H.", 17624, 25043, 1144, 20147, _
                     4896, 8496, "VAEVKNO904700"})
            Grid1.Rows.Add(New Object() {"WDFC60Kg", "1 in 8.5(LdCurRad218000)", "C.F.H.", 12025, 18743, 1500, 14295, _
                    4448, 5048, "VAEVKN05117-09"})
            Grid1.Rows.Add(New Object() {"EDFC60Kg", "1 in 12(LdCurRad440522)", "C.F.H.", 18879, 26883, 1500, 20147, _
                    6736, 10286, "JK/2018/3419"})
            ' 745.5 is the only non-integer value in either table. The cells hold Objects, so this
            ' Double sits in the same column as Integer values.
            Grid1.Rows.Add(New Object() {"EDFC60Kg", "1 in 12LdCurRad555000", "C.F.H.", 23085, 25175, 745.5, 20047, _
                    5128, 12328, "VAEVKN004743-04"})
            Grid1.Height = 615                       'BG data grid height increased
            ' The grid is made visible only after all rows are added and its height is set.
            Grid1.Visible = True
        Else
            '========================================================================="
            ''       to show Centre line laying More MG or NG                        ''
            '========================================================================="
            lblG.Text = "MG"
            ' Only this branch changes lblG and lblCrossing. The BG branch leaves both as they
            ' were.
            lblCrossing.Visible = True
            ' The MG rows follow the same eighth-value rule, for example 10376 − 8529 = 1847.
            Grid1.Rows.Add(New Object() {"75R", "1 in 8.5 CMS", "S.L.H", 7986, 10376, 840, 8529, 1847, _
                "", "RDSO/T-393"})
            Grid1.Rows.Add(New Object() {"75R", "1 in 8.5 CMS", "C.F.H", 7986, 10376, 1500, 8529, 1847, _
                    "", "RDSO/T-386"})
            Grid1.Rows.Add(New Object() {"60R", "1 in 8.5 CMS", "S.L.H", 7986, 10360, 840, 8529, 1831, _
                    "", "RDSO/T-379"})
            Grid1.Rows.Add(New Object() {"60R", "1 in 8.5 CMS", "C.F.H", 7986, 10360, 1500, 8529, 1831, _
                    "", "RDSO/T-372"})
            Grid1.Rows.Add(New Object() {"75R", "1 in 12 CMS", "S.F.H", 11287, 14321, 1500, 12021, 2300, _
                    "", "RDSO/T-394"})
            ' Each "Partly C.F.H" row repeats the "S.F.H" row above it, apart from the third and
            ' last cells.
            Grid1.Rows.Add(New Object() {"75R", "1 in 12 CMS", "Partly C.F.H", 11287, 14321, 1500, 12021, 2300, _
                    "", "RDSO/T-401"})
            Grid1.Rows.Add(New Object() {"60R", "1 in 12 CMS", "S.F.H", 11287, 14296, 1500, 12021, 2275, _
                   "", "RDSO/T-367"})
            Grid1.Rows.Add(New Object() {"60R", "1 in 12 CMS", "Partly C.F.H", 11287, 14296, 1500, 12021, 2275, _
                  "", "RDSO/T-423"})
            Grid1.Rows.Add(New Object() {"75R", "1 in 16 CMS", "C.F.H", 12309, 19054, 844, 16015, 3039, _
                  "", "RDSO/T-189"})
            ' The 52Kg PSC row uses the same fourth, sixth and seventh values as the 1 in 12 CMS
            ' rows, with its own fifth value: 14489 − 12021 = 2468.
            Grid1.Rows.Add(New Object() {"52Kg", "1 in 12 PSC CMS", "Partly C.F.H", 11287, 14489, 1500, 12021, _
                    2468, "", "T-6450"})
            ' The empty rows above and below this point put the single HTC row in a group of its
            ' own.
            Grid1.Rows.Add(New Object() {"", "", "", "", "", "", "", "", ""})                      'put a blank row
            Grid1.Rows.Add(New Object() {"52KG", "1 in 8.5 PSC HTC@", "C.F.H", 7986, 11932, 1500, 8529, _
                    3403, "", "T-6327"})
            Grid1.Rows.Add(New Object() {"", "", "", "", "", "", "", "", ""})                      'put a blank row
            ' The "W" rows that follow have larger fifth values than the matching CMS rows above,
            ' for example 11632 against 10376 for 75R 1 in 8.5.
            Grid1.Rows.Add(New Object() {"90R", "1 in 8.5 W", "C.F.H", 7981, 11638, 1500, 8530, _
                    3108, "", "TA-20497"})
            Grid1.Rows.Add(New Object() {"75R", "1 in 8.5 W", "S.L.H", 7986, 11632, 840, 8529, _
                    3103, "", "TA-20404 & TA-21004"})
            Grid1.Rows.Add(New Object() {"75R", "1 in 8.5 W", "C.F.H", 7986, 11632, 1500, 8529, _
                    3103, "", "TA-20451 & TA-21019"})
            Grid1.Rows.Add(New Object() {"60R", "1 in 8.5 W", "S.L.H", 7986, 11615, 840, 8529, _
                   3086, "", "TA-20407 & TA-20460"})
            Grid1.Rows.Add(New Object() {"60R", "1 in 8.5 W", "C.F.H", 7986, 11615, 1500, 8529, _
                    3086, "", "TA-20463 & TA-21007"})
            Grid1.Rows.Add(New Object() {"90R", "1 in 12 W", "Partly C.F.H", 11286, 15176, 1500, 12021, _
                    3155, "", "TA-20416"})
            Grid1.Rows.Add(New Object() {"75R", "1 in 12 W", "S.F.H", 11287, 15166, 1500, 12021, _
                    3145, "", "TA-20466"})
            Grid1.Rows.Add(New Object() {"75R", "1 in 12 W", "Partly C.F.H", 11287, 15166, 1500, 12021, _
                    3145, "", "TA-20401 & TA-21001"})
            Grid1.Rows.Add(New Object() {"60R", "1 in 12 W", "S.F.H", 11287, 15143, 1500, 12021, _
                    3122, "", "TA-20464 & TA-21016"})
            Grid1.Rows.Add(New Object() {"60R", "1 in 12 W", "Partly C.F.H", 11287, 15143, 1500, 12021, _
                    3122, "", "TA-21410 & TA-21010"})
            ' This is the last MG row.
            Grid1.Rows.Add(New Object() {"60R", "1 in 16 W", "C.F.H", 12309, 19635, 844, 16015, _
                    3680, "", "TA-20486 & TA-21001"})
            Grid1.Visible = True
            ' The MG table gets a shorter grid than the 615 used for the BG table.
            Grid1.Height = 500
        End If

    End Sub

    ''' <summary>
    ''' Trades the table for the picture box. The image shown is whatever PB1 already holds, since
    ''' nothing here loads one.
    ''' </summary>
    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        '========================================================================="
        ''   to show the Sketches                                                ''
        '========================================================================="
        PB1.Visible = True
        ' Only Grid1 is hidden, so a Grid2 that btnShow1 left open stays visible beside PB1.
        Grid1.Visible = False
        btnShow.Visible = False
        btnHide.Visible = True
        ' The size is set again on every click, and btnHide never changes it, so PB1 always opens
        ' at 800 × 460.
        PB1.Width = 800
        PB1.Height = 460
    End Sub

    ''' <summary>
    ''' Reverses btnShow. Grid1 becomes visible whatever state Grid2 is in, because this handler
    ''' does not touch Grid2.
    ''' </summary>
    Private Sub btnHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHide.Click
        '========================================================================="
        ''     To come to main page                                              ''
        '========================================================================="
        PB1.Visible = False
        Grid1.Visible = True
        btnShow.Visible = True
        ' Only one of the btnShow/btnHide pair is left visible, so the handlers always alternate.
        btnHide.Visible = False
    End Sub

#Region "  to show detailed dimensions "
    ''' <summary>
    ''' Replaces Grid1 with the detailed Grid2 table and hides the two labels above it.
    ''' </summary>
    Private Sub btnShow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow1.Click
        Grid1.Visible = False                                                                       'to hide data of Grid1 first
        ' Grid2 moves up into the space freed by hiding lblTitle2 and lblG. btnHide1 does not move
        ' it back, but this line sets the same position on every click.
        Grid2.Top = 95                                                                              'move some data up in Grid2
        lblTitle2.Visible = False                                                                   'to hide Title2
        lblG.Visible = False                                                                        'to hide lblG
        Grid2.Visible = True
        btnHide1.Visible = True       'to show hide button
        btnShow1.Visible = False       'to invisible show button
        Grid2.Height = 600
        ' Clearing first means repeated clicks rebuild the same rows instead of adding a second
        ' copy after the first.
        Grid2.Rows.Clear()
        ' Group header rows hold a label in the second cell and empty strings in the other ten
        ' cells, so they line up with the 11-value data rows.
        Grid2.Rows.Add(New Object() {"", "BG. Wooden", "", "", "", "", "", "", "", "", ""}) 'blank line with BG wooden sleeper data
        ' Rows with the same crossing number in the second cell share the ninth string: 8.5 gives
        ' "6-42-35", 12 gives "4-45-49", 16 gives "3-34-35" and 20 gives "2-51-45". This holds in
        ' every group.
        Grid2.Rows.Add(New Object() {"60KG", "8.5 ", "C.FH", 18424, 7872, 7135, _
        183, 880, "6-42-35", " 4-35-0", 231440})
        ' The 52KG and 90R "S.LH" rows carry identical figures, as do the two matching "C.FH"
        ' rows.
        Grid2.Rows.Add(New Object() {"52KG", "8.5 ", "S.LH", 20730, 4950, 4725, _
        136, 864, "6-42-35", " 1-34-27", 222360})
        Grid2.Rows.Add(New Object() {"52KG", "8.5 ", "C.FH", 18395, 6835, 6400, _
         183, 864, "6-42-35", " 0-47-27", 232320})
        Grid2.Rows.Add(New Object() {"90R", "8.5 ", "S.LH", 20730, 4950, 4725, _
        136, 864, "6-42-35", " 1-34-27", 222360})
        Grid2.Rows.Add(New Object() {"90R", "8.5 ", "C.FH", 18395, 6835, 6400, _
         183, 864, "6-42-35", " 0-47-27", 232320})

        Grid2.Rows.Add(New Object() {"60KG", "12 ", "C.FH", 25831, 11156, 10125, _
        175, 1877, "4-45-49", " 0-20-0", 441360})
        ' The last value depends only on the second and third cells here: both 1 in 12 "C.FH" rows
        ' for 52KG and 90R use 442120, and both "S.FH" rows use 458120.
        Grid2.Rows.Add(New Object() {"52KG", "12 ", "C.FH", 29200, 6724, 6400, _
        133, 1232, "4-45-49", " 1-0-44", 442120})
        Grid2.Rows.Add(New Object() {"52KG", "12 ", "S.FH", 27870, 8478, 10125, _
                133, 1232, "4-45-49", " 0-27-35", 458120})
        Grid2.Rows.Add(New Object() {"90R", "12 ", "C.FH", 29200, 6724, 6400, _
        133, 1232, "4-45-49", " 1-8-0", 442120})
        Grid2.Rows.Add(New Object() {"90R", "12 ", "S.FH", 27870, 8487, 7730, _
        133, 1232, "4-45-49", " 0-17-11", 458120})

        Grid2.Rows.Add(New Object() {"52KG", "16 ", "C.FH", 37170, 10954, 6500, _
        153, 1377, "3-34-35", " 0-24-27", 824225})
        Grid2.Rows.Add(New Object() {"52KG", "16 ", "C.FH", 37565, 12320, 7730, _
        133, 1377, "3-34-35", " 0-24-27", 816480})
        ' The second-cell text "16(HS) " is the only entry in this group with an HS mark. It keeps
        ' the same ninth string as the plain 16 rows.
        Grid2.Rows.Add(New Object() {"90R", "16(HS) ", "C.FH", 37170, 10954, 9750, _
         133, 1377, "3-34-35", " 0-46-59", 824225})
        Grid2.Rows.Add(New Object() {"90R", "20 ", "C.FH", 46210, 11194, 11150, _
        153, 1377, "2-51-45", " 0-46-59", 1303810})
        Grid2.Rows.Add(New Object() {"", "BG PSC G=1673mm", "", "", "", "", "", "", "", "", ""}) 'blank line with BG PSC sleeper data

        ' In the PSC group the second cell has no trailing space, unlike "8.5 " in the wooden
        ' group, so the two groups' cell texts differ even where the number is the same.
        Grid2.Rows.Add(New Object() {"60KG", "8.5", "C.FH", 18395, 6839, 6400, _
        183, 1255, "6-42-35", " 0-46-59", 232260})
        Grid2.Rows.Add(New Object() {"52KG", "8.5", "C.FH", 18395, 6839, 6400, _
        183, 1255, "6-42-35", " 0-46-59", 232260})
        Grid2.Rows.Add(New Object() {"60KG", "12", "C.FH", 25831, 10125, 10125, _
                175, 1877, "4-45-49", " 0-20-0", 441360})
        Grid2.Rows.Add(New Object() {"52KG", "12", "C.FH", 25831, 10125, 10125, _
                175, 1877, "4-45-49", " 0-20-0", 441360})
        Grid2.Rows.Add(New Object() {"60KG", "16", "C.FH", 35720, 11200, 11200, _
                  145, 2526, "3-34-35", " 0-20-0", 784993})
        Grid2.Rows.Add(New Object() {"60KG", "20", "C.FH", 46027, 12460, 12460, _
                133, 1877, "2-51-45", " 0-20-0", 1283100})
        Grid2.Rows.Add(New Object() {"", "METER GAUGE", "", "", "", "", "", "", "", "", ""}) 'blank line with meter gauge data
        ' The MG rows are much smaller in the fourth and last values than the BG rows for the same
        ' crossing, for example 9515 against 18395 and 130210 against 232320.
        Grid2.Rows.Add(New Object() {"90R", "8.5 ", "C.FH", 9515, 6206, 5500, _
               169, 915, "6-42-35", " 0-29-13", 130210})
        Grid2.Rows.Add(New Object() {"75R", "8.5 ", "S.LH", 11560, 4320, 4115, _
               120, 915, "6-42-35", " 1-35-30", 119610})
        Grid2.Rows.Add(New Object() {"75R", "8.5 ", "C.FH", 9515, 6206, 5500, _
                169, 915, "6-42-35", " 0-29-14", 130210})
        Grid2.Rows.Add(New Object() {"60R", "8.5 ", "S.LH", 11560, 4320, 4115, _
               120, 915, "6-42-35", " 0-24-27", 119610})
        Grid2.Rows.Add(New Object() {"60R", "8.5 ", "C.FH", 9515, 6206, 5500, _
               169, 915, "6-42-35", " 1-9-38", 130210})
        ' In "12   Partly" the word Partly is part of the second-cell text, not a separate column.
        Grid2.Rows.Add(New Object() {"90R", "12   Partly", "C.FH", 14678, 7974, 7130, _
                130, 1220, "4-45-49", " 0-24-27", 258300})
        Grid2.Rows.Add(New Object() {"75R", "12 ", "S.FH", 16323, 5777, 5485, _
                117, 1220, "4-45-49", " 1-9-38", 240600})
        Grid2.Rows.Add(New Object() {"75R", "12   Partly", "C.FH", 15108, 7544, 6700, _
                117, 1220, "4-45-49", " 0-24-27", 258300})
        Grid2.Rows.Add(New Object() {"60R", "12 ", "S.FH", 16323, 5777, 5485, _
                117, 1220, "4-45-49", " 1-9-38", 240600})
        Grid2.Rows.Add(New Object() {"60R", "12   Partly", "C.FH", 15108, 7544, 6700, _
                117, 1220, "4-45-49", " 0-24-27", 258300})
        Grid2.Rows.Add(New Object() {"60R", "16 ", "C.FH", 20060, 8264, 7420, _
               117, 1378, "3-34-35", " 0-24-27", 462400})
        Grid2.Rows.Add(New Object() {"", "METER GAUGE PSC", "", "", "", "", "", "", "", "", ""}) 'blank line with meter gauge PSC data
        ' The 8.5 HTC row repeats the MG 90R 1 in 8.5 figures except for the eighth value (1047
        ' against 915) and the last value (130205 against 130210).
        Grid2.Rows.Add(New Object() {"52KG", "8.5 HTC", "C.FH", 9515, 6206, 5500, _
               169, 1047, "6-42-35", " 0-29-14", 130205})
        Grid2.Rows.Add(New Object() {"52KG", "12 CMS Partly", "C.FH", 14678, 7974, 7130, _
               130, 1405, "4-45-49", " 0-24-27", 258310})
    End Sub
    ''' <summary>
    ''' Reverses btnShow1. Grid2 keeps its rows and its raised position while hidden, and btnShow1
    ''' clears and refills it on the next click anyway.
    ''' </summary>
    Private Sub btnHide1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHide1.Click
        Grid2.Visible = False                                   'to hide Grid2 data
        btnHide1.Visible = False  'to hide hide button
        btnShow1.Visible = True  'to show show button
        ' Restores the two labels that btnShow1 hid, so the Grid1 view looks as it did before.
        lblTitle2.Visible = True
        lblG.Visible = True
        ' Grid1 is shown here even if PB1 is still open from btnShow, because this handler does
        ' not touch PB1.
        Grid1.Visible = True                                    'to show data of Grid1 data
    End Sub
#End Region

    ''' <summary>
    ''' Nothing needs saving before close, since every table on the form is built from literals in
    ''' this class.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()                                                                                  'to close the form
    End Sub
End Class
