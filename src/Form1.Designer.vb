<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbFY = New System.Windows.Forms.ComboBox
        Me.lblAY = New System.Windows.Forms.Label
        Me.lblAY2 = New System.Windows.Forms.Label
        Me.lblFY2 = New System.Windows.Forms.Label
        Me.gbPerDet = New System.Windows.Forms.GroupBox
        Me.cbCity = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbGender = New System.Windows.Forms.ComboBox
        Me.dtDOB = New System.Windows.Forms.DateTimePicker
        Me.lblAge = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.gbSalary = New System.Windows.Forms.GroupBox
        Me.lblLTC = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.cbLTABlock = New System.Windows.Forms.ComboBox
        Me.cbCcnt = New System.Windows.Forms.ComboBox
        Me.lblEduExempt = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.cbRentD = New System.Windows.Forms.ComboBox
        Me.lblRent2 = New System.Windows.Forms.Label
        Me.lblGTax = New System.Windows.Forms.Label
        Me.lblTax = New System.Windows.Forms.Label
        Me.lblNTI = New System.Windows.Forms.Label
        Me.lblGTI = New System.Windows.Forms.Label
        Me.txt80 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblConv = New System.Windows.Forms.Label
        Me.txtConv = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnTaxCalc = New System.Windows.Forms.Button
        Me.txtRent = New System.Windows.Forms.TextBox
        Me.lblRent = New System.Windows.Forms.Label
        Me.txtMedC = New System.Windows.Forms.TextBox
        Me.lblMedC = New System.Windows.Forms.Label
        Me.txtTrvC = New System.Windows.Forms.TextBox
        Me.lblTrvC = New System.Windows.Forms.Label
        Me.lblCcnt = New System.Windows.Forms.Label
        Me.txtPT = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lblSMExempt = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.lblConvExempt = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblHRAExempt = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblLeaveExempt = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblGTS = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.cbPrem = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblLTA = New System.Windows.Forms.Label
        Me.lblHRA = New System.Windows.Forms.Label
        Me.lblEdu = New System.Windows.Forms.Label
        Me.lblPA = New System.Windows.Forms.Label
        Me.lblSM = New System.Windows.Forms.Label
        Me.lblDA = New System.Windows.Forms.Label
        Me.lblBS = New System.Windows.Forms.Label
        Me.txtEdu = New System.Windows.Forms.TextBox
        Me.txtLeave = New System.Windows.Forms.TextBox
        Me.txtLTA = New System.Windows.Forms.TextBox
        Me.txtPA = New System.Windows.Forms.TextBox
        Me.txtSM = New System.Windows.Forms.TextBox
        Me.txtHRA = New System.Windows.Forms.TextBox
        Me.txtDA = New System.Windows.Forms.TextBox
        Me.txtBS = New System.Windows.Forms.TextBox
        Me.cbMA = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblActdet = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.gbPerDet.SuspendLayout()
        Me.gbSalary.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(803, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Tax* calculator for Individuals(Non-Govt.) by Zennoren Softworks"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Financial Year"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(40, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Assessment Year"
        '
        'cbFY
        '
        Me.cbFY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbFY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbFY.FormattingEnabled = True
        Me.cbFY.Items.AddRange(New Object() {"01-Apr-2000", "01-Apr-2001", "01-Apr-2002", "01-Apr-2003", "01-Apr-2004", "01-Apr-2005", "01-Apr-2006", "01-Apr-2007", "01-Apr-2008", "01-Apr-2009", "01-Apr-2010", "01-Apr-2011"})
        Me.cbFY.Location = New System.Drawing.Point(205, 51)
        Me.cbFY.MaxLength = 10
        Me.cbFY.Name = "cbFY"
        Me.cbFY.Size = New System.Drawing.Size(98, 21)
        Me.cbFY.TabIndex = 5
        '
        'lblAY
        '
        Me.lblAY.AutoSize = True
        Me.lblAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAY.Location = New System.Drawing.Point(202, 77)
        Me.lblAY.Name = "lblAY"
        Me.lblAY.Size = New System.Drawing.Size(129, 16)
        Me.lblAY.TabIndex = 6
        Me.lblAY.Text = "Assessment Year"
        '
        'lblAY2
        '
        Me.lblAY2.AutoSize = True
        Me.lblAY2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAY2.Location = New System.Drawing.Point(337, 77)
        Me.lblAY2.Name = "lblAY2"
        Me.lblAY2.Size = New System.Drawing.Size(129, 16)
        Me.lblAY2.TabIndex = 7
        Me.lblAY2.Text = "Assessment Year"
        '
        'lblFY2
        '
        Me.lblFY2.AutoSize = True
        Me.lblFY2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFY2.Location = New System.Drawing.Point(337, 52)
        Me.lblFY2.Name = "lblFY2"
        Me.lblFY2.Size = New System.Drawing.Size(108, 16)
        Me.lblFY2.TabIndex = 8
        Me.lblFY2.Text = "Financial Year"
        '
        'gbPerDet
        '
        Me.gbPerDet.Controls.Add(Me.cbCity)
        Me.gbPerDet.Controls.Add(Me.Label7)
        Me.gbPerDet.Controls.Add(Me.cbGender)
        Me.gbPerDet.Controls.Add(Me.dtDOB)
        Me.gbPerDet.Controls.Add(Me.lblAge)
        Me.gbPerDet.Controls.Add(Me.Label5)
        Me.gbPerDet.Controls.Add(Me.Label4)
        Me.gbPerDet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbPerDet.Location = New System.Drawing.Point(43, 125)
        Me.gbPerDet.Name = "gbPerDet"
        Me.gbPerDet.Size = New System.Drawing.Size(596, 101)
        Me.gbPerDet.TabIndex = 9
        Me.gbPerDet.TabStop = False
        Me.gbPerDet.Text = "Personal Details"
        Me.gbPerDet.Visible = False
        '
        'cbCity
        '
        Me.cbCity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbCity.FormattingEnabled = True
        Me.cbCity.Items.AddRange(New Object() {"Mumbai", "Delhi", "Kolkata", "Chennai", "Others"})
        Me.cbCity.Location = New System.Drawing.Point(120, 64)
        Me.cbCity.MaxLength = 10
        Me.cbCity.Name = "cbCity"
        Me.cbCity.Size = New System.Drawing.Size(108, 21)
        Me.cbCity.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Residing at"
        '
        'cbGender
        '
        Me.cbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbGender.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbGender.FormattingEnabled = True
        Me.cbGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cbGender.Location = New System.Drawing.Point(306, 25)
        Me.cbGender.MaxLength = 10
        Me.cbGender.Name = "cbGender"
        Me.cbGender.Size = New System.Drawing.Size(82, 21)
        Me.cbGender.TabIndex = 13
        '
        'dtDOB
        '
        Me.dtDOB.CustomFormat = "dd-mm-yyyy"
        Me.dtDOB.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtDOB.Location = New System.Drawing.Point(120, 26)
        Me.dtDOB.MaxDate = New Date(2010, 5, 15, 0, 0, 0, 0)
        Me.dtDOB.MinDate = New Date(1900, 1, 1, 0, 0, 0, 0)
        Me.dtDOB.Name = "dtDOB"
        Me.dtDOB.Size = New System.Drawing.Size(108, 20)
        Me.dtDOB.TabIndex = 12
        Me.dtDOB.Value = New Date(2010, 5, 15, 0, 0, 0, 0)
        '
        'lblAge
        '
        Me.lblAge.AutoSize = True
        Me.lblAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAge.Location = New System.Drawing.Point(394, 26)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.Size = New System.Drawing.Size(82, 16)
        Me.lblAge.TabIndex = 11
        Me.lblAge.Text = "Age as on "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(247, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 16)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Gender"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Date of Birth"
        '
        'gbSalary
        '
        Me.gbSalary.Controls.Add(Me.lblLTC)
        Me.gbSalary.Controls.Add(Me.Label32)
        Me.gbSalary.Controls.Add(Me.Label31)
        Me.gbSalary.Controls.Add(Me.Label29)
        Me.gbSalary.Controls.Add(Me.cbLTABlock)
        Me.gbSalary.Controls.Add(Me.cbCcnt)
        Me.gbSalary.Controls.Add(Me.lblEduExempt)
        Me.gbSalary.Controls.Add(Me.Label27)
        Me.gbSalary.Controls.Add(Me.cbRentD)
        Me.gbSalary.Controls.Add(Me.lblRent2)
        Me.gbSalary.Controls.Add(Me.lblGTax)
        Me.gbSalary.Controls.Add(Me.lblTax)
        Me.gbSalary.Controls.Add(Me.lblNTI)
        Me.gbSalary.Controls.Add(Me.lblGTI)
        Me.gbSalary.Controls.Add(Me.txt80)
        Me.gbSalary.Controls.Add(Me.Label23)
        Me.gbSalary.Controls.Add(Me.Label22)
        Me.gbSalary.Controls.Add(Me.Label20)
        Me.gbSalary.Controls.Add(Me.lblConv)
        Me.gbSalary.Controls.Add(Me.txtConv)
        Me.gbSalary.Controls.Add(Me.Label6)
        Me.gbSalary.Controls.Add(Me.btnTaxCalc)
        Me.gbSalary.Controls.Add(Me.txtRent)
        Me.gbSalary.Controls.Add(Me.lblRent)
        Me.gbSalary.Controls.Add(Me.txtMedC)
        Me.gbSalary.Controls.Add(Me.lblMedC)
        Me.gbSalary.Controls.Add(Me.txtTrvC)
        Me.gbSalary.Controls.Add(Me.lblTrvC)
        Me.gbSalary.Controls.Add(Me.lblCcnt)
        Me.gbSalary.Controls.Add(Me.txtPT)
        Me.gbSalary.Controls.Add(Me.Label35)
        Me.gbSalary.Controls.Add(Me.Label30)
        Me.gbSalary.Controls.Add(Me.lblSMExempt)
        Me.gbSalary.Controls.Add(Me.Label28)
        Me.gbSalary.Controls.Add(Me.lblConvExempt)
        Me.gbSalary.Controls.Add(Me.Label26)
        Me.gbSalary.Controls.Add(Me.lblHRAExempt)
        Me.gbSalary.Controls.Add(Me.Label24)
        Me.gbSalary.Controls.Add(Me.lblLeaveExempt)
        Me.gbSalary.Controls.Add(Me.Label21)
        Me.gbSalary.Controls.Add(Me.lblGTS)
        Me.gbSalary.Controls.Add(Me.Label19)
        Me.gbSalary.Controls.Add(Me.Label18)
        Me.gbSalary.Controls.Add(Me.Label17)
        Me.gbSalary.Controls.Add(Me.cbPrem)
        Me.gbSalary.Controls.Add(Me.Label16)
        Me.gbSalary.Controls.Add(Me.lblLTA)
        Me.gbSalary.Controls.Add(Me.lblHRA)
        Me.gbSalary.Controls.Add(Me.lblEdu)
        Me.gbSalary.Controls.Add(Me.lblPA)
        Me.gbSalary.Controls.Add(Me.lblSM)
        Me.gbSalary.Controls.Add(Me.lblDA)
        Me.gbSalary.Controls.Add(Me.lblBS)
        Me.gbSalary.Controls.Add(Me.txtEdu)
        Me.gbSalary.Controls.Add(Me.txtLeave)
        Me.gbSalary.Controls.Add(Me.txtLTA)
        Me.gbSalary.Controls.Add(Me.txtPA)
        Me.gbSalary.Controls.Add(Me.txtSM)
        Me.gbSalary.Controls.Add(Me.txtHRA)
        Me.gbSalary.Controls.Add(Me.txtDA)
        Me.gbSalary.Controls.Add(Me.txtBS)
        Me.gbSalary.Controls.Add(Me.cbMA)
        Me.gbSalary.Controls.Add(Me.Label15)
        Me.gbSalary.Controls.Add(Me.Label14)
        Me.gbSalary.Controls.Add(Me.Label13)
        Me.gbSalary.Controls.Add(Me.Label12)
        Me.gbSalary.Controls.Add(Me.Label11)
        Me.gbSalary.Controls.Add(Me.Label10)
        Me.gbSalary.Controls.Add(Me.Label9)
        Me.gbSalary.Controls.Add(Me.Label8)
        Me.gbSalary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbSalary.Location = New System.Drawing.Point(43, 240)
        Me.gbSalary.Name = "gbSalary"
        Me.gbSalary.Size = New System.Drawing.Size(855, 471)
        Me.gbSalary.TabIndex = 10
        Me.gbSalary.TabStop = False
        Me.gbSalary.Text = "Salary income details"
        Me.gbSalary.Visible = False
        '
        'lblLTC
        '
        Me.lblLTC.AutoSize = True
        Me.lblLTC.BackColor = System.Drawing.Color.Yellow
        Me.lblLTC.Location = New System.Drawing.Point(503, 253)
        Me.lblLTC.Name = "lblLTC"
        Me.lblLTC.Size = New System.Drawing.Size(14, 13)
        Me.lblLTC.TabIndex = 82
        Me.lblLTC.Text = "0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(203, 254)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(161, 13)
        Me.Label32.TabIndex = 81
        Me.Label32.Text = "(5)Leave travel concession"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(704, 165)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(0, 13)
        Me.Label31.TabIndex = 80
        Me.Label31.Visible = False
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(703, 125)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(134, 40)
        Me.Label29.TabIndex = 79
        Me.Label29.Text = "No. of times exemption claimed earlier in Calendar yr"
        Me.Label29.Visible = False
        '
        'cbLTABlock
        '
        Me.cbLTABlock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLTABlock.FormattingEnabled = True
        Me.cbLTABlock.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cbLTABlock.Location = New System.Drawing.Point(663, 136)
        Me.cbLTABlock.Name = "cbLTABlock"
        Me.cbLTABlock.Size = New System.Drawing.Size(35, 21)
        Me.cbLTABlock.TabIndex = 78
        Me.cbLTABlock.Visible = False
        '
        'cbCcnt
        '
        Me.cbCcnt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCcnt.FormattingEnabled = True
        Me.cbCcnt.Items.AddRange(New Object() {"0", "1", "2"})
        Me.cbCcnt.Location = New System.Drawing.Point(579, 157)
        Me.cbCcnt.Name = "cbCcnt"
        Me.cbCcnt.Size = New System.Drawing.Size(35, 21)
        Me.cbCcnt.TabIndex = 77
        Me.cbCcnt.Visible = False
        '
        'lblEduExempt
        '
        Me.lblEduExempt.AutoSize = True
        Me.lblEduExempt.BackColor = System.Drawing.Color.Yellow
        Me.lblEduExempt.Location = New System.Drawing.Point(503, 306)
        Me.lblEduExempt.Name = "lblEduExempt"
        Me.lblEduExempt.Size = New System.Drawing.Size(14, 13)
        Me.lblEduExempt.TabIndex = 76
        Me.lblEduExempt.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(203, 306)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(211, 13)
        Me.Label27.TabIndex = 75
        Me.Label27.Tag = ""
        Me.Label27.Text = "(14)(ii)Children Education allowance"
        '
        'cbRentD
        '
        Me.cbRentD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRentD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRentD.FormattingEnabled = True
        Me.cbRentD.Items.AddRange(New Object() {"1 month", "2 months", "3 months", "4 months", "5 months", "6 months", "7 months", "8 months", "9 months", "10 months", "11 months", "12 months"})
        Me.cbRentD.Location = New System.Drawing.Point(724, 59)
        Me.cbRentD.MaxLength = 10
        Me.cbRentD.Name = "cbRentD"
        Me.cbRentD.Size = New System.Drawing.Size(51, 21)
        Me.cbRentD.TabIndex = 74
        Me.cbRentD.Visible = False
        '
        'lblRent2
        '
        Me.lblRent2.AutoSize = True
        Me.lblRent2.Location = New System.Drawing.Point(696, 67)
        Me.lblRent2.Name = "lblRent2"
        Me.lblRent2.Size = New System.Drawing.Size(22, 13)
        Me.lblRent2.TabIndex = 73
        Me.lblRent2.Text = "for"
        Me.lblRent2.Visible = False
        '
        'lblGTax
        '
        Me.lblGTax.AutoSize = True
        Me.lblGTax.BackColor = System.Drawing.Color.Red
        Me.lblGTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGTax.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblGTax.Location = New System.Drawing.Point(502, 438)
        Me.lblGTax.Name = "lblGTax"
        Me.lblGTax.Size = New System.Drawing.Size(16, 16)
        Me.lblGTax.TabIndex = 72
        Me.lblGTax.Text = "0"
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTax.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lblTax.Location = New System.Drawing.Point(346, 438)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(133, 16)
        Me.lblTax.TabIndex = 71
        Me.lblTax.Text = "Gross Tax liability"
        '
        'lblNTI
        '
        Me.lblNTI.AutoSize = True
        Me.lblNTI.BackColor = System.Drawing.Color.Yellow
        Me.lblNTI.Location = New System.Drawing.Point(503, 414)
        Me.lblNTI.Name = "lblNTI"
        Me.lblNTI.Size = New System.Drawing.Size(14, 13)
        Me.lblNTI.TabIndex = 70
        Me.lblNTI.Text = "0"
        '
        'lblGTI
        '
        Me.lblGTI.AutoSize = True
        Me.lblGTI.BackColor = System.Drawing.Color.Yellow
        Me.lblGTI.Location = New System.Drawing.Point(503, 361)
        Me.lblGTI.Name = "lblGTI"
        Me.lblGTI.Size = New System.Drawing.Size(14, 13)
        Me.lblGTI.TabIndex = 69
        Me.lblGTI.Text = "0"
        '
        'txt80
        '
        Me.txt80.Location = New System.Drawing.Point(502, 382)
        Me.txt80.MaxLength = 6
        Me.txt80.Name = "txt80"
        Me.txt80.Size = New System.Drawing.Size(64, 20)
        Me.txt80.TabIndex = 68
        Me.txt80.Text = "0"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label23.Location = New System.Drawing.Point(346, 385)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(146, 13)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "Less: Deductions u/s 80"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label22.Location = New System.Drawing.Point(347, 412)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(141, 16)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "Net taxable income"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label20.Location = New System.Drawing.Point(347, 358)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(158, 16)
        Me.Label20.TabIndex = 65
        Me.Label20.Text = "Gross taxable income"
        '
        'lblConv
        '
        Me.lblConv.AutoSize = True
        Me.lblConv.Location = New System.Drawing.Point(317, 188)
        Me.lblConv.Name = "lblConv"
        Me.lblConv.Size = New System.Drawing.Size(77, 13)
        Me.lblConv.TabIndex = 64
        Me.lblConv.Text = "Conveyance"
        '
        'txtConv
        '
        Me.txtConv.Location = New System.Drawing.Point(206, 184)
        Me.txtConv.Name = "txtConv"
        Me.txtConv.Size = New System.Drawing.Size(100, 20)
        Me.txtConv.TabIndex = 63
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 191)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Conveyance"
        '
        'btnTaxCalc
        '
        Me.btnTaxCalc.Location = New System.Drawing.Point(23, 403)
        Me.btnTaxCalc.Name = "btnTaxCalc"
        Me.btnTaxCalc.Size = New System.Drawing.Size(82, 35)
        Me.btnTaxCalc.TabIndex = 61
        Me.btnTaxCalc.Text = "Calculate Tax"
        Me.btnTaxCalc.UseVisualStyleBackColor = True
        '
        'txtRent
        '
        Me.txtRent.Location = New System.Drawing.Point(612, 60)
        Me.txtRent.Name = "txtRent"
        Me.txtRent.Size = New System.Drawing.Size(78, 20)
        Me.txtRent.TabIndex = 60
        Me.txtRent.Visible = False
        '
        'lblRent
        '
        Me.lblRent.AutoSize = True
        Me.lblRent.Location = New System.Drawing.Point(459, 67)
        Me.lblRent.Name = "lblRent"
        Me.lblRent.Size = New System.Drawing.Size(126, 13)
        Me.lblRent.TabIndex = 59
        Me.lblRent.Text = "Actual total rent paid"
        Me.lblRent.Visible = False
        '
        'txtMedC
        '
        Me.txtMedC.Location = New System.Drawing.Point(612, 86)
        Me.txtMedC.Name = "txtMedC"
        Me.txtMedC.Size = New System.Drawing.Size(78, 20)
        Me.txtMedC.TabIndex = 58
        Me.txtMedC.Visible = False
        '
        'lblMedC
        '
        Me.lblMedC.AutoSize = True
        Me.lblMedC.Location = New System.Drawing.Point(459, 92)
        Me.lblMedC.Name = "lblMedC"
        Me.lblMedC.Size = New System.Drawing.Size(147, 13)
        Me.lblMedC.TabIndex = 57
        Me.lblMedC.Text = "Actual total medical cost"
        Me.lblMedC.Visible = False
        '
        'txtTrvC
        '
        Me.txtTrvC.Location = New System.Drawing.Point(579, 136)
        Me.txtTrvC.Name = "txtTrvC"
        Me.txtTrvC.Size = New System.Drawing.Size(78, 20)
        Me.txtTrvC.TabIndex = 56
        Me.txtTrvC.Visible = False
        '
        'lblTrvC
        '
        Me.lblTrvC.AutoSize = True
        Me.lblTrvC.Location = New System.Drawing.Point(459, 142)
        Me.lblTrvC.Name = "lblTrvC"
        Me.lblTrvC.Size = New System.Drawing.Size(107, 13)
        Me.lblTrvC.TabIndex = 55
        Me.lblTrvC.Text = "Actual travel cost"
        Me.lblTrvC.Visible = False
        '
        'lblCcnt
        '
        Me.lblCcnt.AutoSize = True
        Me.lblCcnt.Location = New System.Drawing.Point(459, 164)
        Me.lblCcnt.Name = "lblCcnt"
        Me.lblCcnt.Size = New System.Drawing.Size(114, 13)
        Me.lblCcnt.TabIndex = 53
        Me.lblCcnt.Text = "Number of children"
        Me.lblCcnt.Visible = False
        '
        'txtPT
        '
        Me.txtPT.Location = New System.Drawing.Point(502, 335)
        Me.txtPT.Name = "txtPT"
        Me.txtPT.Size = New System.Drawing.Size(45, 20)
        Me.txtPT.TabIndex = 52
        Me.txtPT.Text = "2500"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label35.Location = New System.Drawing.Point(7, 337)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(142, 13)
        Me.Label35.TabIndex = 51
        Me.Label35.Text = "Less: Deductions u/s16"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(203, 337)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(132, 13)
        Me.Label30.TabIndex = 45
        Me.Label30.Text = "(iii)Profession tax paid"
        '
        'lblSMExempt
        '
        Me.lblSMExempt.AutoSize = True
        Me.lblSMExempt.BackColor = System.Drawing.Color.Yellow
        Me.lblSMExempt.Location = New System.Drawing.Point(503, 322)
        Me.lblSMExempt.Name = "lblSMExempt"
        Me.lblSMExempt.Size = New System.Drawing.Size(14, 13)
        Me.lblSMExempt.TabIndex = 44
        Me.lblSMExempt.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(203, 293)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(99, 13)
        Me.Label28.TabIndex = 43
        Me.Label28.Text = "(14)Conveyance"
        '
        'lblConvExempt
        '
        Me.lblConvExempt.AutoSize = True
        Me.lblConvExempt.BackColor = System.Drawing.Color.Yellow
        Me.lblConvExempt.Location = New System.Drawing.Point(503, 293)
        Me.lblConvExempt.Name = "lblConvExempt"
        Me.lblConvExempt.Size = New System.Drawing.Size(14, 13)
        Me.lblConvExempt.TabIndex = 42
        Me.lblConvExempt.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(203, 322)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(158, 13)
        Me.Label26.TabIndex = 41
        Me.Label26.Text = "(17)Medical reimbursement"
        '
        'lblHRAExempt
        '
        Me.lblHRAExempt.AutoSize = True
        Me.lblHRAExempt.BackColor = System.Drawing.Color.Yellow
        Me.lblHRAExempt.Location = New System.Drawing.Point(503, 280)
        Me.lblHRAExempt.Name = "lblHRAExempt"
        Me.lblHRAExempt.Size = New System.Drawing.Size(14, 13)
        Me.lblHRAExempt.TabIndex = 40
        Me.lblHRAExempt.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(203, 280)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(166, 13)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "(13A)House Rent Allowance"
        '
        'lblLeaveExempt
        '
        Me.lblLeaveExempt.AutoSize = True
        Me.lblLeaveExempt.BackColor = System.Drawing.Color.Yellow
        Me.lblLeaveExempt.Location = New System.Drawing.Point(503, 267)
        Me.lblLeaveExempt.Name = "lblLeaveExempt"
        Me.lblLeaveExempt.Size = New System.Drawing.Size(14, 13)
        Me.lblLeaveExempt.TabIndex = 38
        Me.lblLeaveExempt.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(203, 267)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(230, 13)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "(10AA)Leave encashment on retirement"
        '
        'lblGTS
        '
        Me.lblGTS.AutoSize = True
        Me.lblGTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGTS.ForeColor = System.Drawing.SystemColors.Desktop
        Me.lblGTS.Location = New System.Drawing.Point(499, 225)
        Me.lblGTS.Name = "lblGTS"
        Me.lblGTS.Size = New System.Drawing.Size(16, 16)
        Me.lblGTS.TabIndex = 36
        Me.lblGTS.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label19.Location = New System.Drawing.Point(337, 224)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(151, 16)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Gross taxable salary"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(-1, 210)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(797, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "**************************************************************************************************************************************************************"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label17.Location = New System.Drawing.Point(7, 253)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(142, 13)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "Less: Exemptions u/s10"
        '
        'cbPrem
        '
        Me.cbPrem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbPrem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbPrem.FormattingEnabled = True
        Me.cbPrem.Items.AddRange(New Object() {"Yes", "No"})
        Me.cbPrem.Location = New System.Drawing.Point(708, 17)
        Me.cbPrem.MaxLength = 10
        Me.cbPrem.Name = "cbPrem"
        Me.cbPrem.Size = New System.Drawing.Size(51, 21)
        Me.cbPrem.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(515, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(191, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Do you live in a owned Premises"
        '
        'lblLTA
        '
        Me.lblLTA.AutoSize = True
        Me.lblLTA.Location = New System.Drawing.Point(318, 138)
        Me.lblLTA.Name = "lblLTA"
        Me.lblLTA.Size = New System.Drawing.Size(30, 13)
        Me.lblLTA.TabIndex = 30
        Me.lblLTA.Text = "LTA"
        '
        'lblHRA
        '
        Me.lblHRA.AutoSize = True
        Me.lblHRA.Location = New System.Drawing.Point(318, 70)
        Me.lblHRA.Name = "lblHRA"
        Me.lblHRA.Size = New System.Drawing.Size(33, 13)
        Me.lblHRA.TabIndex = 29
        Me.lblHRA.Text = "HRA"
        '
        'lblEdu
        '
        Me.lblEdu.AutoSize = True
        Me.lblEdu.Location = New System.Drawing.Point(317, 165)
        Me.lblEdu.Name = "lblEdu"
        Me.lblEdu.Size = New System.Drawing.Size(125, 13)
        Me.lblEdu.TabIndex = 28
        Me.lblEdu.Text = "Education allowance"
        '
        'lblPA
        '
        Me.lblPA.AutoSize = True
        Me.lblPA.Location = New System.Drawing.Point(317, 115)
        Me.lblPA.Name = "lblPA"
        Me.lblPA.Size = New System.Drawing.Size(117, 13)
        Me.lblPA.TabIndex = 26
        Me.lblPA.Text = "Personal allowance"
        '
        'lblSM
        '
        Me.lblSM.AutoSize = True
        Me.lblSM.Location = New System.Drawing.Point(317, 93)
        Me.lblSM.Name = "lblSM"
        Me.lblSM.Size = New System.Drawing.Size(94, 13)
        Me.lblSM.TabIndex = 25
        Me.lblSM.Text = "Sundry Medical"
        '
        'lblDA
        '
        Me.lblDA.AutoSize = True
        Me.lblDA.Location = New System.Drawing.Point(317, 48)
        Me.lblDA.Name = "lblDA"
        Me.lblDA.Size = New System.Drawing.Size(126, 13)
        Me.lblDA.TabIndex = 24
        Me.lblDA.Text = "Dearness Allowance "
        '
        'lblBS
        '
        Me.lblBS.AutoSize = True
        Me.lblBS.Location = New System.Drawing.Point(317, 25)
        Me.lblBS.Name = "lblBS"
        Me.lblBS.Size = New System.Drawing.Size(81, 13)
        Me.lblBS.TabIndex = 23
        Me.lblBS.Text = "Basic Salary "
        '
        'txtEdu
        '
        Me.txtEdu.Location = New System.Drawing.Point(206, 161)
        Me.txtEdu.Name = "txtEdu"
        Me.txtEdu.Size = New System.Drawing.Size(100, 20)
        Me.txtEdu.TabIndex = 22
        '
        'txtLeave
        '
        Me.txtLeave.Location = New System.Drawing.Point(206, 220)
        Me.txtLeave.Name = "txtLeave"
        Me.txtLeave.Size = New System.Drawing.Size(100, 20)
        Me.txtLeave.TabIndex = 21
        '
        'txtLTA
        '
        Me.txtLTA.Location = New System.Drawing.Point(206, 135)
        Me.txtLTA.Name = "txtLTA"
        Me.txtLTA.Size = New System.Drawing.Size(100, 20)
        Me.txtLTA.TabIndex = 20
        '
        'txtPA
        '
        Me.txtPA.Location = New System.Drawing.Point(206, 111)
        Me.txtPA.Name = "txtPA"
        Me.txtPA.Size = New System.Drawing.Size(100, 20)
        Me.txtPA.TabIndex = 19
        '
        'txtSM
        '
        Me.txtSM.Location = New System.Drawing.Point(206, 89)
        Me.txtSM.Name = "txtSM"
        Me.txtSM.Size = New System.Drawing.Size(100, 20)
        Me.txtSM.TabIndex = 18
        '
        'txtHRA
        '
        Me.txtHRA.Location = New System.Drawing.Point(206, 67)
        Me.txtHRA.Name = "txtHRA"
        Me.txtHRA.Size = New System.Drawing.Size(100, 20)
        Me.txtHRA.TabIndex = 17
        '
        'txtDA
        '
        Me.txtDA.Location = New System.Drawing.Point(206, 44)
        Me.txtDA.Name = "txtDA"
        Me.txtDA.Size = New System.Drawing.Size(100, 20)
        Me.txtDA.TabIndex = 16
        '
        'txtBS
        '
        Me.txtBS.Location = New System.Drawing.Point(206, 21)
        Me.txtBS.Name = "txtBS"
        Me.txtBS.Size = New System.Drawing.Size(100, 20)
        Me.txtBS.TabIndex = 15
        '
        'cbMA
        '
        Me.cbMA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMA.FormattingEnabled = True
        Me.cbMA.Items.AddRange(New Object() {"Monthly", "Annual"})
        Me.cbMA.Location = New System.Drawing.Point(206, 0)
        Me.cbMA.MaxLength = 10
        Me.cbMA.Name = "cbMA"
        Me.cbMA.Size = New System.Drawing.Size(82, 21)
        Me.cbMA.TabIndex = 14
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 168)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 13)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Education allowance"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 227)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(192, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Leave encashment on retirement"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 142)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "LTA"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Personal allowance"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Sundry Medical"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "HRA"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(126, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Dearness Allowance "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Basic Salary "
        '
        'lblActdet
        '
        Me.lblActdet.AutoSize = True
        Me.lblActdet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActdet.Location = New System.Drawing.Point(452, 39)
        Me.lblActdet.Name = "lblActdet"
        Me.lblActdet.Size = New System.Drawing.Size(14, 16)
        Me.lblActdet.TabIndex = 11
        Me.lblActdet.Text = "*"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(42, 714)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(619, 13)
        Me.Label25.TabIndex = 75
        Me.Label25.Text = "Disclaimer: Tool should be used only as a guidance, kindly consult your Tax exper" & _
            "t before filing your returns"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.RosyBrown
        Me.ClientSize = New System.Drawing.Size(1098, 778)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.lblActdet)
        Me.Controls.Add(Me.gbPerDet)
        Me.Controls.Add(Me.lblFY2)
        Me.Controls.Add(Me.lblAY2)
        Me.Controls.Add(Me.lblAY)
        Me.Controls.Add(Me.cbFY)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.gbSalary)
        Me.Name = "Form1"
        Me.Text = "TaxCalc"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gbPerDet.ResumeLayout(False)
        Me.gbPerDet.PerformLayout()
        Me.gbSalary.ResumeLayout(False)
        Me.gbSalary.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbFY As System.Windows.Forms.ComboBox
    Friend WithEvents lblAY As System.Windows.Forms.Label
    Friend WithEvents lblAY2 As System.Windows.Forms.Label
    Friend WithEvents lblFY2 As System.Windows.Forms.Label
    Friend WithEvents gbPerDet As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtDOB As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAge As System.Windows.Forms.Label
    Friend WithEvents cbGender As System.Windows.Forms.ComboBox
    Friend WithEvents cbCity As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents gbSalary As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtBS As System.Windows.Forms.TextBox
    Friend WithEvents cbMA As System.Windows.Forms.ComboBox
    Friend WithEvents txtHRA As System.Windows.Forms.TextBox
    Friend WithEvents txtDA As System.Windows.Forms.TextBox
    Friend WithEvents txtLTA As System.Windows.Forms.TextBox
    Friend WithEvents txtPA As System.Windows.Forms.TextBox
    Friend WithEvents txtSM As System.Windows.Forms.TextBox
    Friend WithEvents txtEdu As System.Windows.Forms.TextBox
    Friend WithEvents txtLeave As System.Windows.Forms.TextBox
    Friend WithEvents lblEdu As System.Windows.Forms.Label
    Friend WithEvents lblPA As System.Windows.Forms.Label
    Friend WithEvents lblSM As System.Windows.Forms.Label
    Friend WithEvents lblDA As System.Windows.Forms.Label
    Friend WithEvents lblBS As System.Windows.Forms.Label
    Friend WithEvents lblLTA As System.Windows.Forms.Label
    Friend WithEvents lblHRA As System.Windows.Forms.Label
    Friend WithEvents cbPrem As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblGTS As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblLeaveExempt As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblSMExempt As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lblConvExempt As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblHRAExempt As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtPT As System.Windows.Forms.TextBox
    Friend WithEvents lblCcnt As System.Windows.Forms.Label
    Friend WithEvents txtMedC As System.Windows.Forms.TextBox
    Friend WithEvents lblMedC As System.Windows.Forms.Label
    Friend WithEvents txtTrvC As System.Windows.Forms.TextBox
    Friend WithEvents lblTrvC As System.Windows.Forms.Label
    Friend WithEvents txtRent As System.Windows.Forms.TextBox
    Friend WithEvents lblRent As System.Windows.Forms.Label
    Friend WithEvents btnTaxCalc As System.Windows.Forms.Button
    Friend WithEvents txtConv As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblConv As System.Windows.Forms.Label
    Friend WithEvents lblActdet As System.Windows.Forms.Label
    Friend WithEvents lblNTI As System.Windows.Forms.Label
    Friend WithEvents lblGTI As System.Windows.Forms.Label
    Friend WithEvents txt80 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblGTax As System.Windows.Forms.Label
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents cbRentD As System.Windows.Forms.ComboBox
    Friend WithEvents lblRent2 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblEduExempt As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cbCcnt As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cbLTABlock As System.Windows.Forms.ComboBox
    Friend WithEvents lblLTC As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label

End Class
