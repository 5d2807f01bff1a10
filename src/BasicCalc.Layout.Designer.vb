Partial Class BasicCalc
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tbxA = New System.Windows.Forms.TextBox()
        Me.tbxB = New System.Windows.Forms.TextBox()
        Me.tbxC = New System.Windows.Forms.TextBox()
        Me.tbxD = New System.Windows.Forms.TextBox()
        Me.btnClearAll = New System.Windows.Forms.Button()
        Me.btnClearA = New System.Windows.Forms.Button()
        Me.btnClearB = New System.Windows.Forms.Button()
        Me.btnClearC = New System.Windows.Forms.Button()
        Me.btnClearD = New System.Windows.Forms.Button()
        Me.btnSwapAB = New System.Windows.Forms.Button()
        Me.btnSwapCD = New System.Windows.Forms.Button()
        Me.btnAaddB = New System.Windows.Forms.Button()
        Me.btnAminusB = New System.Windows.Forms.Button()
        Me.btnCaddD = New System.Windows.Forms.Button()
        Me.btnCminusD = New System.Windows.Forms.Button()
        Me.btnAtimesB = New System.Windows.Forms.Button()
        Me.btnAdividedbyB = New System.Windows.Forms.Button()
        Me.btnCtimesD = New System.Windows.Forms.Button()
        Me.btnCdividedbyD = New System.Windows.Forms.Button()
        Me.btnSquareA = New System.Windows.Forms.Button()
        Me.btnSqrtA = New System.Windows.Forms.Button()
        Me.btnSquareC = New System.Windows.Forms.Button()
        Me.btnSqrtC = New System.Windows.Forms.Button()
        Me.btnPi1 = New System.Windows.Forms.Button()
        Me.btnPi2 = New System.Windows.Forms.Button()
        Me.btnPi3 = New System.Windows.Forms.Button()
        Me.btnPi4 = New System.Windows.Forms.Button()
        Me.btnClearAaddB = New System.Windows.Forms.Button()
        Me.btnClearAminusB = New System.Windows.Forms.Button()
        Me.btnClearCaddD = New System.Windows.Forms.Button()
        Me.btnClearCminusD = New System.Windows.Forms.Button()
        Me.btnClearAtimesB = New System.Windows.Forms.Button()
        Me.btnClearAdividebyB = New System.Windows.Forms.Button()
        Me.btnClearCtimesD = New System.Windows.Forms.Button()
        Me.btnClearCdividebyD = New System.Windows.Forms.Button()
        Me.btnClearASquared = New System.Windows.Forms.Button()
        Me.btnClearSqrtA = New System.Windows.Forms.Button()
        Me.btnClearCsquared = New System.Windows.Forms.Button()
        Me.btnClearSqrtC = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.lblC = New System.Windows.Forms.Label()
        Me.lblD = New System.Windows.Forms.Label()
        Me.lbl_A_add_B = New System.Windows.Forms.Label()
        Me.lbl_A_minus_B = New System.Windows.Forms.Label()
        Me.lbl_C_add_D = New System.Windows.Forms.Label()
        Me.lbl_C_minus_D = New System.Windows.Forms.Label()
        Me.lbl_A_times_B = New System.Windows.Forms.Label()
        Me.lbl_A_divideby_B = New System.Windows.Forms.Label()
        Me.lbl_C_times_D = New System.Windows.Forms.Label()
        Me.lbl_C_divideby_D = New System.Windows.Forms.Label()
        Me.lbl_A_squared = New System.Windows.Forms.Label()
        Me.lbl_Sqrt_A = New System.Windows.Forms.Label()
        Me.lbl_C_squared = New System.Windows.Forms.Label()
        Me.lbl_Sqrt_C = New System.Windows.Forms.Label()
        Me.lbl_Copyright = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTipBasic = New System.Windows.Forms.ToolTip(Me.components)
        Me.AcopyC = New System.Windows.Forms.Button()
        Me.BcopyC = New System.Windows.Forms.Button()
        Me.AaddBcopyC = New System.Windows.Forms.Button()
        Me.AminusBcopyC = New System.Windows.Forms.Button()
        Me.AtimesBcopyC = New System.Windows.Forms.Button()
        Me.AdividedbyBcopyC = New System.Windows.Forms.Button()
        Me.AsquaredCopyC = New System.Windows.Forms.Button()
        Me.SqrtAcopyC = New System.Windows.Forms.Button()
        Me.CaddDcopyC = New System.Windows.Forms.Button()
        Me.CtimesDcopyC = New System.Windows.Forms.Button()
        Me.CminusDcopyC = New System.Windows.Forms.Button()
        Me.CdividedbyDcopyC = New System.Windows.Forms.Button()
        Me.CsquaredCopyC = New System.Windows.Forms.Button()
        Me.SqrtCcopyC = New System.Windows.Forms.Button()
        Me.AcopyD = New System.Windows.Forms.Button()
        Me.BcopyD = New System.Windows.Forms.Button()
        Me.AaddBcopyD = New System.Windows.Forms.Button()
        Me.AminusBcopyD = New System.Windows.Forms.Button()
        Me.AtimesBcopyD = New System.Windows.Forms.Button()
        Me.AdividedbyBcopyD = New System.Windows.Forms.Button()
        Me.AsquaredCopyD = New System.Windows.Forms.Button()
        Me.SqrtAcopyD = New System.Windows.Forms.Button()
        Me.CaddDcopyD = New System.Windows.Forms.Button()
        Me.CminusDcopyD = New System.Windows.Forms.Button()
        Me.CdividedbyDcopyD = New System.Windows.Forms.Button()
        Me.SqrtCcopyD = New System.Windows.Forms.Button()
        Me.CtimesDcopyD = New System.Windows.Forms.Button()
        Me.CsquaredCopyD = New System.Windows.Forms.Button()
        Me.CcopyA = New System.Windows.Forms.Button()
        Me.DcopyA = New System.Windows.Forms.Button()
        Me.AaddBCopyA = New System.Windows.Forms.Button()
        Me.AminusBcopyA = New System.Windows.Forms.Button()
        Me.CaddDcopyA = New System.Windows.Forms.Button()
        Me.CminusDcopyA = New System.Windows.Forms.Button()
        Me.AtimesBcopyA = New System.Windows.Forms.Button()
        Me.AdividedbyBcopyA = New System.Windows.Forms.Button()
        Me.CtimesDcopyA = New System.Windows.Forms.Button()
        Me.CdividedbyDcopyA = New System.Windows.Forms.Button()
        Me.AsquaredCopyA = New System.Windows.Forms.Button()
        Me.SqrtAcopyA = New System.Windows.Forms.Button()
        Me.CsquaredCopyA = New System.Windows.Forms.Button()
        Me.SqrtCcopyA = New System.Windows.Forms.Button()
        Me.CcopyB = New System.Windows.Forms.Button()
        Me.DcopyB = New System.Windows.Forms.Button()
        Me.AaddBcopyB = New System.Windows.Forms.Button()
        Me.AminusBcopyB = New System.Windows.Forms.Button()
        Me.CaddDcopyB = New System.Windows.Forms.Button()
        Me.CminusDcopyB = New System.Windows.Forms.Button()
        Me.AtimesBcopyB = New System.Windows.Forms.Button()
        Me.AdividedbyBcopyB = New System.Windows.Forms.Button()
        Me.CtimesDcopyB = New System.Windows.Forms.Button()
        Me.CdividedbyDcopyB = New System.Windows.Forms.Button()
        Me.AsquaredCopyB = New System.Windows.Forms.Button()
        Me.SqrtAcopyB = New System.Windows.Forms.Button()
        Me.CsquaredCopyB = New System.Windows.Forms.Button()
        Me.SqrtCcopyB = New System.Windows.Forms.Button()
        Me.btnScientific = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBoxMain = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'tbxA
        '
        Me.tbxA.AcceptsTab = True
        Me.tbxA.BackColor = System.Drawing.Color.Lime
        Me.tbxA.Location = New System.Drawing.Point(12, 81)
        Me.tbxA.MaxLength = 24
        Me.tbxA.Name = "tbxA"
        Me.tbxA.Size = New System.Drawing.Size(161, 20)
        Me.tbxA.TabIndex = 1
        Me.tbxA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbxB
        '
        Me.tbxB.AcceptsTab = True
        Me.tbxB.BackColor = System.Drawing.Color.Lime
        Me.tbxB.Location = New System.Drawing.Point(191, 81)
        Me.tbxB.MaxLength = 24
        Me.tbxB.Name = "tbxB"
        Me.tbxB.Size = New System.Drawing.Size(161, 20)
        Me.tbxB.TabIndex = 2
        Me.tbxB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbxC
        '
        Me.tbxC.AcceptsTab = True
        Me.tbxC.BackColor = System.Drawing.Color.Lime
        Me.tbxC.Location = New System.Drawing.Point(403, 81)
        Me.tbxC.MaxLength = 24
        Me.tbxC.Name = "tbxC"
        Me.tbxC.Size = New System.Drawing.Size(161, 20)
        Me.tbxC.TabIndex = 3
        Me.tbxC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbxD
        '
        Me.tbxD.AcceptsTab = True
        Me.tbxD.BackColor = System.Drawing.Color.Lime
        Me.tbxD.Location = New System.Drawing.Point(581, 81)
        Me.tbxD.MaxLength = 24
        Me.tbxD.Name = "tbxD"
        Me.tbxD.Size = New System.Drawing.Size(161, 20)
        Me.tbxD.TabIndex = 4
        Me.tbxD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnClearAll
        '
        Me.btnClearAll.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearAll.Location = New System.Drawing.Point(339, 12)
        Me.btnClearAll.Name = "btnClearAll"
        Me.btnClearAll.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAll.TabIndex = 5
        Me.btnClearAll.TabStop = False
        Me.btnClearAll.Text = "Clear All"
        Me.ToolTipBasic.SetToolTip(Me.btnClearAll, "Use this button to clear the entire calculator.")
        Me.btnClearAll.UseVisualStyleBackColor = False
        '
        'btnClearA
        '
        Me.btnClearA.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearA.Location = New System.Drawing.Point(56, 107)
        Me.btnClearA.Name = "btnClearA"
        Me.btnClearA.Size = New System.Drawing.Size(75, 23)
        Me.btnClearA.TabIndex = 6
        Me.btnClearA.TabStop = False
        Me.btnClearA.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearA, "Press this button to clear the number from the associated input window.")
        Me.btnClearA.UseVisualStyleBackColor = False
        '
        'btnClearB
        '
        Me.btnClearB.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearB.Location = New System.Drawing.Point(235, 107)
        Me.btnClearB.Name = "btnClearB"
        Me.btnClearB.Size = New System.Drawing.Size(75, 23)
        Me.btnClearB.TabIndex = 7
        Me.btnClearB.TabStop = False
        Me.btnClearB.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearB, "Press this button to clear the number from the associated input window.")
        Me.btnClearB.UseVisualStyleBackColor = False
        '
        'btnClearC
        '
        Me.btnClearC.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearC.Location = New System.Drawing.Point(447, 107)
        Me.btnClearC.Name = "btnClearC"
        Me.btnClearC.Size = New System.Drawing.Size(75, 23)
        Me.btnClearC.TabIndex = 8
        Me.btnClearC.TabStop = False
        Me.btnClearC.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearC, "Press this button to clear the number from the associated input window.")
        Me.btnClearC.UseVisualStyleBackColor = False
        '
        'btnClearD
        '
        Me.btnClearD.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearD.Location = New System.Drawing.Point(623, 107)
        Me.btnClearD.Name = "btnClearD"
        Me.btnClearD.Size = New System.Drawing.Size(75, 23)
        Me.btnClearD.TabIndex = 9
        Me.btnClearD.TabStop = False
        Me.btnClearD.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearD, "Press this button to clear the number from the associated input window.")
        Me.btnClearD.UseVisualStyleBackColor = False
        '
        'btnSwapAB
        '
        Me.btnSwapAB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSwapAB.Location = New System.Drawing.Point(141, 52)
        Me.btnSwapAB.Name = "btnSwapAB"
        Me.btnSwapAB.Size = New System.Drawing.Size(85, 23)
        Me.btnSwapAB.TabIndex = 10
        Me.btnSwapAB.TabStop = False
        Me.btnSwapAB.Text = "Swap A and B"
        Me.ToolTipBasic.SetToolTip(Me.btnSwapAB, "Press this button to reverse or swap the numbers in the two associated input windo" & _
                "ws.")
        Me.btnSwapAB.UseVisualStyleBackColor = False
        '
        'btnSwapCD
        '
        Me.btnSwapCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSwapCD.Location = New System.Drawing.Point(528, 52)
        Me.btnSwapCD.Name = "btnSwapCD"
        Me.btnSwapCD.Size = New System.Drawing.Size(85, 23)
        Me.btnSwapCD.TabIndex = 11
        Me.btnSwapCD.TabStop = False
        Me.btnSwapCD.Text = "Swap C and D"
        Me.ToolTipBasic.SetToolTip(Me.btnSwapCD, "Press this button to reverse or swap the numbers in the two associated input windo" & _
                "ws.")
        Me.btnSwapCD.UseVisualStyleBackColor = False
        '
        'btnAaddB
        '
        Me.btnAaddB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnAaddB.Location = New System.Drawing.Point(12, 163)
        Me.btnAaddB.Name = "btnAaddB"
        Me.btnAaddB.Size = New System.Drawing.Size(161, 23)
        Me.btnAaddB.TabIndex = 12
        Me.btnAaddB.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnAaddB, "Press this button to Add the numbers displayed in the A and B input windows.")
        Me.btnAaddB.UseVisualStyleBackColor = False
        '
        'btnAminusB
        '
        Me.btnAminusB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnAminusB.Location = New System.Drawing.Point(191, 163)
        Me.btnAminusB.Name = "btnAminusB"
        Me.btnAminusB.Size = New System.Drawing.Size(161, 23)
        Me.btnAminusB.TabIndex = 13
        Me.btnAminusB.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnAminusB, "Press this button to Subtract the number in window B from the number in window A." & _
                vbCrLf & "Use the Swap button if the numbers are not in the correct position for su" & _
                "btraction.")
        Me.btnAminusB.UseVisualStyleBackColor = False
        '
        'btnCaddD
        '
        Me.btnCaddD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCaddD.Location = New System.Drawing.Point(403, 163)
        Me.btnCaddD.Name = "btnCaddD"
        Me.btnCaddD.Size = New System.Drawing.Size(161, 23)
        Me.btnCaddD.TabIndex = 14
        Me.btnCaddD.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnCaddD, "Press this button to Add the number in window C to the number in window D.")
        Me.btnCaddD.UseVisualStyleBackColor = False
        '
        'btnCminusD
        '
        Me.btnCminusD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCminusD.Location = New System.Drawing.Point(581, 163)
        Me.btnCminusD.Name = "btnCminusD"
        Me.btnCminusD.Size = New System.Drawing.Size(161, 23)
        Me.btnCminusD.TabIndex = 15
        Me.btnCminusD.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnCminusD, "Press this button to subtract the number in window D from the " & vbCrLf & "number i" & _
                "n window C." & vbCrLf & "Use the Swap button to position the numbers in the correct ord" & _
                "er if necessary.")
        Me.btnCminusD.UseVisualStyleBackColor = False
        '
        'btnAtimesB
        '
        Me.btnAtimesB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnAtimesB.Location = New System.Drawing.Point(12, 250)
        Me.btnAtimesB.Name = "btnAtimesB"
        Me.btnAtimesB.Size = New System.Drawing.Size(161, 23)
        Me.btnAtimesB.TabIndex = 16
        Me.btnAtimesB.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnAtimesB, "Press this button to multiply the number in window A by the number in window B.")
        Me.btnAtimesB.UseVisualStyleBackColor = False
        '
        'btnAdividedbyB
        '
        Me.btnAdividedbyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnAdividedbyB.Location = New System.Drawing.Point(191, 250)
        Me.btnAdividedbyB.Name = "btnAdividedbyB"
        Me.btnAdividedbyB.Size = New System.Drawing.Size(161, 23)
        Me.btnAdividedbyB.TabIndex = 17
        Me.btnAdividedbyB.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnAdividedbyB, "Press this button to divide the number in window A by the number in window B." & _
                vbCrLf & "Make sure the numbers are in the proper window for dividion. You may use t" & _
                "he swap A and B button if necessary.")
        Me.btnAdividedbyB.UseVisualStyleBackColor = False
        '
        'btnCtimesD
        '
        Me.btnCtimesD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCtimesD.Location = New System.Drawing.Point(403, 250)
        Me.btnCtimesD.Name = "btnCtimesD"
        Me.btnCtimesD.Size = New System.Drawing.Size(161, 23)
        Me.btnCtimesD.TabIndex = 18
        Me.btnCtimesD.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnCtimesD, "Press this button to Multiply the number in window C by the number in window D." & _
                vbCrLf)
        Me.btnCtimesD.UseVisualStyleBackColor = False
        '
        'btnCdividedbyD
        '
        Me.btnCdividedbyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnCdividedbyD.Location = New System.Drawing.Point(581, 250)
        Me.btnCdividedbyD.Name = "btnCdividedbyD"
        Me.btnCdividedbyD.Size = New System.Drawing.Size(161, 23)
        Me.btnCdividedbyD.TabIndex = 19
        Me.btnCdividedbyD.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnCdividedbyD, "Press this button to Divide the number in window C by the number in window D." & _
                vbCrLf & "Make sure the numbers are in the correct position for division." & vbCrLf & _
                "You may use the swap C and D button if necessary.")
        Me.btnCdividedbyD.UseVisualStyleBackColor = False
        '
        'btnSquareA
        '
        Me.btnSquareA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSquareA.Location = New System.Drawing.Point(12, 343)
        Me.btnSquareA.Name = "btnSquareA"
        Me.btnSquareA.Size = New System.Drawing.Size(161, 23)
        Me.btnSquareA.TabIndex = 20
        Me.btnSquareA.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnSquareA, "Press this button to Square the number in window A." & vbCrLf & "Squaring a number m" & _
                "ultiplies it by itself.")
        Me.btnSquareA.UseVisualStyleBackColor = False
        '
        'btnSqrtA
        '
        Me.btnSqrtA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSqrtA.Location = New System.Drawing.Point(191, 343)
        Me.btnSqrtA.Name = "btnSqrtA"
        Me.btnSqrtA.Size = New System.Drawing.Size(161, 23)
        Me.btnSqrtA.TabIndex = 21
        Me.btnSqrtA.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnSqrtA, "Press this button to obtain the square root of the number in the A window." & vbCrLf & _
                "The square root is the number which multiplied by itself would give you the numb" & _
                "er displayed in the window.")
        Me.btnSqrtA.UseVisualStyleBackColor = False
        '
        'btnSquareC
        '
        Me.btnSquareC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSquareC.Location = New System.Drawing.Point(403, 343)
        Me.btnSquareC.Name = "btnSquareC"
        Me.btnSquareC.Size = New System.Drawing.Size(161, 23)
        Me.btnSquareC.TabIndex = 22
        Me.btnSquareC.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnSquareC, "Press this button to Square the number in windoe C." & vbCrLf & "Squaring a number m" & _
                "ultiplies it by itself.")
        Me.btnSquareC.UseVisualStyleBackColor = False
        '
        'btnSqrtC
        '
        Me.btnSqrtC.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSqrtC.Location = New System.Drawing.Point(581, 343)
        Me.btnSqrtC.Name = "btnSqrtC"
        Me.btnSqrtC.Size = New System.Drawing.Size(161, 23)
        Me.btnSqrtC.TabIndex = 23
        Me.btnSqrtC.TabStop = False
        Me.ToolTipBasic.SetToolTip(Me.btnSqrtC, "Press this button to obtain the Square Root of the number in window C." & vbCrLf & _
                "The Square Root of a number is the number which multiplied by itself will give y" & _
                "ou the number in the window..")
        Me.btnSqrtC.UseVisualStyleBackColor = False
        '
        'btnPi1
        '
        Me.btnPi1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnPi1.Location = New System.Drawing.Point(12, 52)
        Me.btnPi1.Name = "btnPi1"
        Me.btnPi1.Size = New System.Drawing.Size(31, 23)
        Me.btnPi1.TabIndex = 24
        Me.btnPi1.TabStop = False
        Me.btnPi1.Text = "PI"
        Me.ToolTipBasic.SetToolTip(Me.btnPi1, "Press this button to enter the value of Pi (3.1415927) into the appropriate input" & _
                " window.")
        Me.btnPi1.UseVisualStyleBackColor = False
        '
        'btnPi2
        '
        Me.btnPi2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnPi2.Location = New System.Drawing.Point(321, 52)
        Me.btnPi2.Name = "btnPi2"
        Me.btnPi2.Size = New System.Drawing.Size(31, 23)
        Me.btnPi2.TabIndex = 25
        Me.btnPi2.TabStop = False
        Me.btnPi2.Text = "PI"
        Me.ToolTipBasic.SetToolTip(Me.btnPi2, "Press this button to enter the value of Pi (3.1415927) into the appropriate input" & _
                " window.")
        Me.btnPi2.UseVisualStyleBackColor = False
        '
        'btnPi3
        '
        Me.btnPi3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnPi3.Location = New System.Drawing.Point(403, 52)
        Me.btnPi3.Name = "btnPi3"
        Me.btnPi3.Size = New System.Drawing.Size(31, 23)
        Me.btnPi3.TabIndex = 26
        Me.btnPi3.TabStop = False
        Me.btnPi3.Text = "PI"
        Me.ToolTipBasic.SetToolTip(Me.btnPi3, "Press this button to enter the value of Pi (3.1415927) into the appropriate input" & _
                " window.")
        Me.btnPi3.UseVisualStyleBackColor = False
        '
        'btnPi4
        '
        Me.btnPi4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnPi4.Location = New System.Drawing.Point(711, 52)
        Me.btnPi4.Name = "btnPi4"
        Me.btnPi4.Size = New System.Drawing.Size(31, 23)
        Me.btnPi4.TabIndex = 27
        Me.btnPi4.TabStop = False
        Me.btnPi4.Text = "PI"
        Me.ToolTipBasic.SetToolTip(Me.btnPi4, "Press this button to enter the value of Pi (3.1415927) into the appropriate input" & _
                " window.")
        Me.btnPi4.UseVisualStyleBackColor = False
        '
        'btnClearAaddB
        '
        Me.btnClearAaddB.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearAaddB.Location = New System.Drawing.Point(56, 192)
        Me.btnClearAaddB.Name = "btnClearAaddB"
        Me.btnClearAaddB.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAaddB.TabIndex = 28
        Me.btnClearAaddB.TabStop = False
        Me.btnClearAaddB.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearAaddB, "Press this button to clear the number from the associated function button.")
        Me.btnClearAaddB.UseVisualStyleBackColor = False
        '
        'btnClearAminusB
        '
        Me.btnClearAminusB.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearAminusB.Location = New System.Drawing.Point(235, 192)
        Me.btnClearAminusB.Name = "btnClearAminusB"
        Me.btnClearAminusB.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAminusB.TabIndex = 29
        Me.btnClearAminusB.TabStop = False
        Me.btnClearAminusB.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearAminusB, "Press this button to clear the number from the associated function button.")
        Me.btnClearAminusB.UseVisualStyleBackColor = False
        '
        'btnClearCaddD
        '
        Me.btnClearCaddD.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearCaddD.Location = New System.Drawing.Point(447, 192)
        Me.btnClearCaddD.Name = "btnClearCaddD"
        Me.btnClearCaddD.Size = New System.Drawing.Size(75, 23)
        Me.btnClearCaddD.TabIndex = 30
        Me.btnClearCaddD.TabStop = False
        Me.btnClearCaddD.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearCaddD, "Press this button to clear the number from the associated function button.")
        Me.btnClearCaddD.UseVisualStyleBackColor = False
        '
        'btnClearCminusD
        '
        Me.btnClearCminusD.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearCminusD.Location = New System.Drawing.Point(623, 192)
        Me.btnClearCminusD.Name = "btnClearCminusD"
        Me.btnClearCminusD.Size = New System.Drawing.Size(75, 23)
        Me.btnClearCminusD.TabIndex = 31
        Me.btnClearCminusD.TabStop = False
        Me.btnClearCminusD.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearCminusD, "Press this button to clear the number from the associated function button.")
        Me.btnClearCminusD.UseVisualStyleBackColor = False
        '
        'btnClearAtimesB
        '
        Me.btnClearAtimesB.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearAtimesB.Location = New System.Drawing.Point(56, 279)
        Me.btnClearAtimesB.Name = "btnClearAtimesB"
        Me.btnClearAtimesB.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAtimesB.TabIndex = 32
        Me.btnClearAtimesB.TabStop = False
        Me.btnClearAtimesB.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearAtimesB, "Press this button to clear the number from the associated function button.")
        Me.btnClearAtimesB.UseVisualStyleBackColor = False
        '
        'btnClearAdividebyB
        '
        Me.btnClearAdividebyB.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearAdividebyB.Location = New System.Drawing.Point(235, 279)
        Me.btnClearAdividebyB.Name = "btnClearAdividebyB"
        Me.btnClearAdividebyB.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAdividebyB.TabIndex = 33
        Me.btnClearAdividebyB.TabStop = False
        Me.btnClearAdividebyB.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearAdividebyB, "Press this button to clear the number from the associated function button.")
        Me.btnClearAdividebyB.UseVisualStyleBackColor = False
        '
        'btnClearCtimesD
        '
        Me.btnClearCtimesD.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearCtimesD.Location = New System.Drawing.Point(447, 279)
        Me.btnClearCtimesD.Name = "btnClearCtimesD"
        Me.btnClearCtimesD.Size = New System.Drawing.Size(75, 23)
        Me.btnClearCtimesD.TabIndex = 34
        Me.btnClearCtimesD.TabStop = False
        Me.btnClearCtimesD.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearCtimesD, "Press this button to clear the number from the associated function button.")
        Me.btnClearCtimesD.UseVisualStyleBackColor = False
        '
        'btnClearCdividebyD
        '
        Me.btnClearCdividebyD.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearCdividebyD.Location = New System.Drawing.Point(623, 279)
        Me.btnClearCdividebyD.Name = "btnClearCdividebyD"
        Me.btnClearCdividebyD.Size = New System.Drawing.Size(75, 23)
        Me.btnClearCdividebyD.TabIndex = 35
        Me.btnClearCdividebyD.TabStop = False
        Me.btnClearCdividebyD.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearCdividebyD, "Press this button to clear the number from the associated function button.")
        Me.btnClearCdividebyD.UseVisualStyleBackColor = False
        '
        'btnClearASquared
        '
        Me.btnClearASquared.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearASquared.Location = New System.Drawing.Point(56, 372)
        Me.btnClearASquared.Name = "btnClearASquared"
        Me.btnClearASquared.Size = New System.Drawing.Size(75, 23)
        Me.btnClearASquared.TabIndex = 36
        Me.btnClearASquared.TabStop = False
        Me.btnClearASquared.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearASquared, "Press this button to clear the number from the associated function button.")
        Me.btnClearASquared.UseVisualStyleBackColor = False
        '
        'btnClearSqrtA
        '
        Me.btnClearSqrtA.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearSqrtA.Location = New System.Drawing.Point(235, 372)
        Me.btnClearSqrtA.Name = "btnClearSqrtA"
        Me.btnClearSqrtA.Size = New System.Drawing.Size(75, 23)
        Me.btnClearSqrtA.TabIndex = 37
        Me.btnClearSqrtA.TabStop = False
        Me.btnClearSqrtA.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearSqrtA, "Press this button to clear the number from the associated function button.")
        Me.btnClearSqrtA.UseVisualStyleBackColor = False
        '
        'btnClearCsquared
        '
        Me.btnClearCsquared.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearCsquared.Location = New System.Drawing.Point(447, 372)
        Me.btnClearCsquared.Name = "btnClearCsquared"
        Me.btnClearCsquared.Size = New System.Drawing.Size(75, 23)
        Me.btnClearCsquared.TabIndex = 38
        Me.btnClearCsquared.TabStop = False
        Me.btnClearCsquared.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearCsquared, "Press this button to clear the number from the associated function button.")
        Me.btnClearCsquared.UseVisualStyleBackColor = False
        '
        'btnClearSqrtC
        '
        Me.btnClearSqrtC.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClearSqrtC.Location = New System.Drawing.Point(623, 372)
        Me.btnClearSqrtC.Name = "btnClearSqrtC"
        Me.btnClearSqrtC.Size = New System.Drawing.Size(75, 23)
        Me.btnClearSqrtC.TabIndex = 39
        Me.btnClearSqrtC.TabStop = False
        Me.btnClearSqrtC.Text = "Clear "
        Me.ToolTipBasic.SetToolTip(Me.btnClearSqrtC, "Press this button to clear the number from the associated function button.")
        Me.btnClearSqrtC.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(85, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(254, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(460, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 42
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(641, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Visible = False
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Location = New System.Drawing.Point(85, 62)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(14, 13)
        Me.lblA.TabIndex = 44
        Me.lblA.Text = "A"
        '
        'lblB
        '
        Me.lblB.AutoSize = True
        Me.lblB.Location = New System.Drawing.Point(265, 62)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(14, 13)
        Me.lblB.TabIndex = 45
        Me.lblB.Text = "B"
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Location = New System.Drawing.Point(474, 62)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(14, 13)
        Me.lblC.TabIndex = 46
        Me.lblC.Text = "C"
        '
        'lblD
        '
        Me.lblD.AutoSize = True
        Me.lblD.Location = New System.Drawing.Point(654, 62)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(15, 13)
        Me.lblD.TabIndex = 47
        Me.lblD.Text = "D"
        '
        'lbl_A_add_B
        '
        Me.lbl_A_add_B.AutoSize = True
        Me.lbl_A_add_B.Location = New System.Drawing.Point(79, 147)
        Me.lbl_A_add_B.Name = "lbl_A_add_B"
        Me.lbl_A_add_B.Size = New System.Drawing.Size(33, 13)
        Me.lbl_A_add_B.TabIndex = 48
        Me.lbl_A_add_B.Text = "A + B"
        '
        'lbl_A_minus_B
        '
        Me.lbl_A_minus_B.AutoSize = True
        Me.lbl_A_minus_B.Location = New System.Drawing.Point(254, 147)
        Me.lbl_A_minus_B.Name = "lbl_A_minus_B"
        Me.lbl_A_minus_B.Size = New System.Drawing.Size(30, 13)
        Me.lbl_A_minus_B.TabIndex = 49
        Me.lbl_A_minus_B.Text = "A - B"
        '
        'lbl_C_add_D
        '
        Me.lbl_C_add_D.AutoSize = True
        Me.lbl_C_add_D.Location = New System.Drawing.Point(471, 147)
        Me.lbl_C_add_D.Name = "lbl_C_add_D"
        Me.lbl_C_add_D.Size = New System.Drawing.Size(34, 13)
        Me.lbl_C_add_D.TabIndex = 50
        Me.lbl_C_add_D.Text = "C + D"
        '
        'lbl_C_minus_D
        '
        Me.lbl_C_minus_D.AutoSize = True
        Me.lbl_C_minus_D.Location = New System.Drawing.Point(649, 147)
        Me.lbl_C_minus_D.Name = "lbl_C_minus_D"
        Me.lbl_C_minus_D.Size = New System.Drawing.Size(31, 13)
        Me.lbl_C_minus_D.TabIndex = 51
        Me.lbl_C_minus_D.Text = "C - D"
        '
        'lbl_A_times_B
        '
        Me.lbl_A_times_B.AutoSize = True
        Me.lbl_A_times_B.Location = New System.Drawing.Point(79, 234)
        Me.lbl_A_times_B.Name = "lbl_A_times_B"
        Me.lbl_A_times_B.Size = New System.Drawing.Size(31, 13)
        Me.lbl_A_times_B.TabIndex = 52
        Me.lbl_A_times_B.Text = "A * B"
        '
        'lbl_A_divideby_B
        '
        Me.lbl_A_divideby_B.AutoSize = True
        Me.lbl_A_divideby_B.Location = New System.Drawing.Point(254, 234)
        Me.lbl_A_divideby_B.Name = "lbl_A_divideby_B"
        Me.lbl_A_divideby_B.Size = New System.Drawing.Size(32, 13)
        Me.lbl_A_divideby_B.TabIndex = 53
        Me.lbl_A_divideby_B.Text = "A / B"
        '
        'lbl_C_times_D
        '
        Me.lbl_C_times_D.AutoSize = True
        Me.lbl_C_times_D.Location = New System.Drawing.Point(471, 234)
        Me.lbl_C_times_D.Name = "lbl_C_times_D"
        Me.lbl_C_times_D.Size = New System.Drawing.Size(32, 13)
        Me.lbl_C_times_D.TabIndex = 54
        Me.lbl_C_times_D.Text = "C * D"
        '
        'lbl_C_divideby_D
        '
        Me.lbl_C_divideby_D.AutoSize = True
        Me.lbl_C_divideby_D.Location = New System.Drawing.Point(649, 234)
        Me.lbl_C_divideby_D.Name = "lbl_C_divideby_D"
        Me.lbl_C_divideby_D.Size = New System.Drawing.Size(33, 13)
        Me.lbl_C_divideby_D.TabIndex = 55
        Me.lbl_C_divideby_D.Text = "C / D"
        '
        'lbl_A_squared
        '
        Me.lbl_A_squared.AutoSize = True
        Me.lbl_A_squared.Location = New System.Drawing.Point(65, 327)
        Me.lbl_A_squared.Name = "lbl_A_squared"
        Me.lbl_A_squared.Size = New System.Drawing.Size(57, 13)
        Me.lbl_A_squared.TabIndex = 56
        Me.lbl_A_squared.Text = "A Squared"
        '
        'lbl_Sqrt_A
        '
        Me.lbl_Sqrt_A.AutoSize = True
        Me.lbl_Sqrt_A.Location = New System.Drawing.Point(254, 327)
        Me.lbl_Sqrt_A.Name = "lbl_Sqrt_A"
        Me.lbl_Sqrt_A.Size = New System.Drawing.Size(36, 13)
        Me.lbl_Sqrt_A.TabIndex = 57
        Me.lbl_Sqrt_A.Text = "Sqrt A"
        '
        'lbl_C_squared
        '
        Me.lbl_C_squared.AutoSize = True
        Me.lbl_C_squared.Location = New System.Drawing.Point(460, 327)
        Me.lbl_C_squared.Name = "lbl_C_squared"
        Me.lbl_C_squared.Size = New System.Drawing.Size(57, 13)
        Me.lbl_C_squared.TabIndex = 58
        Me.lbl_C_squared.Text = "C Squared"
        '
        'lbl_Sqrt_C
        '
        Me.lbl_Sqrt_C.AutoSize = True
        Me.lbl_Sqrt_C.Location = New System.Drawing.Point(646, 327)
        Me.lbl_Sqrt_C.Name = "lbl_Sqrt_C"
        Me.lbl_Sqrt_C.Size = New System.Drawing.Size(36, 13)
        Me.lbl_Sqrt_C.TabIndex = 59
        Me.lbl_Sqrt_C.Text = "Sqrt C"
        '
        'lbl_Copyright
        '
        Me.lbl_Copyright.AutoSize = True
        Me.lbl_Copyright.ForeColor = System.Drawing.Color.Navy
        Me.lbl_Copyright.Location = New System.Drawing.Point(32, 412)
        Me.lbl_Copyright.Name = "lbl_Copyright"
        Me.lbl_Copyright.Size = New System.Drawing.Size(278, 13)
        Me.lbl_Copyright.TabIndex = 60
        Me.lbl_Copyright.Text = " Copyright 2011 Jane Sample,  All Rights Reserved"
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.ForeColor = System.Drawing.Color.Navy
        Me.lblDate.Location = New System.Drawing.Point(525, 412)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(30, 13)
        Me.lblDate.TabIndex = 61
        Me.lblDate.Text = "Date"
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.ForeColor = System.Drawing.Color.Navy
        Me.lblTime.Location = New System.Drawing.Point(668, 412)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(30, 13)
        Me.lblTime.TabIndex = 62
        Me.lblTime.Text = "Time" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ToolTipBasic
        '
        Me.ToolTipBasic.Active = False
        Me.ToolTipBasic.AutoPopDelay = 10000
        Me.ToolTipBasic.InitialDelay = 500
        Me.ToolTipBasic.ReshowDelay = 100
        '
        'AcopyC
        '
        Me.AcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AcopyC.Location = New System.Drawing.Point(12, 107)
        Me.AcopyC.Name = "AcopyC"
        Me.AcopyC.Size = New System.Drawing.Size(16, 23)
        Me.AcopyC.TabIndex = 63
        Me.AcopyC.TabStop = False
        Me.AcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.AcopyC, "Press this button to copy the displayed number into the window designated by the " & _
                "letter on this button.")
        Me.AcopyC.UseVisualStyleBackColor = False
        '
        'BcopyC
        '
        Me.BcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BcopyC.Location = New System.Drawing.Point(191, 107)
        Me.BcopyC.Name = "BcopyC"
        Me.BcopyC.Size = New System.Drawing.Size(16, 23)
        Me.BcopyC.TabIndex = 64
        Me.BcopyC.TabStop = False
        Me.BcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.BcopyC, "Press this button to copy the displayed number into the window designated by the " & _
                "letter on this button.")
        Me.BcopyC.UseVisualStyleBackColor = False
        '
        'AaddBcopyC
        '
        Me.AaddBcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AaddBcopyC.Location = New System.Drawing.Point(137, 192)
        Me.AaddBcopyC.Name = "AaddBcopyC"
        Me.AaddBcopyC.Size = New System.Drawing.Size(16, 23)
        Me.AaddBcopyC.TabIndex = 65
        Me.AaddBcopyC.TabStop = False
        Me.AaddBcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.AaddBcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AaddBcopyC.UseVisualStyleBackColor = False
        '
        'AminusBcopyC
        '
        Me.AminusBcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AminusBcopyC.Location = New System.Drawing.Point(316, 192)
        Me.AminusBcopyC.Name = "AminusBcopyC"
        Me.AminusBcopyC.Size = New System.Drawing.Size(16, 23)
        Me.AminusBcopyC.TabIndex = 66
        Me.AminusBcopyC.TabStop = False
        Me.AminusBcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.AminusBcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AminusBcopyC.UseVisualStyleBackColor = False
        '
        'AtimesBcopyC
        '
        Me.AtimesBcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AtimesBcopyC.Location = New System.Drawing.Point(137, 279)
        Me.AtimesBcopyC.Name = "AtimesBcopyC"
        Me.AtimesBcopyC.Size = New System.Drawing.Size(16, 23)
        Me.AtimesBcopyC.TabIndex = 67
        Me.AtimesBcopyC.TabStop = False
        Me.AtimesBcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.AtimesBcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AtimesBcopyC.UseVisualStyleBackColor = False
        '
        'AdividedbyBcopyC
        '
        Me.AdividedbyBcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AdividedbyBcopyC.Location = New System.Drawing.Point(316, 279)
        Me.AdividedbyBcopyC.Name = "AdividedbyBcopyC"
        Me.AdividedbyBcopyC.Size = New System.Drawing.Size(16, 23)
        Me.AdividedbyBcopyC.TabIndex = 68
        Me.AdividedbyBcopyC.TabStop = False
        Me.AdividedbyBcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.AdividedbyBcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AdividedbyBcopyC.UseVisualStyleBackColor = False
        '
        'AsquaredCopyC
        '
        Me.AsquaredCopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AsquaredCopyC.Location = New System.Drawing.Point(137, 372)
        Me.AsquaredCopyC.Name = "AsquaredCopyC"
        Me.AsquaredCopyC.Size = New System.Drawing.Size(16, 23)
        Me.AsquaredCopyC.TabIndex = 69
        Me.AsquaredCopyC.TabStop = False
        Me.AsquaredCopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.AsquaredCopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AsquaredCopyC.UseVisualStyleBackColor = False
        '
        'SqrtAcopyC
        '
        Me.SqrtAcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SqrtAcopyC.Location = New System.Drawing.Point(316, 372)
        Me.SqrtAcopyC.Name = "SqrtAcopyC"
        Me.SqrtAcopyC.Size = New System.Drawing.Size(16, 23)
        Me.SqrtAcopyC.TabIndex = 70
        Me.SqrtAcopyC.TabStop = False
        Me.SqrtAcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.SqrtAcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.SqrtAcopyC.UseVisualStyleBackColor = False
        '
        'CaddDcopyC
        '
        Me.CaddDcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CaddDcopyC.Location = New System.Drawing.Point(528, 192)
        Me.CaddDcopyC.Name = "CaddDcopyC"
        Me.CaddDcopyC.Size = New System.Drawing.Size(16, 23)
        Me.CaddDcopyC.TabIndex = 71
        Me.CaddDcopyC.TabStop = False
        Me.CaddDcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.CaddDcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CaddDcopyC.UseVisualStyleBackColor = False
        '
        'CtimesDcopyC
        '
        Me.CtimesDcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CtimesDcopyC.Location = New System.Drawing.Point(528, 279)
        Me.CtimesDcopyC.Name = "CtimesDcopyC"
        Me.CtimesDcopyC.Size = New System.Drawing.Size(16, 23)
        Me.CtimesDcopyC.TabIndex = 72
        Me.CtimesDcopyC.TabStop = False
        Me.CtimesDcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.CtimesDcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CtimesDcopyC.UseVisualStyleBackColor = False
        '
        'CminusDcopyC
        '
        Me.CminusDcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CminusDcopyC.Location = New System.Drawing.Point(704, 192)
        Me.CminusDcopyC.Name = "CminusDcopyC"
        Me.CminusDcopyC.Size = New System.Drawing.Size(16, 23)
        Me.CminusDcopyC.TabIndex = 73
        Me.CminusDcopyC.TabStop = False
        Me.CminusDcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.CminusDcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CminusDcopyC.UseVisualStyleBackColor = False
        '
        'CdividedbyDcopyC
        '
        Me.CdividedbyDcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CdividedbyDcopyC.Location = New System.Drawing.Point(704, 279)
        Me.CdividedbyDcopyC.Name = "CdividedbyDcopyC"
        Me.CdividedbyDcopyC.Size = New System.Drawing.Size(16, 23)
        Me.CdividedbyDcopyC.TabIndex = 74
        Me.CdividedbyDcopyC.TabStop = False
        Me.CdividedbyDcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.CdividedbyDcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CdividedbyDcopyC.UseVisualStyleBackColor = False
        '
        'CsquaredCopyC
        '
        Me.CsquaredCopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CsquaredCopyC.Location = New System.Drawing.Point(528, 372)
        Me.CsquaredCopyC.Name = "CsquaredCopyC"
        Me.CsquaredCopyC.Size = New System.Drawing.Size(16, 23)
        Me.CsquaredCopyC.TabIndex = 75
        Me.CsquaredCopyC.TabStop = False
        Me.CsquaredCopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.CsquaredCopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CsquaredCopyC.UseVisualStyleBackColor = False
        '
        'SqrtCcopyC
        '
        Me.SqrtCcopyC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SqrtCcopyC.Location = New System.Drawing.Point(704, 372)
        Me.SqrtCcopyC.Name = "SqrtCcopyC"
        Me.SqrtCcopyC.Size = New System.Drawing.Size(16, 23)
        Me.SqrtCcopyC.TabIndex = 76
        Me.SqrtCcopyC.TabStop = False
        Me.SqrtCcopyC.Text = "C"
        Me.ToolTipBasic.SetToolTip(Me.SqrtCcopyC, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.SqrtCcopyC.UseVisualStyleBackColor = False
        '
        'AcopyD
        '
        Me.AcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AcopyD.Location = New System.Drawing.Point(157, 107)
        Me.AcopyD.Name = "AcopyD"
        Me.AcopyD.Size = New System.Drawing.Size(16, 23)
        Me.AcopyD.TabIndex = 77
        Me.AcopyD.TabStop = False
        Me.AcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.AcopyD, "Press this button to copy the displayed number into the window designated by the " & _
                "letter on this button.")
        Me.AcopyD.UseVisualStyleBackColor = False
        '
        'BcopyD
        '
        Me.BcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BcopyD.Location = New System.Drawing.Point(336, 107)
        Me.BcopyD.Name = "BcopyD"
        Me.BcopyD.Size = New System.Drawing.Size(16, 23)
        Me.BcopyD.TabIndex = 78
        Me.BcopyD.TabStop = False
        Me.BcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.BcopyD, "Press this button to copy the displayed number into the window designated by the " & _
                "letter on this button.")
        Me.BcopyD.UseVisualStyleBackColor = False
        '
        'AaddBcopyD
        '
        Me.AaddBcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AaddBcopyD.Location = New System.Drawing.Point(157, 192)
        Me.AaddBcopyD.Name = "AaddBcopyD"
        Me.AaddBcopyD.Size = New System.Drawing.Size(16, 23)
        Me.AaddBcopyD.TabIndex = 79
        Me.AaddBcopyD.TabStop = False
        Me.AaddBcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.AaddBcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AaddBcopyD.UseVisualStyleBackColor = False
        '
        'AminusBcopyD
        '
        Me.AminusBcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AminusBcopyD.Location = New System.Drawing.Point(336, 192)
        Me.AminusBcopyD.Name = "AminusBcopyD"
        Me.AminusBcopyD.Size = New System.Drawing.Size(16, 23)
        Me.AminusBcopyD.TabIndex = 80
        Me.AminusBcopyD.TabStop = False
        Me.AminusBcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.AminusBcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AminusBcopyD.UseVisualStyleBackColor = False
        '
        'AtimesBcopyD
        '
        Me.AtimesBcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AtimesBcopyD.Location = New System.Drawing.Point(157, 279)
        Me.AtimesBcopyD.Name = "AtimesBcopyD"
        Me.AtimesBcopyD.Size = New System.Drawing.Size(16, 23)
        Me.AtimesBcopyD.TabIndex = 81
        Me.AtimesBcopyD.TabStop = False
        Me.AtimesBcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.AtimesBcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AtimesBcopyD.UseVisualStyleBackColor = False
        '
        'AdividedbyBcopyD
        '
        Me.AdividedbyBcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AdividedbyBcopyD.Location = New System.Drawing.Point(336, 279)
        Me.AdividedbyBcopyD.Name = "AdividedbyBcopyD"
        Me.AdividedbyBcopyD.Size = New System.Drawing.Size(16, 23)
        Me.AdividedbyBcopyD.TabIndex = 82
        Me.AdividedbyBcopyD.TabStop = False
        Me.AdividedbyBcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.AdividedbyBcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AdividedbyBcopyD.UseVisualStyleBackColor = False
        '
        'AsquaredCopyD
        '
        Me.AsquaredCopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AsquaredCopyD.Location = New System.Drawing.Point(157, 372)
        Me.AsquaredCopyD.Name = "AsquaredCopyD"
        Me.AsquaredCopyD.Size = New System.Drawing.Size(16, 23)
        Me.AsquaredCopyD.TabIndex = 83
        Me.AsquaredCopyD.TabStop = False
        Me.AsquaredCopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.AsquaredCopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AsquaredCopyD.UseVisualStyleBackColor = False
        '
        'SqrtAcopyD
        '
        Me.SqrtAcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SqrtAcopyD.Location = New System.Drawing.Point(336, 372)
        Me.SqrtAcopyD.Name = "SqrtAcopyD"
        Me.SqrtAcopyD.Size = New System.Drawing.Size(16, 23)
        Me.SqrtAcopyD.TabIndex = 84
        Me.SqrtAcopyD.TabStop = False
        Me.SqrtAcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.SqrtAcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.SqrtAcopyD.UseVisualStyleBackColor = False
        '
        'CaddDcopyD
        '
        Me.CaddDcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CaddDcopyD.Location = New System.Drawing.Point(548, 192)
        Me.CaddDcopyD.Name = "CaddDcopyD"
        Me.CaddDcopyD.Size = New System.Drawing.Size(16, 23)
        Me.CaddDcopyD.TabIndex = 85
        Me.CaddDcopyD.TabStop = False
        Me.CaddDcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.CaddDcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CaddDcopyD.UseVisualStyleBackColor = False
        '
        'CminusDcopyD
        '
        Me.CminusDcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CminusDcopyD.Location = New System.Drawing.Point(726, 192)
        Me.CminusDcopyD.Name = "CminusDcopyD"
        Me.CminusDcopyD.Size = New System.Drawing.Size(16, 23)
        Me.CminusDcopyD.TabIndex = 86
        Me.CminusDcopyD.TabStop = False
        Me.CminusDcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.CminusDcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CminusDcopyD.UseVisualStyleBackColor = False
        '
        'CdividedbyDcopyD
        '
        Me.CdividedbyDcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CdividedbyDcopyD.Location = New System.Drawing.Point(726, 279)
        Me.CdividedbyDcopyD.Name = "CdividedbyDcopyD"
        Me.CdividedbyDcopyD.Size = New System.Drawing.Size(16, 23)
        Me.CdividedbyDcopyD.TabIndex = 87
        Me.CdividedbyDcopyD.TabStop = False
        Me.CdividedbyDcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.CdividedbyDcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CdividedbyDcopyD.UseVisualStyleBackColor = False
        '
        'SqrtCcopyD
        '
        Me.SqrtCcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SqrtCcopyD.Location = New System.Drawing.Point(726, 372)
        Me.SqrtCcopyD.Name = "SqrtCcopyD"
        Me.SqrtCcopyD.Size = New System.Drawing.Size(16, 23)
        Me.SqrtCcopyD.TabIndex = 88
        Me.SqrtCcopyD.TabStop = False
        Me.SqrtCcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.SqrtCcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.SqrtCcopyD.UseVisualStyleBackColor = False
        '
        'CtimesDcopyD
        '
        Me.CtimesDcopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CtimesDcopyD.Location = New System.Drawing.Point(548, 279)
        Me.CtimesDcopyD.Name = "CtimesDcopyD"
        Me.CtimesDcopyD.Size = New System.Drawing.Size(16, 23)
        Me.CtimesDcopyD.TabIndex = 89
        Me.CtimesDcopyD.TabStop = False
        Me.CtimesDcopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.CtimesDcopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CtimesDcopyD.UseVisualStyleBackColor = False
        '
        'CsquaredCopyD
        '
        Me.CsquaredCopyD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CsquaredCopyD.Location = New System.Drawing.Point(548, 372)
        Me.CsquaredCopyD.Name = "CsquaredCopyD"
        Me.CsquaredCopyD.Size = New System.Drawing.Size(16, 23)
        Me.CsquaredCopyD.TabIndex = 90
        Me.CsquaredCopyD.TabStop = False
        Me.CsquaredCopyD.Text = "D"
        Me.ToolTipBasic.SetToolTip(Me.CsquaredCopyD, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CsquaredCopyD.UseVisualStyleBackColor = False
        '
        'CcopyA
        '
        Me.CcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CcopyA.Location = New System.Drawing.Point(403, 107)
        Me.CcopyA.Name = "CcopyA"
        Me.CcopyA.Size = New System.Drawing.Size(16, 23)
        Me.CcopyA.TabIndex = 91
        Me.CcopyA.TabStop = False
        Me.CcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.CcopyA, "Press this button to copy the displayed number into the window designated by the " & _
                "letter on this button.")
        Me.CcopyA.UseVisualStyleBackColor = False
        '
        'DcopyA
        '
        Me.DcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DcopyA.Location = New System.Drawing.Point(581, 107)
        Me.DcopyA.Name = "DcopyA"
        Me.DcopyA.Size = New System.Drawing.Size(16, 23)
        Me.DcopyA.TabIndex = 92
        Me.DcopyA.TabStop = False
        Me.DcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.DcopyA, "Press this button to copy the displayed number into the window designated by the " & _
                "letter on this button.")
        Me.DcopyA.UseVisualStyleBackColor = False
        '
        'AaddBCopyA
        '
        Me.AaddBCopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AaddBCopyA.Location = New System.Drawing.Point(12, 192)
        Me.AaddBCopyA.Name = "AaddBCopyA"
        Me.AaddBCopyA.Size = New System.Drawing.Size(16, 23)
        Me.AaddBCopyA.TabIndex = 93
        Me.AaddBCopyA.TabStop = False
        Me.AaddBCopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.AaddBCopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AaddBCopyA.UseVisualStyleBackColor = False
        '
        'AminusBcopyA
        '
        Me.AminusBcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AminusBcopyA.Location = New System.Drawing.Point(191, 192)
        Me.AminusBcopyA.Name = "AminusBcopyA"
        Me.AminusBcopyA.Size = New System.Drawing.Size(16, 23)
        Me.AminusBcopyA.TabIndex = 94
        Me.AminusBcopyA.TabStop = False
        Me.AminusBcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.AminusBcopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AminusBcopyA.UseVisualStyleBackColor = False
        '
        'CaddDcopyA
        '
        Me.CaddDcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CaddDcopyA.Location = New System.Drawing.Point(403, 192)
        Me.CaddDcopyA.Name = "CaddDcopyA"
        Me.CaddDcopyA.Size = New System.Drawing.Size(16, 23)
        Me.CaddDcopyA.TabIndex = 95
        Me.CaddDcopyA.TabStop = False
        Me.CaddDcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.CaddDcopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CaddDcopyA.UseVisualStyleBackColor = False
        '
        'CminusDcopyA
        '
        Me.CminusDcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CminusDcopyA.Location = New System.Drawing.Point(581, 192)
        Me.CminusDcopyA.Name = "CminusDcopyA"
        Me.CminusDcopyA.Size = New System.Drawing.Size(16, 23)
        Me.CminusDcopyA.TabIndex = 96
        Me.CminusDcopyA.TabStop = False
        Me.CminusDcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.CminusDcopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CminusDcopyA.UseVisualStyleBackColor = False
        '
        'AtimesBcopyA
        '
        Me.AtimesBcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AtimesBcopyA.Location = New System.Drawing.Point(12, 279)
        Me.AtimesBcopyA.Name = "AtimesBcopyA"
        Me.AtimesBcopyA.Size = New System.Drawing.Size(16, 23)
        Me.AtimesBcopyA.TabIndex = 97
        Me.AtimesBcopyA.TabStop = False
        Me.AtimesBcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.AtimesBcopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AtimesBcopyA.UseVisualStyleBackColor = False
        '
        'AdividedbyBcopyA
        '
        Me.AdividedbyBcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AdividedbyBcopyA.Location = New System.Drawing.Point(191, 279)
        Me.AdividedbyBcopyA.Name = "AdividedbyBcopyA"
        Me.AdividedbyBcopyA.Size = New System.Drawing.Size(16, 23)
        Me.AdividedbyBcopyA.TabIndex = 98
        Me.AdividedbyBcopyA.TabStop = False
        Me.AdividedbyBcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.AdividedbyBcopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AdividedbyBcopyA.UseVisualStyleBackColor = False
        '
        'CtimesDcopyA
        '
        Me.CtimesDcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CtimesDcopyA.Location = New System.Drawing.Point(403, 279)
        Me.CtimesDcopyA.Name = "CtimesDcopyA"
        Me.CtimesDcopyA.Size = New System.Drawing.Size(16, 23)
        Me.CtimesDcopyA.TabIndex = 99
        Me.CtimesDcopyA.TabStop = False
        Me.CtimesDcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.CtimesDcopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CtimesDcopyA.UseVisualStyleBackColor = False
        '
        'CdividedbyDcopyA
        '
        Me.CdividedbyDcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CdividedbyDcopyA.Location = New System.Drawing.Point(581, 279)
        Me.CdividedbyDcopyA.Name = "CdividedbyDcopyA"
        Me.CdividedbyDcopyA.Size = New System.Drawing.Size(16, 23)
        Me.CdividedbyDcopyA.TabIndex = 100
        Me.CdividedbyDcopyA.TabStop = False
        Me.CdividedbyDcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.CdividedbyDcopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CdividedbyDcopyA.UseVisualStyleBackColor = False
        '
        'AsquaredCopyA
        '
        Me.AsquaredCopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AsquaredCopyA.Location = New System.Drawing.Point(12, 372)
        Me.AsquaredCopyA.Name = "AsquaredCopyA"
        Me.AsquaredCopyA.Size = New System.Drawing.Size(16, 23)
        Me.AsquaredCopyA.TabIndex = 101
        Me.AsquaredCopyA.TabStop = False
        Me.AsquaredCopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.AsquaredCopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AsquaredCopyA.UseVisualStyleBackColor = False
        '
        'SqrtAcopyA
        '
        Me.SqrtAcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SqrtAcopyA.Location = New System.Drawing.Point(191, 372)
        Me.SqrtAcopyA.Name = "SqrtAcopyA"
        Me.SqrtAcopyA.Size = New System.Drawing.Size(16, 23)
        Me.SqrtAcopyA.TabIndex = 102
        Me.SqrtAcopyA.TabStop = False
        Me.SqrtAcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.SqrtAcopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.SqrtAcopyA.UseVisualStyleBackColor = False
        '
        'CsquaredCopyA
        '
        Me.CsquaredCopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CsquaredCopyA.Location = New System.Drawing.Point(403, 372)
        Me.CsquaredCopyA.Name = "CsquaredCopyA"
        Me.CsquaredCopyA.Size = New System.Drawing.Size(16, 23)
        Me.CsquaredCopyA.TabIndex = 103
        Me.CsquaredCopyA.TabStop = False
        Me.CsquaredCopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.CsquaredCopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CsquaredCopyA.UseVisualStyleBackColor = False
        '
        'SqrtCcopyA
        '
        Me.SqrtCcopyA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SqrtCcopyA.Location = New System.Drawing.Point(581, 372)
        Me.SqrtCcopyA.Name = "SqrtCcopyA"
        Me.SqrtCcopyA.Size = New System.Drawing.Size(16, 23)
        Me.SqrtCcopyA.TabIndex = 104
        Me.SqrtCcopyA.TabStop = False
        Me.SqrtCcopyA.Text = "A"
        Me.ToolTipBasic.SetToolTip(Me.SqrtCcopyA, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.SqrtCcopyA.UseVisualStyleBackColor = False
        '
        'CcopyB
        '
        Me.CcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CcopyB.Location = New System.Drawing.Point(548, 107)
        Me.CcopyB.Name = "CcopyB"
        Me.CcopyB.Size = New System.Drawing.Size(16, 23)
        Me.CcopyB.TabIndex = 105
        Me.CcopyB.TabStop = False
        Me.CcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.CcopyB, "Press this button to copy the displayed number into the window designated by the " & _
                "letter on this button.")
        Me.CcopyB.UseVisualStyleBackColor = False
        '
        'DcopyB
        '
        Me.DcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DcopyB.Location = New System.Drawing.Point(726, 107)
        Me.DcopyB.Name = "DcopyB"
        Me.DcopyB.Size = New System.Drawing.Size(16, 23)
        Me.DcopyB.TabIndex = 106
        Me.DcopyB.TabStop = False
        Me.DcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.DcopyB, "Press this button to copy the displayed number into the window designated by the " & _
                "letter on this button.")
        Me.DcopyB.UseVisualStyleBackColor = False
        '
        'AaddBcopyB
        '
        Me.AaddBcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AaddBcopyB.Location = New System.Drawing.Point(34, 192)
        Me.AaddBcopyB.Name = "AaddBcopyB"
        Me.AaddBcopyB.Size = New System.Drawing.Size(16, 23)
        Me.AaddBcopyB.TabIndex = 107
        Me.AaddBcopyB.TabStop = False
        Me.AaddBcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.AaddBcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AaddBcopyB.UseVisualStyleBackColor = False
        '
        'AminusBcopyB
        '
        Me.AminusBcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AminusBcopyB.Location = New System.Drawing.Point(210, 192)
        Me.AminusBcopyB.Name = "AminusBcopyB"
        Me.AminusBcopyB.Size = New System.Drawing.Size(16, 23)
        Me.AminusBcopyB.TabIndex = 108
        Me.AminusBcopyB.TabStop = False
        Me.AminusBcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.AminusBcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AminusBcopyB.UseVisualStyleBackColor = False
        '
        'CaddDcopyB
        '
        Me.CaddDcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CaddDcopyB.Location = New System.Drawing.Point(425, 192)
        Me.CaddDcopyB.Name = "CaddDcopyB"
        Me.CaddDcopyB.Size = New System.Drawing.Size(16, 23)
        Me.CaddDcopyB.TabIndex = 109
        Me.CaddDcopyB.TabStop = False
        Me.CaddDcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.CaddDcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CaddDcopyB.UseVisualStyleBackColor = False
        '
        'CminusDcopyB
        '
        Me.CminusDcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CminusDcopyB.Location = New System.Drawing.Point(601, 192)
        Me.CminusDcopyB.Name = "CminusDcopyB"
        Me.CminusDcopyB.Size = New System.Drawing.Size(16, 23)
        Me.CminusDcopyB.TabIndex = 110
        Me.CminusDcopyB.TabStop = False
        Me.CminusDcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.CminusDcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CminusDcopyB.UseVisualStyleBackColor = False
        '
        'AtimesBcopyB
        '
        Me.AtimesBcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AtimesBcopyB.Location = New System.Drawing.Point(34, 279)
        Me.AtimesBcopyB.Name = "AtimesBcopyB"
        Me.AtimesBcopyB.Size = New System.Drawing.Size(16, 23)
        Me.AtimesBcopyB.TabIndex = 111
        Me.AtimesBcopyB.TabStop = False
        Me.AtimesBcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.AtimesBcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AtimesBcopyB.UseVisualStyleBackColor = False
        '
        'AdividedbyBcopyB
        '
        Me.AdividedbyBcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AdividedbyBcopyB.Location = New System.Drawing.Point(213, 279)
        Me.AdividedbyBcopyB.Name = "AdividedbyBcopyB"
        Me.AdividedbyBcopyB.Size = New System.Drawing.Size(16, 23)
        Me.AdividedbyBcopyB.TabIndex = 112
        Me.AdividedbyBcopyB.TabStop = False
        Me.AdividedbyBcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.AdividedbyBcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AdividedbyBcopyB.UseVisualStyleBackColor = False
        '
        'CtimesDcopyB
        '
        Me.CtimesDcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CtimesDcopyB.Location = New System.Drawing.Point(425, 279)
        Me.CtimesDcopyB.Name = "CtimesDcopyB"
        Me.CtimesDcopyB.Size = New System.Drawing.Size(16, 23)
        Me.CtimesDcopyB.TabIndex = 113
        Me.CtimesDcopyB.TabStop = False
        Me.CtimesDcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.CtimesDcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CtimesDcopyB.UseVisualStyleBackColor = False
        '
        'CdividedbyDcopyB
        '
        Me.CdividedbyDcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CdividedbyDcopyB.Location = New System.Drawing.Point(601, 279)
        Me.CdividedbyDcopyB.Name = "CdividedbyDcopyB"
        Me.CdividedbyDcopyB.Size = New System.Drawing.Size(16, 23)
        Me.CdividedbyDcopyB.TabIndex = 114
        Me.CdividedbyDcopyB.TabStop = False
        Me.CdividedbyDcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.CdividedbyDcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CdividedbyDcopyB.UseVisualStyleBackColor = False
        '
        'AsquaredCopyB
        '
        Me.AsquaredCopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AsquaredCopyB.Location = New System.Drawing.Point(34, 372)
        Me.AsquaredCopyB.Name = "AsquaredCopyB"
        Me.AsquaredCopyB.Size = New System.Drawing.Size(16, 23)
        Me.AsquaredCopyB.TabIndex = 115
        Me.AsquaredCopyB.TabStop = False
        Me.AsquaredCopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.AsquaredCopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.AsquaredCopyB.UseVisualStyleBackColor = False
        '
        'SqrtAcopyB
        '
        Me.SqrtAcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SqrtAcopyB.Location = New System.Drawing.Point(213, 372)
        Me.SqrtAcopyB.Name = "SqrtAcopyB"
        Me.SqrtAcopyB.Size = New System.Drawing.Size(16, 23)
        Me.SqrtAcopyB.TabIndex = 116
        Me.SqrtAcopyB.TabStop = False
        Me.SqrtAcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.SqrtAcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.SqrtAcopyB.UseVisualStyleBackColor = False
        '
        'CsquaredCopyB
        '
        Me.CsquaredCopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CsquaredCopyB.Location = New System.Drawing.Point(425, 372)
        Me.CsquaredCopyB.Name = "CsquaredCopyB"
        Me.CsquaredCopyB.Size = New System.Drawing.Size(16, 23)
        Me.CsquaredCopyB.TabIndex = 117
        Me.CsquaredCopyB.TabStop = False
        Me.CsquaredCopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.CsquaredCopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.CsquaredCopyB.UseVisualStyleBackColor = False
        '
        'SqrtCcopyB
        '
        Me.SqrtCcopyB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SqrtCcopyB.Location = New System.Drawing.Point(601, 372)
        Me.SqrtCcopyB.Name = "SqrtCcopyB"
        Me.SqrtCcopyB.Size = New System.Drawing.Size(16, 23)
        Me.SqrtCcopyB.TabIndex = 118
        Me.SqrtCcopyB.TabStop = False
        Me.SqrtCcopyB.Text = "B"
        Me.ToolTipBasic.SetToolTip(Me.SqrtCcopyB, "Press this button to copy the answer displayed on the associated function button " & _
                "into the designated input window.")
        Me.SqrtCcopyB.UseVisualStyleBackColor = False
        '
        'btnScientific
        '
        Me.btnScientific.BackColor = System.Drawing.Color.Silver
        Me.btnScientific.Location = New System.Drawing.Point(125, 12)
        Me.btnScientific.Name = "btnScientific"
        Me.btnScientific.Size = New System.Drawing.Size(113, 23)
        Me.btnScientific.TabIndex = 120
        Me.btnScientific.TabStop = False
        Me.btnScientific.Text = "Equation Calculator"
        Me.ToolTipBasic.SetToolTip(Me.btnScientific, "Press this button to select the Equation Calculator View.")
        Me.btnScientific.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(351, 412)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 13)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = " http://www.sample-site.example"
        '
        'CheckBoxMain
        '
        Me.CheckBoxMain.AutoSize = True
        Me.CheckBoxMain.Location = New System.Drawing.Point(539, 18)
        Me.CheckBoxMain.Name = "CheckBoxMain"
        Me.CheckBoxMain.Size = New System.Drawing.Size(181, 17)
        Me.CheckBoxMain.TabIndex = 121
        Me.CheckBoxMain.Text = "Check this box for Tool Tip Help."
        Me.CheckBoxMain.UseVisualStyleBackColor = True
        '
        'BasicCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(754, 434)
        Me.Controls.Add(Me.CheckBoxMain)
        Me.Controls.Add(Me.btnScientific)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.SqrtCcopyB)
        Me.Controls.Add(Me.CsquaredCopyB)
        Me.Controls.Add(Me.SqrtAcopyB)
        Me.Controls.Add(Me.AsquaredCopyB)
        Me.Controls.Add(Me.CdividedbyDcopyB)
        Me.Controls.Add(Me.CtimesDcopyB)
        Me.Controls.Add(Me.AdividedbyBcopyB)
        Me.Controls.Add(Me.AtimesBcopyB)
        Me.Controls.Add(Me.CminusDcopyB)
        Me.Controls.Add(Me.CaddDcopyB)
        Me.Controls.Add(Me.AminusBcopyB)
        Me.Controls.Add(Me.AaddBcopyB)
        Me.Controls.Add(Me.DcopyB)
        Me.Controls.Add(Me.CcopyB)
        Me.Controls.Add(Me.SqrtCcopyA)
        Me.Controls.Add(Me.CsquaredCopyA)
        Me.Controls.Add(Me.SqrtAcopyA)
        Me.Controls.Add(Me.AsquaredCopyA)
        Me.Controls.Add(Me.CdividedbyDcopyA)
        Me.Controls.Add(Me.CtimesDcopyA)
        Me.Controls.Add(Me.AdividedbyBcopyA)
        Me.Controls.Add(Me.AtimesBcopyA)
        Me.Controls.Add(Me.CminusDcopyA)
        Me.Controls.Add(Me.CaddDcopyA)
        Me.Controls.Add(Me.AminusBcopyA)
        Me.Controls.Add(Me.AaddBCopyA)
        Me.Controls.Add(Me.DcopyA)
        Me.Controls.Add(Me.CcopyA)
        Me.Controls.Add(Me.CsquaredCopyD)
        Me.Controls.Add(Me.CtimesDcopyD)
        Me.Controls.Add(Me.SqrtCcopyD)
        Me.Controls.Add(Me.CdividedbyDcopyD)
        Me.Controls.Add(Me.CminusDcopyD)
        Me.Controls.Add(Me.CaddDcopyD)
        Me.Controls.Add(Me.SqrtAcopyD)
        Me.Controls.Add(Me.AsquaredCopyD)
        Me.Controls.Add(Me.AdividedbyBcopyD)
        Me.Controls.Add(Me.AtimesBcopyD)
        Me.Controls.Add(Me.AminusBcopyD)
        Me.Controls.Add(Me.AaddBcopyD)
        Me.Controls.Add(Me.BcopyD)
        Me.Controls.Add(Me.AcopyD)
        Me.Controls.Add(Me.SqrtCcopyC)
        Me.Controls.Add(Me.CsquaredCopyC)
        Me.Controls.Add(Me.CdividedbyDcopyC)
        Me.Controls.Add(Me.CminusDcopyC)
        Me.Controls.Add(Me.CtimesDcopyC)
        Me.Controls.Add(Me.CaddDcopyC)
        Me.Controls.Add(Me.SqrtAcopyC)
        Me.Controls.Add(Me.AsquaredCopyC)
        Me.Controls.Add(Me.AdividedbyBcopyC)
        Me.Controls.Add(Me.AtimesBcopyC)
        Me.Controls.Add(Me.AminusBcopyC)
        Me.Controls.Add(Me.AaddBcopyC)
        Me.Controls.Add(Me.BcopyC)
        Me.Controls.Add(Me.AcopyC)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lbl_Copyright)
        Me.Controls.Add(Me.lbl_Sqrt_C)
        Me.Controls.Add(Me.lbl_C_squared)
        Me.Controls.Add(Me.lbl_Sqrt_A)
        Me.Controls.Add(Me.lbl_A_squared)
        Me.Controls.Add(Me.lbl_C_divideby_D)
        Me.Controls.Add(Me.lbl_C_times_D)
        Me.Controls.Add(Me.lbl_A_divideby_B)
        Me.Controls.Add(Me.lbl_A_times_B)
        Me.Controls.Add(Me.lbl_C_minus_D)
        Me.Controls.Add(Me.lbl_C_add_D)
        Me.Controls.Add(Me.lbl_A_minus_B)
        Me.Controls.Add(Me.lbl_A_add_B)
        Me.Controls.Add(Me.lblD)
        Me.Controls.Add(Me.lblC)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClearSqrtC)
        Me.Controls.Add(Me.btnClearCsquared)
        Me.Controls.Add(Me.btnClearSqrtA)
        Me.Controls.Add(Me.btnClearASquared)
        Me.Controls.Add(Me.btnClearCdividebyD)
        Me.Controls.Add(Me.btnClearCtimesD)
        Me.Controls.Add(Me.btnClearAdividebyB)
        Me.Controls.Add(Me.btnClearAtimesB)
        Me.Controls.Add(Me.btnClearCminusD)
        Me.Controls.Add(Me.btnClearCaddD)
        Me.Controls.Add(Me.btnClearAminusB)
        Me.Controls.Add(Me.btnClearAaddB)
        Me.Controls.Add(Me.btnPi4)
        Me.Controls.Add(Me.btnPi3)
        Me.Controls.Add(Me.btnPi2)
        Me.Controls.Add(Me.btnPi1)
        Me.Controls.Add(Me.btnSqrtC)
        Me.Controls.Add(Me.btnSquareC)
        Me.Controls.Add(Me.btnSqrtA)
        Me.Controls.Add(Me.btnSquareA)
        Me.Controls.Add(Me.btnCdividedbyD)
        Me.Controls.Add(Me.btnCtimesD)
        Me.Controls.Add(Me.btnAdividedbyB)
        Me.Controls.Add(Me.btnAtimesB)
        Me.Controls.Add(Me.btnCminusD)
        Me.Controls.Add(Me.btnCaddD)
        Me.Controls.Add(Me.btnAminusB)
        Me.Controls.Add(Me.btnAaddB)
        Me.Controls.Add(Me.btnSwapCD)
        Me.Controls.Add(Me.btnSwapAB)
        Me.Controls.Add(Me.btnClearD)
        Me.Controls.Add(Me.btnClearC)
        Me.Controls.Add(Me.btnClearB)
        Me.Controls.Add(Me.btnClearA)
        Me.Controls.Add(Me.btnClearAll)
        Me.Controls.Add(Me.tbxD)
        Me.Controls.Add(Me.tbxC)
        Me.Controls.Add(Me.tbxB)
        Me.Controls.Add(Me.tbxA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.Name = "BasicCalc"
        Me.Text = "New Equation Calculator   Basic View  Ver 2.1.0.1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
