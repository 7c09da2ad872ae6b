Public Class Form1
    ''' <summary>
    ''' Returns the number of calendar-year boundaries between the date in dtDOB and the date in
    ''' cbFY, as DateDiff with DateInterval.Year counts them, so months and days are ignored: a
    ''' birth date of 31-Dec-1950 against a year date in 2015 gives 65. CalcGrossTax compares this
    ''' with 65 to pick basicage, and the cbFY and dtDOB handlers show it in lblAge. An empty dtDOB
    ''' text gives 0.
    ''' </summary>
    Function CalcAge() As Integer
        Dim DOB As String = dtDOB.Text
        If Len(DOB) > 0 Then
            ' cbFY.Text is converted to Date implicitly, so it must hold text that parses as a
            ' date; every Year(cbFY.Text) call on the form reads the same text.
            Dim FYear As Date = cbFY.Text
            Dim Dt As Date = Convert.ToDateTime(DOB)
            CalcAge = DateDiff(DateInterval.Year, Dt, FYear)
        Else
            CalcAge = 0
        End If
    End Function

    ''' <summary>
    ''' Reads the net taxable income from lblNTI and writes the tax into lblGTax; the function's own
    ''' return value is never set. At most one year block runs, chosen by Year(cbFY.Text), which is
    ''' compared numerically with the quoted years. Inside a block the income tests are separate Ifs
    ''' run in order, so the last matching band sets the base figure and the later multipliers scale
    ''' that figure. For a year outside 2000 to 2011 no block runs and lblGTax keeps its previous
    ''' text.
    ''' </summary>
    Function CalcGrossTax()

        'Calculation for FY 2000-01 to 2004-05
        If Year(cbFY.Text) = "2000" Or Year(cbFY.Text) = "2001" Or Year(cbFY.Text) = "2002" Or Year(cbFY.Text) = "2003" Or Year(cbFY.Text) = "2004" Then
            ' In these years the income below which no tax applies is fixed, with no age or gender
            ' test, which matches the form hiding gender and date of birth for years up to 2004.
            Dim basicage As Integer = 50000
            If Val(lblNTI.Text) <= basicage Then
                lblGTax.Text = 0
            End If
            ' Example: income 55000 gives (55000 - 50000) * 0.1 = 500.
            If Val(lblNTI.Text) <= 60000 And Val(lblNTI.Text) > basicage Then
                lblGTax.Text = (Val(lblNTI.Text) - basicage) * 0.1
            End If
            If Val(lblNTI.Text) <= 150000 And Val(lblNTI.Text) > 60000 And Val(lblNTI.Text) > basicage Then
                ' Income above 60000 is taxed at 0.2 and the full 50000 to 60000 slice adds 1000.
                ' Example: income 100000 gives 40000 * 0.2 + 1000 = 9000.
                lblGTax.Text = (Val(lblNTI.Text) - 60000) * 0.2 + (60000 - basicage) * 0.1
            End If
            If Val(lblNTI.Text) > 150000 Then
                ' 18000 is the whole 60000 to 150000 slice at 0.2. Example: income 200000 gives
                ' 50000 * 0.3 + 18000 + 1000 = 34000.
                lblGTax.Text = (Val(lblNTI.Text) - 150000) * 0.3 + 18000 + (60000 - basicage) * 0.1
            End If
            ' Each year from 2000 to 2004 meets at most one of the multiplier tests below, since
            ' each names its own years and 2000 is split at 150000. These results are not passed
            ' through Int, so they can carry decimals; 9000 for 2002 becomes 9450, and 34000 for
            ' 2000 becomes 39780.
            If Val(lblNTI.Text) > 850000 And Year(cbFY.Text) >= "2003" Then
                lblGTax.Text = Val(lblGTax.Text) * 1.1
            End If
            If Val(lblNTI.Text) > 60000 And Year(cbFY.Text) = "2002" Then
                lblGTax.Text = Val(lblGTax.Text) * 1.05
            End If
            If Val(lblNTI.Text) > 60000 And Year(cbFY.Text) = "2001" Then
                lblGTax.Text = Val(lblGTax.Text) * 1.02
            End If
            If Val(lblNTI.Text) > 60000 And Val(lblNTI.Text) <= 150000 And Year(cbFY.Text) = "2000" Then
                lblGTax.Text = Val(lblGTax.Text) * 1.12
            End If
            If Val(lblNTI.Text) > 150000 And Year(cbFY.Text) = "2000" Then
                lblGTax.Text = Val(lblGTax.Text) * 1.17
            End If

        End If

        'Calculation for FY 2005-06 to 2006-07
        If Year(cbFY.Text) = "2005" Or Year(cbFY.Text) = "2006" Then
            ' basicage starts at 0 and is set by age and by the exact texts "Male" and "Female";
            ' under 65 with any other gender text it stays 0, so the 0.1 band starts from zero
            ' income.
            Dim basicage As Integer
            If CalcAge() < 65 And cbGender.Text = "Male" Then
                basicage = 100000
            End If
            If CalcAge() < 65 And cbGender.Text = "Female" Then
                basicage = 135000
            End If
            ' Age 65 or more overrides the gender tests above, whatever cbGender holds.
            If CalcAge() >= 65 Then
                basicage = 185000
            End If
            If Val(lblNTI.Text) <= basicage Then
                lblGTax.Text = 0
            End If
            ' When basicage is 150000 or more, as with the 65-and-over value here, this band never
            ' matches and such income is handled by the else branches below.
            If Val(lblNTI.Text) <= 150000 And Val(lblNTI.Text) > basicage Then
                lblGTax.Text = (Val(lblNTI.Text) - basicage) * 0.1
            End If
            If Val(lblNTI.Text) <= 250000 And Val(lblNTI.Text) > 150000 And Val(lblNTI.Text) > basicage Then
                If basicage < 150000 Then
                    ' Example for basicage 100000 and income 200000: 50000 * 0.2 + 50000 * 0.1 =
                    ' 15000. With basicage 185000 the else branch gives (200000 - 185000) * 0.2 =
                    ' 3000.
                    lblGTax.Text = (Val(lblNTI.Text) - 150000) * 0.2 + (150000 - basicage) * 0.1
                Else
                    lblGTax.Text = (Val(lblNTI.Text) - basicage) * 0.2
                End If
            End If
            If Val(lblNTI.Text) > 250000 Then
                If basicage < 150000 Then
                    ' 20000 is the full 150000 to 250000 slice at 0.2. Example for basicage 100000
                    ' and income 300000: 50000 * 0.3 + 20000 + 5000 = 40000; with basicage 185000
                    ' the else branch gives 15000 + 65000 * 0.2 = 28000.
                    lblGTax.Text = (Val(lblNTI.Text) - 250000) * 0.3 + 20000 + (150000 - basicage) * 0.1
                Else
                    lblGTax.Text = (Val(lblNTI.Text) - 250000) * 0.3 + (250000 - basicage) * 0.2
                End If
            End If
            ' Applied to the banded figure before the year multiplier, so the two compound.
            If Val(lblNTI.Text) > 1000000 Then
                lblGTax.Text = Val(lblGTax.Text) * 1.1
            End If
            If Year(cbFY.Text) = "2005" Then
                ' Int drops the fraction after scaling; 40000 becomes 40800 for 2005 and 41200 for
                ' 2006.
                lblGTax.Text = Int(Val(lblGTax.Text) * 1.02)
            End If
            If Year(cbFY.Text) = "2006" Then
                lblGTax.Text = Int(Val(lblGTax.Text) * 1.03)
            End If

        End If

        'Calculation for FY 2007-08
        If Year(cbFY.Text) = "2007" Then
            ' Same shape as the 2005 block with basicage values of 110000, 145000 and 195000.
            Dim basicage As Integer
            If CalcAge() < 65 And cbGender.Text = "Male" Then
                basicage = 110000
            End If
            If CalcAge() < 65 And cbGender.Text = "Female" Then
                basicage = 145000
            End If
            If CalcAge() >= 65 Then
                basicage = 195000
            End If
            If Val(lblNTI.Text) <= basicage Then
                lblGTax.Text = 0
            End If
            If Val(lblNTI.Text) <= 150000 And Val(lblNTI.Text) > basicage Then
                lblGTax.Text = (Val(lblNTI.Text) - basicage) * 0.1
            End If
            If Val(lblNTI.Text) <= 250000 And Val(lblNTI.Text) > 150000 And Val(lblNTI.Text) > basicage Then
                If basicage < 150000 Then
                    lblGTax.Text = (Val(lblNTI.Text) - 150000) * 0.2 + (150000 - basicage) * 0.1
                Else
                    lblGTax.Text = (Val(lblNTI.Text) - basicage) * 0.2
                End If
            End If
            If Val(lblNTI.Text) > 250000 Then
                If basicage < 150000 Then
                    lblGTax.Text = (Val(lblNTI.Text) - 250000) * 0.3 + 20000 + (150000 - basicage) * 0.1
                Else
                    lblGTax.Text = (Val(lblNTI.Text) - 250000) * 0.3 + (250000 - basicage) * 0.2
                End If
            End If
            If Val(lblNTI.Text) > 1000000 Then
                lblGTax.Text = Val(lblGTax.Text) * 1.1
            End If
            ' Runs for every income in this year, including the 0 from the first test, so the
            ' result is always a whole number.
            lblGTax.Text = Int(Val(lblGTax.Text) * 1.03)
        End If

        'Calculation for FY 2008-09
        If Year(cbFY.Text) = "2008" Then
            ' Every basicage value here, 0 included, is below 300000, so the 0.1 band always
            ' starts at basicage and no else branches are needed.
            Dim basicage As Integer
            If CalcAge() < 65 And cbGender.Text = "Male" Then
                basicage = 150000
            End If
            If CalcAge() < 65 And cbGender.Text = "Female" Then
                basicage = 180000
            End If
            If CalcAge() >= 65 Then
                basicage = 225000
            End If
            If Val(lblNTI.Text) <= basicage Then
                lblGTax.Text = 0
            End If
            If Val(lblNTI.Text) <= 300000 And Val(lblNTI.Text) > basicage Then
                lblGTax.Text = (Val(lblNTI.Text) - basicage) * 0.1
            End If
            If Val(lblNTI.Text) <= 500000 And Val(lblNTI.Text) > 300000 And Val(lblNTI.Text) > basicage Then
                ' Example for basicage 150000 and income 400000: 100000 * 0.2 + 150000 * 0.1 =
                ' 35000, which the final scaling turns into 36050.
                lblGTax.Text = (Val(lblNTI.Text) - 300000) * 0.2 + (300000 - basicage) * 0.1
            End If
            If Val(lblNTI.Text) > 500000 Then
                ' 40000 is the full 300000 to 500000 slice at 0.2.
                lblGTax.Text = (Val(lblNTI.Text) - 500000) * 0.3 + 40000 + (300000 - basicage) * 0.1
            End If
            If Val(lblNTI.Text) > 1000000 Then
                lblGTax.Text = Val(lblGTax.Text) * 1.1
            End If
            lblGTax.Text = Int(Val(lblGTax.Text) * 1.03)
        End If

        'Calculation for FY 2009-10
        If Year(cbFY.Text) = "2009" Then
            ' Same bands as 2008 with basicage values of 160000, 190000 and 240000.
            Dim basicage As Integer
            If CalcAge() < 65 And cbGender.Text = "Male" Then
                basicage = 160000
            End If
            If CalcAge() < 65 And cbGender.Text = "Female" Then
                basicage = 190000
            End If
            If CalcAge() >= 65 Then
                basicage = 240000
            End If
            If Val(lblNTI.Text) <= basicage Then
                lblGTax.Text = 0
            End If
            If Val(lblNTI.Text) <= 300000 And Val(lblNTI.Text) > basicage Then
                lblGTax.Text = (Val(lblNTI.Text) - basicage) * 0.1
            End If
            If Val(lblNTI.Text) <= 500000 And Val(lblNTI.Text) > 300000 And Val(lblNTI.Text) > basicage Then
                lblGTax.Text = (Val(lblNTI.Text) - 300000) * 0.2 + (300000 - basicage) * 0.1
            End If
            If Val(lblNTI.Text) > 500000 Then
                lblGTax.Text = (Val(lblNTI.Text) - 500000) * 0.3 + 40000 + (300000 - basicage) * 0.1
            End If
            If Val(lblNTI.Text) > 1000000 Then
                lblGTax.Text = Val(lblGTax.Text) * 1.1
            End If
            lblGTax.Text = Int(Val(lblGTax.Text) * 1.03)
        End If

        'Calculation for FY 2010-11
        If Year(cbFY.Text) = "2010" Then
            ' Same basicage values as 2009, with the 0.1 band widened to 500000 and the 0.2 band
            ' to 800000.
            Dim basicage As Integer
            If CalcAge() < 65 And cbGender.Text = "Male" Then
                basicage = 160000
            End If
            If CalcAge() < 65 And cbGender.Text = "Female" Then
                basicage = 190000
            End If
            If CalcAge() >= 65 Then
                basicage = 240000
            End If
            If Val(lblNTI.Text) <= basicage Then
                lblGTax.Text = 0
            End If
            If Val(lblNTI.Text) <= 500000 And Val(lblNTI.Text) > basicage Then
                lblGTax.Text = (Val(lblNTI.Text) - basicage) * 0.1
            End If
            If Val(lblNTI.Text) <= 800000 And Val(lblNTI.Text) > 500000 And Val(lblNTI.Text) > basicage Then
                lblGTax.Text = (Val(lblNTI.Text) - 500000) * 0.2 + (500000 - basicage) * 0.1
            End If
            If Val(lblNTI.Text) > 800000 Then
                ' 60000 is the full 500000 to 800000 slice at 0.2. Example for basicage 160000 and
                ' income 900000: 30000 + 60000 + 34000 = 124000, then 127720 after the final
                ' scaling.
                lblGTax.Text = (Val(lblNTI.Text) - 800000) * 0.3 + 60000 + (500000 - basicage) * 0.1
            End If
            If Val(lblNTI.Text) > 1000000 Then
                lblGTax.Text = Val(lblGTax.Text) * 1.1
            End If
            lblGTax.Text = Int(Val(lblGTax.Text) * 1.03)
        End If

        'Calculation for FY 2011-12
        If Year(cbFY.Text) = "2011" Then
            ' No multiplier or Int is applied in this block, so lblGTax shows the banded figure as
            ' computed.
            Dim basicage As Integer
            If CalcAge() < 65 And cbGender.Text = "Male" Then
                basicage = 160000
            End If
            If CalcAge() < 65 And cbGender.Text = "Female" Then
                basicage = 190000
            End If
            If CalcAge() >= 65 Then
                basicage = 240000
            End If
            If Val(lblNTI.Text) <= basicage Then
                lblGTax.Text = 0
            End If
            If Val(lblNTI.Text) <= 1000000 And Val(lblNTI.Text) > basicage Then
                lblGTax.Text = (Val(lblNTI.Text) - basicage) * 0.1
            End If
            If Val(lblNTI.Text) <= 2500000 And Val(lblNTI.Text) > 1000000 And Val(lblNTI.Text) > basicage Then
                ' Example for basicage 160000 and income 1200000: 200000 * 0.2 + 840000 * 0.1 =
                ' 124000.
                lblGTax.Text = (Val(lblNTI.Text) - 1000000) * 0.2 + (1000000 - basicage) * 0.1
            End If
            If Val(lblNTI.Text) > 2500000 Then
                ' 300000 is the whole 1000000 to 2500000 slice at 0.2.
                lblGTax.Text = (Val(lblNTI.Text) - 2500000) * 0.3 + 300000 + (1000000 - basicage) * 0.1
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns the smaller of the year's LTA and the travel cost in txtTrvC; in Monthly mode the
    ''' LTA is the annualised lblLTA, in Annual mode txtLTA itself. The result stays at the Integer
    ''' default of 0 for 2011, when either amount is not positive, when cbLTABlock's leading number
    ''' is 2, or when cbMA holds neither mode. Example: a monthly LTA of 2000 gives 24000, so a
    ''' travel cost of 30000 yields 24000.
    ''' </summary>
    Function calc105() As Integer
        If Year(cbFY.Text) <> "2011" Then
            If Val(txtTrvC.Text) > 0 And Val(txtLTA.Text) > 0 Then
                If cbMA.Text = "Monthly" Then
                    If Val(lblLTA.Text) >= Val(txtTrvC.Text) And Val(cbLTABlock.Text) <> 2 Then
                        ' Val returns a Double; assigning it to the Integer result rounds to the
                        ' nearest whole number.
                        calc105 = Val(txtTrvC.Text)
                    End If
                    If Val(lblLTA.Text) < Val(txtTrvC.Text) And Val(cbLTABlock.Text) <> 2 Then
                        calc105 = Val(lblLTA.Text)
                    End If
                End If
                If cbMA.Text = "Annual" Then
                    If Val(txtLTA.Text) >= Val(txtTrvC.Text) And Val(cbLTABlock.Text) <> 2 Then
                        calc105 = Val(txtTrvC.Text)
                    End If
                    If Val(txtLTA.Text) < Val(txtTrvC.Text) And Val(cbLTABlock.Text) <> 2 Then
                        calc105 = Val(txtLTA.Text)
                    End If
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Leave encashment exemption is the smallest of bs, the amount in txtLeave and 300000.
    ''' txtLeave is not annualised. bs is an Integer, so an amount that is too large throws
    ''' OverflowException on assignment.
    ''' </summary>
    Function calc1010aa() As Integer
        ' Ten times the monthly basic in both modes: a monthly 20000 gives 200000 directly, and an
        ' annual 240000 gives 2400000 / 12 = 200000.
        Dim bs As Integer = Val(txtBS.Text) * 10
        If cbMA.Text = "Annual" Then
            bs = bs / 12
        End If

        ' The three tests together cover every pair of values. Example: bs 200000 with 250000 in
        ' txtLeave gives 200000; with 120000 in txtLeave the second test gives 120000.
        If bs < 300000 And bs <= Val(txtLeave.Text) Then
            calc1010aa = bs
        End If
        If Val(txtLeave.Text) < 300000 And Val(txtLeave.Text) < bs Then
            calc1010aa = Val(txtLeave.Text)
        End If
        If bs >= 300000 And Val(txtLeave.Text) >= 300000 Then
            calc1010aa = 300000
        End If
    End Function

    ''' <summary>
    ''' Writes the gross salary for the year into lblGTS and returns nothing. Monthly mode adds the
    ''' annualised caption labels, which hold a number only once the matching box has been filled,
    ''' since Val of a caption such as "HRA" is 0. txtLeave is added as entered in both modes.
    ''' btnTaxCalc_Click calls this after the exemptions are worked out and then subtracts them from
    ''' lblGTS.
    ''' </summary>
    Function CalcGTS()
        If cbMA.Text = "Monthly" Then
            lblGTS.Text = Val(lblBS.Text) + Val(lblDA.Text) + Val(lblHRA.Text) + Val(lblSM.Text) + Val(lblPA.Text) + Val(lblLTA.Text) + Val(lblEdu.Text) + Val(lblConv.Text) + Val(txtLeave.Text)
        End If
        If cbMA.Text = "Annual" Then
            lblGTS.Text = Val(txtBS.Text) + Val(txtDA.Text) + Val(txtHRA.Text) + Val(txtSM.Text) + Val(txtPA.Text) + Val(txtLTA.Text) + Val(txtEdu.Text) + Val(txtConv.Text) + Val(txtLeave.Text)
        End If
    End Function

    ''' <summary>
    ''' Medical exemption is the smallest of the sundry medical allowance, the actual medical cost
    ''' and 15000. txtMedC is taken as the year's total in both modes. The result is 0 for 2011 or
    ''' when either amount is 0.
    ''' </summary>
    Function Calc1017() As Integer
        If Year(cbFY.Text) <> "2011" Then
            If Val(txtSM.Text) > 0 And Val(txtMedC.Text) > 0 Then
                If cbMA.Text = "Monthly" Then
                    ' The five tests split on whether each amount is above, at or below 15000 and
                    ' then on which is smaller, so every positive pair reaches one of them; where
                    ' two match, as at 15000 and 15000, both assign the same value. Example: a
                    ' monthly allowance of 1000 gives lblSM 12000, and with 20000 in txtMedC the
                    ' second test returns 12000.
                    If Val(lblSM.Text) >= 15000 And Val(txtMedC.Text) >= 15000 Then
                        Calc1017 = 15000
                    End If
                    If Val(lblSM.Text) < 15000 And Val(txtMedC.Text) > 15000 Then
                        Calc1017 = Val(lblSM.Text)
                    End If
                    If Val(lblSM.Text) > 15000 And Val(txtMedC.Text) < 15000 Then
                        Calc1017 = Val(txtMedC.Text)
                    End If
                    If Val(lblSM.Text) <= 15000 And Val(txtMedC.Text) <= 15000 And Val(lblSM.Text) <= Val(txtMedC.Text) Then
                        Calc1017 = Val(lblSM.Text)
                    End If
                    If Val(lblSM.Text) <= 15000 And Val(txtMedC.Text) <= 15000 And Val(txtMedC.Text) < Val(lblSM.Text) Then
                        Calc1017 = Val(txtMedC.Text)
                    End If
                End If
                If cbMA.Text = "Annual" Then
                    If Val(txtSM.Text) >= 15000 And Val(txtMedC.Text) >= 15000 Then
                        Calc1017 = 15000
                    End If
                    If Val(txtSM.Text) < 15000 And Val(txtMedC.Text) > 15000 Then
                        Calc1017 = Val(txtSM.Text)
                    End If
                    If Val(txtSM.Text) > 15000 And Val(txtMedC.Text) < 15000 Then
                        Calc1017 = Val(txtMedC.Text)
                    End If
                    If Val(txtSM.Text) <= 15000 And Val(txtMedC.Text) <= 15000 And Val(txtSM.Text) <= Val(txtMedC.Text) Then
                        Calc1017 = Val(txtSM.Text)
                    End If
                    If Val(txtSM.Text) <= 15000 And Val(txtMedC.Text) <= 15000 And Val(txtMedC.Text) < Val(txtSM.Text) Then
                        Calc1017 = Val(txtMedC.Text)
                    End If
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Caps conveyance at 9600 a year. In Monthly mode a monthly amount under 800 returns the
    ''' annualised lblConv, since 800 * 12 = 9600; 500 gives 6000 and 1000 gives 9600. Like
    ''' calc1010aa it has no 2011 test.
    ''' </summary>
    Function Calc1014() As Integer
        If cbMA.Text = "Monthly" Then
            If Val(txtConv.Text) < 800 Then
                Calc1014 = Val(lblConv.Text)
            Else
                Calc1014 = 9600
            End If
        End If
        If cbMA.Text = "Annual" Then
            If Val(txtConv.Text) < 9600 Then
                Calc1014 = Val(txtConv.Text)
            Else
                Calc1014 = 9600
            End If
        End If
    End Function

    ''' <summary>
    ''' Caps education allowance at 1200 a year per child in cbCcnt, tested in Monthly mode as 100 a
    ''' month per child. Example: two children and a monthly 150 give lblEdu 1800; a monthly 300
    ''' gives 2400. An empty cbCcnt makes Val 0, so the cap and the result are 0.
    ''' </summary>
    Function Calc1014ii() As Integer
        If Year(cbFY.Text) <> "2011" Then
            If cbMA.Text = "Monthly" Then
                If Val(txtEdu.Text) < 100 * Val(cbCcnt.Text) Then
                    Calc1014ii = Val(lblEdu.Text)
                Else
                    Calc1014ii = 1200 * Val(cbCcnt.Text)
                End If
            End If
            If cbMA.Text = "Annual" Then
                If Val(txtEdu.Text) < 1200 * Val(cbCcnt.Text) Then
                    Calc1014ii = Val(txtEdu.Text)
                Else
                    Calc1014ii = 1200 * Val(cbCcnt.Text)
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' HRA exemption is the smallest of three amounts. A is the HRA received for the year. B is the
    ''' rent paid less 10% of basic for the rented months. C is 50% of that basic for the four
    ''' listed cities, or 40% for Others. Val reads the leading number of a cbRentD item such as "3
    ''' months". Owned premises and 2011 return 0. So does a smallest value at or below 0.
    ''' </summary>
    Function Calc1013A() As Integer
        If Year(cbFY.Text) <> "2011" Then
            If cbPrem.Text = "No" Then
                ' The two messages fire only when both HRA and rent are positive; the function
                ' then returns 0 and btnTaxCalc_Click goes on with that value.
                If Len(cbCity.Text) = 0 And Val(txtHRA.Text) > 0 And Val(txtRent.Text) > 0 Then
                    MsgBox("Kindly select City in which you reside and Recalculate Tax")
                    Calc1013A = 0
                ElseIf Len(cbRentD.Text) = 0 And Val(txtHRA.Text) > 0 And Val(txtRent.Text) > 0 Then
                    MsgBox("Kindly select number of months you rented a premise")
                    Calc1013A = 0
                Else
                    Dim A As Integer
                    If cbMA.Text = "Monthly" Then
                        A = Val(lblHRA.Text)
                    End If
                    If cbMA.Text = "Annual" Then
                        A = Val(txtHRA.Text)
                    End If

                    Dim B As Integer
                    If cbMA.Text = "Monthly" Then
                        ' In Monthly mode txtBS is already monthly, so it is multiplied by the
                        ' rented months directly; Annual mode divides by 12 first.
                        B = Val(txtRent.Text) - (Val(txtBS.Text) * Val(cbRentD.Text) * 0.1)
                    End If
                    If cbMA.Text = "Annual" Then
                        B = Val(txtRent.Text) - (Val(txtBS.Text) / 12 * Val(cbRentD.Text) * 0.1)
                    End If

                    Dim C As Integer
                    ' Any cbCity text other than "Others" takes the 0.5 rate, since the other
                    ' branch is a plain Else.
                    If cbCity.Text = "Others" Then
                        If cbMA.Text = "Monthly" Then
                            C = Val(txtBS.Text) * Val(cbRentD.Text) * 0.4
                        Else
                            C = Val(txtBS.Text) / 12 * Val(cbRentD.Text) * 0.4
                        End If
                    Else
                        If cbMA.Text = "Monthly" Then
                            C = Val(txtBS.Text) * Val(cbRentD.Text) * 0.5
                        Else
                            C = Val(txtBS.Text) / 12 * Val(cbRentD.Text) * 0.5
                        End If
                    End If

                    ' Ties go to A, then B. Example in Monthly mode with basic 20000, HRA 8000 and
                    ' rent 120000 for 12 months outside "Others": A = 96000, B = 120000 - 24000 =
                    ' 96000, C = 120000, so A returns 96000.
                    If A <= B And A <= C And A > 0 Then
                        Calc1013A = A
                    ElseIf B < A And B <= C And B > 0 Then
                        Calc1013A = B
                    ElseIf C < A And C < B And C > 0 Then
                        Calc1013A = C
                    Else
                    End If
                End If
            Else
            End If
        Else
        End If
    End Function

    ''' <summary>
    ''' Sets the form up for the picked year date: the date captions, the age, the Label31 range and
    ''' which inputs are shown. The visibility set here follows the same year tests that the Calc
    ''' functions and CalcGrossTax apply.
    ''' </summary>
    Private Sub cbFY_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbFY.SelectedIndexChanged
        If Len(cbFY.Text) <> 0 Then
            ' & binds more loosely than +, so the year is incremented before joining; a year of
            ' 2008 gives "01-Apr-2009", with lblAY2 "31-Mar-2010" and lblFY2 "31-Mar-2009".
            lblAY.Text = "01-Apr-" & Year(cbFY.Text) + 1
            lblAY2.Text = "31-Mar-" & Year(cbFY.Text) + 2
            lblFY2.Text = "31-Mar-" & Year(cbFY.Text) + 1
            lblAge.Text = "Age as on " & cbFY.Text & " : " & CalcAge()

            ' Each test covers one range of years; a year of 2012 or later leaves Label31 as it
            ' was.
            If Year(cbFY.Text) < 2002 Then
                Label31.Text = "1998-2001"
            End If
            If Year(cbFY.Text) < 2006 And Year(cbFY.Text) > 2001 Then
                Label31.Text = "2002-2005"
            End If
            If Year(cbFY.Text) < 2010 And Year(cbFY.Text) > 2005 Then
                Label31.Text = "2006-2009"
            End If
            If Year(cbFY.Text) < 2012 And Year(cbFY.Text) > 2009 Then
                Label31.Text = "2010-2011(upto MARCH)"
            End If
            gbPerDet.Visible = True
            gbSalary.Visible = True
            ' Keeps the date of birth from being set after the selected year date; the text is
            ' converted to Date implicitly.
            dtDOB.MaxDate = cbFY.Text
            ' Years before 2011 show the exemption controls; 2011 hides them along with the rent,
            ' medical, travel, LTA-block and children inputs, matching the 2011 tests in the Calc
            ' functions. Those inputs are made visible again only by the txtHRA, txtSM, txtLTA,
            ' txtEdu and cbPrem handlers.
            If Year(cbFY.Text) < 2011 Then
                lblActdet.Text = "* As per Finance Act, " & Year(cbFY.Text)
                Label7.Visible = True
                cbCity.Visible = True
                Label16.Visible = True
                cbPrem.Visible = True
                Label32.Visible = True
                lblLTC.Visible = True
                Label24.Visible = True
                lblHRAExempt.Visible = True
                Label26.Visible = True
                lblSMExempt.Visible = True
                Label27.Visible = True
                lblEduExempt.Visible = True
            Else
                Label7.Visible = False
                cbCity.Visible = False
                Label16.Visible = False
                cbPrem.Visible = False
                Label24.Visible = False
                lblHRAExempt.Visible = False
                Label27.Visible = False
                lblEduExempt.Visible = False
                Label26.Visible = False
                lblSMExempt.Visible = False
                Label32.Visible = False
                lblLTC.Visible = False
                lblRent.Visible = False
                txtRent.Visible = False
                lblRent2.Visible = False
                cbRentD.Visible = False
                lblMedC.Visible = False
                txtMedC.Visible = False
                lblTrvC.Visible = False
                txtTrvC.Visible = False
                cbLTABlock.Visible = False
                Label29.Visible = False
                Label31.Visible = False
                lblCcnt.Visible = False
                cbCcnt.Visible = False
                lblActdet.Text = "* As per Proposed Direct Tax Code(Revised upto June 2010)"
            End If
            ' Gender and date of birth are hidden for years up to 2004, matching the 2000 to 2004
            ' block of CalcGrossTax, which reads neither, and btnTaxCalc_Click, which asks for
            ' gender only after 2004.
            If Year(cbFY.Text) <= 2004 Then
                Label5.Visible = False
                cbGender.Visible = False
                lblAge.Visible = False
                Label4.Visible = False
                dtDOB.Visible = False
            Else
                Label5.Visible = True
                cbGender.Visible = True
                lblAge.Visible = True
                Label4.Visible = True
                dtDOB.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Index 0 is Monthly mode: the caption label then holds twelve times the entry, e.g. 20000
    ''' gives 240000, for the Monthly-mode calculations to read. In Annual mode the label is not
    ''' updated.
    ''' </summary>
    Private Sub txtBS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBS.TextChanged
        If cbMA.SelectedIndex = 0 Then
            lblBS.Text = Val(txtBS.Text) * 12
        End If
    End Sub

    ''' <summary>
    ''' Starts in Monthly mode with premises not owned, so the HRA path in Calc1013A is open before
    ''' the user picks anything.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbMA.Text = "Monthly"
        cbPrem.Text = "No"
        MsgBox("Welcome to Zennoren's maiden product using VB 8" & Chr(13) & "Features not present in this version: " & Chr(13) & "Limit check for deduction u/s 80" & Chr(13) & "Perquisite valuation" & Chr(13) & "Provide your feeback at feedback@taxtool.example", MsgBoxStyle.OkOnly, "TaxCalc dedicated to my mom")
    End Sub

    Private Sub txtDA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDA.TextChanged
        If cbMA.SelectedIndex = 0 Then
            lblDA.Text = Val(txtDA.Text) * 12
        End If
    End Sub

    Private Sub txtHRA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHRA.TextChanged
        If cbMA.SelectedIndex = 0 Then
            lblHRA.Text = Val(txtHRA.Text) * 12
        End If
        ' Rent inputs appear only when HRA is positive, the premises are not owned and the year is
        ' not 2011, the same conditions under which Calc1013A uses them.
        If Val(txtHRA.Text) > 0 And cbPrem.Text = "No" And Year(cbFY.Text) <> "2011" Then
            lblRent.Visible = True
            txtRent.Visible = True
            lblRent2.Visible = True
            cbRentD.Visible = True
        Else
            lblRent.Visible = False
            txtRent.Visible = False
            lblRent2.Visible = False
            cbRentD.Visible = False
        End If

    End Sub

    Private Sub txtSM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSM.TextChanged
        If cbMA.SelectedIndex = 0 Then
            lblSM.Text = Val(txtSM.Text) * 12
        End If
        ' txtMedC is read only by Calc1017, which returns 0 without a positive allowance or in
        ' 2011.
        If Val(txtSM.Text) > 0 And Year(cbFY.Text) <> "2011" Then
            lblMedC.Visible = True
            txtMedC.Visible = True
        Else
            lblMedC.Visible = False
            txtMedC.Visible = False
        End If
    End Sub

    Private Sub txtPA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPA.TextChanged
        If cbMA.SelectedIndex = 0 Then
            lblPA.Text = Val(txtPA.Text) * 12
        End If
    End Sub

    Private Sub txtLTA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLTA.TextChanged
        If cbMA.SelectedIndex = 0 Then
            lblLTA.Text = Val(txtLTA.Text) * 12
        End If
        ' The travel cost and block inputs feed calc105 and appear under the same year and amount
        ' tests it applies; Label31 shows the range set by the cbFY handler.
        If Val(txtLTA.Text) > 0 And Year(cbFY.Text) <> "2011" Then
            lblTrvC.Visible = True
            txtTrvC.Visible = True
            Label29.Visible = True
            Label31.Visible = True
            cbLTABlock.Visible = True
        Else
            lblTrvC.Visible = False
            txtTrvC.Visible = False
            Label29.Visible = False
            Label31.Visible = False
            cbLTABlock.Visible = False

        End If
    End Sub

    Private Sub txtEdu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEdu.TextChanged
        If cbMA.SelectedIndex = 0 Then
            lblEdu.Text = Val(txtEdu.Text) * 12
        End If
        ' The child count is read by Calc1014ii as the multiplier for its cap.
        If Val(txtEdu.Text) > 0 And Year(cbFY.Text) <> "2011" Then
            lblCcnt.Visible = True
            cbCcnt.Visible = True
        Else
            lblCcnt.Visible = False
            cbCcnt.Visible = False
        End If
    End Sub

    Private Sub cbMA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMA.SelectedIndexChanged
        If cbMA.SelectedIndex = 0 Then
            ' These captions double as the annualised amounts that CalcGTS, Calc1013A, Calc1017,
            ' Calc1014, Calc1014ii and calc105 read in Monthly mode. Val of a caption is 0, so
            ' after a switch back to Monthly each box that holds an amount is annualised again,
            ' as its TextChanged handler does, and an empty box keeps its caption.
            lblBS.Text = "Basic Salary"
            lblDA.Text = "Dearness Allowance"
            lblHRA.Text = "HRA"
            lblLTA.Text = "LTA"
            lblPA.Text = "Personal Allowance"
            lblSM.Text = "Sundry Medical"
            lblEdu.Text = "Education allowance"
            lblConv.Text = "Conveyance"
            If Len(txtBS.Text) > 0 Then
                lblBS.Text = Val(txtBS.Text) * 12
            End If
            If Len(txtDA.Text) > 0 Then
                lblDA.Text = Val(txtDA.Text) * 12
            End If
            If Len(txtHRA.Text) > 0 Then
                lblHRA.Text = Val(txtHRA.Text) * 12
            End If
            If Len(txtLTA.Text) > 0 Then
                lblLTA.Text = Val(txtLTA.Text) * 12
            End If
            If Len(txtPA.Text) > 0 Then
                lblPA.Text = Val(txtPA.Text) * 12
            End If
            If Len(txtSM.Text) > 0 Then
                lblSM.Text = Val(txtSM.Text) * 12
            End If
            If Len(txtEdu.Text) > 0 Then
                lblEdu.Text = Val(txtEdu.Text) * 12
            End If
            If Len(txtConv.Text) > 0 Then
                lblConv.Text = Val(txtConv.Text) * 12
            End If

            lblBS.Visible = True
            lblDA.Visible = True
            lblHRA.Visible = True
            lblLTA.Visible = True
            lblPA.Visible = True
            lblSM.Visible = True
            lblEdu.Visible = True
            lblConv.Visible = True
        Else
            ' In Annual mode the captions are hidden but keep their last text; the Annual-mode
            ' calculations read the text boxes instead.
            lblBS.Visible = False
            lblDA.Visible = False
            lblHRA.Visible = False
            lblLTA.Visible = False
            lblPA.Visible = False
            lblSM.Visible = False
            lblEdu.Visible = False
            lblConv.Visible = False

        End If
    End Sub

    Private Sub cbPrem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPrem.SelectedIndexChanged
        ' Unlike txtHRA_TextChanged, this shows the rent inputs for any value other than "Yes"
        ' without checking HRA or the year.
        If cbPrem.Text = "Yes" Then
            lblRent.Visible = False
            txtRent.Visible = False
            lblRent2.Visible = False
            cbRentD.Visible = False

        Else
            lblRent.Visible = True
            txtRent.Visible = True
            lblRent2.Visible = True
            cbRentD.Visible = True

        End If
    End Sub

    Private Sub btnTaxCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTaxCalc.Click
        lblHRAExempt.Text = 0
        lblConvExempt.Text = 0
        lblEduExempt.Text = 0
        lblSMExempt.Text = 0
        lblLeaveExempt.Text = 0
        lblLTC.Text = 0

        ' Each exemption must be in its label before the subtraction below, which reads them back
        ' with Val.
        lblLTC.Text = calc105()
        lblHRAExempt.Text = Calc1013A()
        lblConvExempt.Text = Calc1014()
        lblEduExempt.Text = Calc1014ii()
        lblSMExempt.Text = Calc1017()
        lblLeaveExempt.Text = calc1010aa()


        CalcGTS()

        ' Example: gross salary 300000 less exemptions of 50000 and 2400 in txtPT gives 247600;
        ' 100000 in txt80 then leaves a net income of 147600 for CalcGrossTax.
        lblGTI.Text = Val(lblGTS.Text) - Val(lblLeaveExempt.Text) - Val(lblConvExempt.Text) - Val(lblHRAExempt.Text) - Val(lblSMExempt.Text) - Val(lblEduExempt.Text) - Val(lblLTC.Text) - Val(txtPT.Text)
        lblNTI.Text = Val(lblGTI.Text) - Val(txt80.Text)
        ' When the message shows, lblGTI and lblNTI are already updated but lblGTax keeps its
        ' previous text.
        If Len(cbGender.Text) = 0 And Year(cbFY.Text) > 2004 Then
            MsgBox("Kindly select Gender")
        Else
            CalcGrossTax()
        End If

    End Sub

    Private Sub gbPerDet_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gbPerDet.Enter

    End Sub

    ''' <summary>
    ''' Monthly conveyance is annualised here for CalcGTS and Calc1014.
    ''' </summary>
    Private Sub txtConv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtConv.TextChanged
        If cbMA.SelectedIndex = 0 Then
            lblConv.Text = Val(txtConv.Text) * 12
        End If
    End Sub

    Private Sub dtDOB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtDOB.ValueChanged
        ' Refreshes the age shown for the selected year; CalcGrossTax calls CalcAge again itself
        ' and does not read this label.
        lblAge.Text = "Age as on " & cbFY.Text & ": " & CalcAge()
    End Sub
End Class
