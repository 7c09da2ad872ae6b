<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Every test here drives real WinForms and scans Application.OpenForms, which is shared by the
''' whole process; the assembly attribute above runs the tests one at a time so no test sees another
''' test's forms. xUnit builds a fresh instance for each test, so Boxes starts empty every time and
''' Dispose runs after each test.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Holds each form the timer has closed, so Boxes.Count gives the number of message boxes a
    ''' test triggered, the welcome box included.
    ''' </summary>
    Private Boxes As New List(Of Form)
    ''' <summary>
    ''' This is a WinForms timer, so it ticks only while a message loop is running, as it is inside
    ''' a modal message box.
    ''' </summary>
    Private WithEvents Closer As New Timer
    Private Shown As Form1

    ' Shows a new Form1 as the start-up does, so that Load runs. The timer, started first,
    ' closes the welcome box and every later message box, and Boxes keeps each one it closed.
    Private Function Open() As Form1
        ' The form is stored in Shown before the timer starts, so that the first tick does not
        ' treat the main form as a box to close.
        Shown = New Form1
        Closer.Interval = 50
        ' The timer must be started before Show: Show runs Load, which blocks in the modal welcome
        ' box, and only that box's message loop lets the timer tick and close it.
        Closer.Start()
        Shown.Show()
        Return Shown
    End Function

    ''' <summary>
    ''' Each tick closes at most one form that is neither the main form nor already counted; a later
    ''' box is picked up on a later tick.
    ''' </summary>
    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        For Each o As Form In Application.OpenForms
            ' Boxes.Contains stops a box that is closing but still listed from being counted
            ' twice.
            If o IsNot Shown And Not Boxes.Contains(o) Then
                Boxes.Add(o)
                o.Close()
                ' Closing a form changes Application.OpenForms, so the loop stops at once instead
                ' of enumerating a collection that has just changed.
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        Shown.Dispose()
    End Sub

    <Fact>
    Sub StartShowsWelcomeAndDefaults()
        ' Open returns only once the welcome box has been closed, so a count of one means exactly
        ' that box was shown.
        Dim f As Form1 = Open()
        Assert.Equal(1, Boxes.Count)
        Assert.Equal("Monthly", f.cbMA.Text)
        Assert.Equal("No", f.cbPrem.Text)
        Assert.False(f.gbSalary.Visible)
    End Sub

    <Fact>
    Sub PickYearSetsPeriodsAndInputs()
        Dim f As Form1 = Open()
        ' Setting SelectedItem raises the selection events at once, so the labels are already
        ' updated when the asserts run, without any click.
        f.cbFY.SelectedItem = "01-Apr-2008"
        Assert.Equal("01-Apr-2009", f.lblAY.Text)
        Assert.Equal("31-Mar-2010", f.lblAY2.Text)
        Assert.Equal("31-Mar-2009", f.lblFY2.Text)
        Assert.Equal("* As per Finance Act, 2008", f.lblActdet.Text)
        Assert.Equal("2006-2009", f.Label31.Text)
        Assert.True(f.gbPerDet.Visible And f.gbSalary.Visible)
        ' The birth date cannot be later than the first day of the chosen year.
        Assert.Equal(New Date(2008, 4, 1), f.dtDOB.MaxDate)
        f.cbFY.SelectedItem = "01-Apr-2011"
        Assert.False(f.cbCity.Visible Or f.cbPrem.Visible Or f.lblHRAExempt.Visible)
        Assert.Equal("* As per Proposed Direct Tax Code(Revised upto June 2010)", f.lblActdet.Text)
        f.cbFY.SelectedItem = "01-Apr-2003"
        Assert.False(f.cbGender.Visible Or f.dtDOB.Visible)
    End Sub

    <Fact>
    Sub BirthDateShowsAge()
        Dim f As Form1 = Open()
        f.cbFY.SelectedItem = "01-Apr-2010"
        ' A birth on 31-Dec-1945 gives an age of 65 on 01-Apr-2010, and one on 15-Jun-1980 gives
        ' 30.
        f.dtDOB.Value = New Date(1945, 12, 31)
        Assert.Equal("Age as on 01-Apr-2010: 65", f.lblAge.Text)
        f.dtDOB.Value = New Date(1980, 6, 15)
        Assert.Equal("Age as on 01-Apr-2010: 30", f.lblAge.Text)
    End Sub

    <Fact>
    Sub MonthlyPayShowsYearAmounts()
        Dim f As Form1 = Open()
        f.cbFY.SelectedItem = "01-Apr-2008"
        f.txtBS.Text = "20000"
        f.txtDA.Text = "5000"
        ' With Monthly selected, each amount is shown for the year: 20000 × 12 = 240000 and 5000 ×
        ' 12 = 60000.
        Assert.Equal("240000", f.lblBS.Text)
        Assert.Equal("60000", f.lblDA.Text)
        f.cbMA.SelectedItem = "Annual"
        Assert.False(f.lblBS.Visible Or f.lblDA.Visible)
        ' Switching back to Monthly shows the yearly labels again, and the values are the same as
        ' before the switch.
        f.cbMA.SelectedItem = "Monthly"
        Assert.Equal("240000", f.lblBS.Text)
        Assert.Equal("60000", f.lblDA.Text)
        Assert.Equal("HRA", f.lblHRA.Text)
    End Sub

    <Fact>
    Sub AllowancesAskForFollowUpInputs()
        Dim f As Form1 = Open()
        f.cbFY.SelectedItem = "01-Apr-2008"
        f.txtHRA.Text = "8000"
        Assert.True(f.txtRent.Visible And f.cbRentD.Visible)
        f.cbPrem.SelectedItem = "Yes"
        ' Choosing "Yes" for the premises hides the rent inputs, even though an HRA amount is
        ' still entered.
        Assert.False(f.txtRent.Visible Or f.cbRentD.Visible)
        f.txtSM.Text = "1250"
        Assert.True(f.txtMedC.Visible)
        f.txtLTA.Text = "2000"
        Assert.True(f.txtTrvC.Visible And f.cbLTABlock.Visible)
        f.txtEdu.Text = "200"
        Assert.True(f.cbCcnt.Visible)
        ' An empty education allowance hides the follow-up input again.
        f.txtEdu.Text = ""
        Assert.False(f.cbCcnt.Visible)
    End Sub

    <Fact>
    Sub CalculateShowsExemptionsIncomeAndTax()
        Dim f As Form1 = Open()
        f.cbFY.SelectedItem = "01-Apr-2007"
        f.cbGender.SelectedItem = "Male"
        f.dtDOB.Value = New Date(1980, 6, 15)
        f.cbCity.SelectedItem = "Mumbai"
        f.txtBS.Text = "20000"
        f.txtDA.Text = "5000"
        f.txtHRA.Text = "8000"
        f.txtRent.Text = "100000"
        f.cbRentD.SelectedItem = "12 months"
        f.txtSM.Text = "1250"
        f.txtMedC.Text = "20000"
        f.txtLTA.Text = "2000"
        f.txtTrvC.Text = "30000"
        f.cbLTABlock.SelectedItem = "0"
        f.txtEdu.Text = "200"
        f.cbCcnt.SelectedItem = "2"
        f.txtConv.Text = "700"
        f.txt80.Text = "50000"
        f.txtPT.Text = "2500"
        ' PerformClick runs the click handler directly; no box is expected because every input the
        ' checks ask for is filled in.
        f.btnTaxCalc.PerformClick()
        Assert.Equal("445800", f.lblGTS.Text)
        Assert.Equal("24000", f.lblLTC.Text)
        Assert.Equal("0", f.lblLeaveExempt.Text)
        Assert.Equal("76000", f.lblHRAExempt.Text)
        Assert.Equal("8400", f.lblConvExempt.Text)
        Assert.Equal("2400", f.lblEduExempt.Text)
        Assert.Equal("15000", f.lblSMExempt.Text)
        Assert.Equal("317500", f.lblGTI.Text)
        Assert.Equal("267500", f.lblNTI.Text)
        Assert.Equal("30127", f.lblGTax.Text)
        ' With the block value set to "2", the same inputs give a travel exemption of 0.
        f.cbLTABlock.SelectedItem = "2"
        f.btnTaxCalc.PerformClick()
        Assert.Equal("0", f.lblLTC.Text)
    End Sub

    <Theory>
    <InlineData("2000", Nothing, 1980, 200000, "39780")>
    <InlineData("2002", Nothing, 1980, 100000, "9450")>
    <InlineData("2004", Nothing, 1980, 900000, "268400")>
    <InlineData("2005", "Female", 1970, 200000, "11730")>
    <InlineData("2005", "Male", 1930, 200000, "3060")>
    <InlineData("2006", "Male", 1980, 300000, "41200")>
    <InlineData("2008", "Male", 1980, 600000, "87550")>
    <InlineData("2009", "Male", 1980, 1100000, "265122")>
    <InlineData("2010", "Female", 1980, 190000, "0")>
    <InlineData("2011", "Male", 1980, 1200000, "124000")>
    Sub TaxByYear(ByVal fy As String, ByVal gender As String, ByVal born As Integer, ByVal basic As Integer, ByVal tax As String)
        ' In each case the basic pay is yearly and professional tax is 0, so net taxable income
        ' must equal the basic pay, and only the tax differs by year, gender and birth year.
        Dim f As Form1 = Open()
        f.cbFY.SelectedItem = "01-Apr-" & fy
        ' A Nothing gender leaves the combo box with no selection, and those years still compute a
        ' tax.
        f.cbGender.SelectedItem = gender
        f.dtDOB.Value = New Date(born, 6, 15)
        f.cbMA.SelectedItem = "Annual"
        f.txtPT.Text = "0"
        f.txtBS.Text = basic
        f.btnTaxCalc.PerformClick()
        Assert.Equal(basic.ToString, f.lblNTI.Text)
        Assert.Equal(tax, f.lblGTax.Text)
    End Sub

    <Fact>
    Sub MissingGenderAsksAndKeepsOldTax()
        Dim f As Form1 = Open()
        f.cbFY.SelectedItem = "01-Apr-2008"
        f.cbGender.SelectedItem = "Male"
        f.txtPT.Text = "0"
        f.txtBS.Text = "50000"
        f.btnTaxCalc.PerformClick()
        Assert.Equal("87550", f.lblGTax.Text)
        ' Clearing the gender makes the next calculation show one prompt, counted along with the
        ' welcome box, and leave the earlier tax unchanged.
        f.cbGender.SelectedIndex = -1
        f.txtBS.Text = "60000"
        f.btnTaxCalc.PerformClick()
        Assert.Equal(2, Boxes.Count)
        Assert.Equal("87550", f.lblGTax.Text)
    End Sub

    <Fact>
    Sub RentWithoutCityOrMonthsAsksAndGivesNoHRAExemption()
        Dim f As Form1 = Open()
        f.cbFY.SelectedItem = "01-Apr-2008"
        f.cbGender.SelectedItem = "Male"
        f.txtBS.Text = "20000"
        f.txtHRA.Text = "8000"
        f.txtRent.Text = "100000"
        ' Rent is entered but no city or month count is chosen, so one prompt appears, the HRA
        ' exemption is 0, and a tax is still computed.
        f.btnTaxCalc.PerformClick()
        Assert.Equal(2, Boxes.Count)
        Assert.Equal("0", f.lblHRAExempt.Text)
        Assert.Equal("22351", f.lblGTax.Text)
        ' With the city set but the months still missing, a further prompt appears and the HRA
        ' exemption stays 0.
        f.cbCity.SelectedItem = "Mumbai"
        f.btnTaxCalc.PerformClick()
        Assert.Equal(3, Boxes.Count)
        Assert.Equal("0", f.lblHRAExempt.Text)
    End Sub

    <Fact>
    Sub ExemptionTiesAndAnnualLeaveTakeTheSmallest()
        Dim f As Form1 = Open()
        f.cbFY.SelectedItem = "01-Apr-2009"
        f.cbGender.SelectedItem = "Male"
        f.cbCity.SelectedItem = "Mumbai"
        f.txtBS.Text = "20000"
        f.txtLeave.Text = "200000"
        f.txtSM.Text = "1000"
        f.txtMedC.Text = "12000"
        f.txtHRA.Text = "5000"
        f.txtRent.Text = "84000"
        f.cbRentD.SelectedItem = "12 months"
        f.btnTaxCalc.PerformClick()
        Assert.Equal("200000", f.lblLeaveExempt.Text)
        Assert.Equal("12000", f.lblSMExempt.Text)
        Assert.Equal("60000", f.lblHRAExempt.Text)
        ' From here on, amounts are typed as yearly figures. The asserts show the leave and
        ' medical exemptions stay at the same caps, 200000 and 12000, as in the monthly case.
        f.cbMA.SelectedItem = "Annual"
        f.txtBS.Text = "240000"
        f.txtLeave.Text = "250000"
        f.txtSM.Text = "12000"
        f.cbCity.SelectedItem = "Others"
        f.txtHRA.Text = "120000"
        f.txtRent.Text = "120000"
        f.btnTaxCalc.PerformClick()
        Assert.Equal("200000", f.lblLeaveExempt.Text)
        Assert.Equal("12000", f.lblSMExempt.Text)
        Assert.Equal("96000", f.lblHRAExempt.Text)
    End Sub
End Class
